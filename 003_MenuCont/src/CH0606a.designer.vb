<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0606a
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DG06h = New System.Windows.Forms.DataGridView()
        Me.C06IdeH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06NomH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06CiaR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        CType(Me.DG06h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(497, 20)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 26)
        Me.BtnEnter.TabIndex = 121
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 406)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(602, 22)
        Me.LblMsg.TabIndex = 120
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(564, 21)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 115
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DG06h
        '
        Me.DG06h.AllowUserToAddRows = False
        Me.DG06h.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.Honeydew
        Me.DG06h.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DG06h.BackgroundColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG06h.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DG06h.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG06h.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C06IdeH, Me.C06NomH, Me.C06CiaR, Me.BtnVer, Me.BtnSel})
        Me.DG06h.Location = New System.Drawing.Point(22, 51)
        Me.DG06h.Name = "DG06h"
        Me.DG06h.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG06h.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DG06h.RowHeadersWidth = 21
        Me.DG06h.Size = New System.Drawing.Size(601, 352)
        Me.DG06h.TabIndex = 113
        '
        'C06IdeH
        '
        Me.C06IdeH.DataPropertyName = "C06IdeH"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06IdeH.DefaultCellStyle = DataGridViewCellStyle21
        Me.C06IdeH.HeaderText = "Grupo"
        Me.C06IdeH.Name = "C06IdeH"
        Me.C06IdeH.ReadOnly = True
        Me.C06IdeH.ToolTipText = "Grupo de Auxiliares"
        Me.C06IdeH.Width = 50
        '
        'C06NomH
        '
        Me.C06NomH.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C06NomH.DataPropertyName = "C06NomH"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C06NomH.DefaultCellStyle = DataGridViewCellStyle22
        Me.C06NomH.HeaderText = "Descripciòn"
        Me.C06NomH.Name = "C06NomH"
        Me.C06NomH.ReadOnly = True
        Me.C06NomH.ToolTipText = "Descripcion del Grupo"
        '
        'C06CiaR
        '
        Me.C06CiaR.DataPropertyName = "C06CiaR"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06CiaR.DefaultCellStyle = DataGridViewCellStyle23
        Me.C06CiaR.HeaderText = "Cia.?"
        Me.C06CiaR.Name = "C06CiaR"
        Me.C06CiaR.ReadOnly = True
        Me.C06CiaR.ToolTipText = "Requiere Cia. ?"
        Me.C06CiaR.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Aux."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 70
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.ToolTipText = "Selecciona "
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 70
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(455, 26)
        Me.LblTit.TabIndex = 116
        Me.LblTit.Text = "GRUPO DE AUXILIARES para TODAS las Empresas"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0606a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 442)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DG06h)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "CH0606a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CH0606a - (Sagu) "
        CType(Me.DG06h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnEnter As Button
    Friend WithEvents LblMsg As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DG06h As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents C06IdeH As DataGridViewTextBoxColumn
    Friend WithEvents C06NomH As DataGridViewTextBoxColumn
    Friend WithEvents C06CiaR As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
