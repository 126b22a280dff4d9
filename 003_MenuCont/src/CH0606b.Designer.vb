<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0606b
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DG06i = New System.Windows.Forms.DataGridView()
        Me.C06Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DG06i, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(400, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "AUXILIARES DEL GRUPO"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNam
        '
        Me.TxtNam.Location = New System.Drawing.Point(425, 23)
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(130, 20)
        Me.TxtNam.TabIndex = 101
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(560, 20)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(60, 26)
        Me.BtnBuscar.TabIndex = 102
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DG06i
        '
        Me.DG06i.AllowUserToAddRows = False
        Me.DG06i.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DG06i.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG06i.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DG06i.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG06i.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C06Ide, Me.C06Aux, Me.C06Nom, Me.C06Sys, Me.C06Cia, Me.C06Cod, Me.BtnSel})
        Me.DG06i.ReadOnly = True
        Me.DG06i.RowHeadersWidth = 21
        Me.DG06i.Location = New System.Drawing.Point(22, 51)
        Me.DG06i.Name = "DG06i"
        Me.DG06i.Size = New System.Drawing.Size(601, 330)
        Me.DG06i.TabIndex = 103
        '
        'C06Ide
        '
        Me.C06Ide.DataPropertyName = "C06Ide"
        Me.C06Ide.HeaderText = "Grupo"
        Me.C06Ide.Name = "C06Ide"
        Me.C06Ide.ReadOnly = True
        Me.C06Ide.Visible = False
        Me.C06Ide.Width = 50
        '
        'C06Aux
        '
        Me.C06Aux.DataPropertyName = "C06Aux"
        Me.C06Aux.HeaderText = "Auxiliar"
        Me.C06Aux.Name = "C06Aux"
        Me.C06Aux.ReadOnly = True
        Me.C06Aux.Width = 70
        '
        'C06Nom
        '
        Me.C06Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C06Nom.DataPropertyName = "C06Nom"
        Me.C06Nom.HeaderText = "Descripcion"
        Me.C06Nom.Name = "C06Nom"
        Me.C06Nom.ReadOnly = True
        '
        'C06Sys
        '
        Me.C06Sys.DataPropertyName = "C06Sys"
        Me.C06Sys.HeaderText = "Origen"
        Me.C06Sys.Name = "C06Sys"
        Me.C06Sys.ReadOnly = True
        Me.C06Sys.Width = 50
        '
        'C06Cia
        '
        Me.C06Cia.DataPropertyName = "C06Cia"
        Me.C06Cia.HeaderText = "Cia."
        Me.C06Cia.Name = "C06Cia"
        Me.C06Cia.ReadOnly = True
        Me.C06Cia.Width = 45
        '
        'C06Cod
        '
        Me.C06Cod.DataPropertyName = "C06Cod"
        Me.C06Cod.HeaderText = "Codigo"
        Me.C06Cod.Name = "C06Cod"
        Me.C06Cod.ReadOnly = True
        Me.C06Cod.Width = 60
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 70
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 384)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 104
        Me.LblCanReg.Text = ""
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(564, 384)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 22)
        Me.BtnSalir.TabIndex = 105
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 408)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(602, 22)
        Me.LblMsg.TabIndex = 106
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0606b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 442)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DG06i)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "CH0606b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CH0606b - (Sagu) Auxiliares del Grupo "
        CType(Me.DG06i, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtNam As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents DG06i As DataGridView
    Friend WithEvents C06Ide As DataGridViewTextBoxColumn
    Friend WithEvents C06Aux As DataGridViewTextBoxColumn
    Friend WithEvents C06Nom As DataGridViewTextBoxColumn
    Friend WithEvents C06Sys As DataGridViewTextBoxColumn
    Friend WithEvents C06Cia As DataGridViewTextBoxColumn
    Friend WithEvents C06Cod As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblMsg As Label
End Class
