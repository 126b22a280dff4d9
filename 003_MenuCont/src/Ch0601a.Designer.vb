<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0601a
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.DG06i = New System.Windows.Forms.DataGridView()
        Me.TxtC06Sys = New System.Windows.Forms.TextBox()
        Me.TxtC06Nom = New System.Windows.Forms.TextBox()
        Me.TxtC06Ide = New System.Windows.Forms.TextBox()
        Me.BtnFuncion = New System.Windows.Forms.Button()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtC06Cia = New System.Windows.Forms.TextBox()
        Me.TxtC06Cod = New System.Windows.Forms.TextBox()
        Me.TxtC06Aux = New System.Windows.Forms.TextBox()
        Me.C06Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG06i, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(24, 516)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(782, 22)
        Me.LblMsg.TabIndex = 113
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG06i
        '
        Me.DG06i.AllowUserToAddRows = False
        Me.DG06i.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DG06i.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG06i.BackgroundColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG06i.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG06i.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG06i.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C06Ide, Me.C06Aux, Me.C06Nom, Me.C06Feh, Me.C06Sys, Me.C06Cia, Me.C06Cod, Me.BtnEli, Me.BtnMod})
        Me.DG06i.Location = New System.Drawing.Point(26, 96)
        Me.DG06i.Name = "DG06i"
        Me.DG06i.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG06i.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG06i.RowHeadersWidth = 21
        Me.DG06i.Size = New System.Drawing.Size(780, 416)
        Me.DG06i.TabIndex = 0
        '
        'TxtC06Sys
        '
        Me.TxtC06Sys.Location = New System.Drawing.Point(545, 72)
        Me.TxtC06Sys.MaxLength = 3
        Me.TxtC06Sys.Name = "TxtC06Sys"
        Me.TxtC06Sys.Size = New System.Drawing.Size(40, 20)
        Me.TxtC06Sys.TabIndex = 3
        Me.TxtC06Sys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC06Nom
        '
        Me.TxtC06Nom.Location = New System.Drawing.Point(174, 72)
        Me.TxtC06Nom.MaxLength = 40
        Me.TxtC06Nom.Name = "TxtC06Nom"
        Me.TxtC06Nom.Size = New System.Drawing.Size(289, 20)
        Me.TxtC06Nom.TabIndex = 2
        '
        'TxtC06Ide
        '
        Me.TxtC06Ide.Location = New System.Drawing.Point(59, 72)
        Me.TxtC06Ide.MaxLength = 2
        Me.TxtC06Ide.Name = "TxtC06Ide"
        Me.TxtC06Ide.ReadOnly = True
        Me.TxtC06Ide.Size = New System.Drawing.Size(30, 20)
        Me.TxtC06Ide.TabIndex = 115
        Me.TxtC06Ide.TabStop = False
        Me.TxtC06Ide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnFuncion
        '
        Me.BtnFuncion.BackColor = System.Drawing.Color.Teal
        Me.BtnFuncion.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFuncion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFuncion.Location = New System.Drawing.Point(566, 33)
        Me.BtnFuncion.Name = "BtnFuncion"
        Me.BtnFuncion.Size = New System.Drawing.Size(105, 26)
        Me.BtnFuncion.TabIndex = 31
        Me.BtnFuncion.Text = "Modificar"
        Me.BtnFuncion.UseVisualStyleBackColor = False
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(678, 33)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 26)
        Me.BtnEnter.TabIndex = 33
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(745, 34)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(28, 33)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(524, 26)
        Me.LblTit.TabIndex = 119
        Me.LblTit.Text = "AUXILIARES para TODAS las Empresas"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC06Cia
        '
        Me.TxtC06Cia.Location = New System.Drawing.Point(607, 72)
        Me.TxtC06Cia.MaxLength = 2
        Me.TxtC06Cia.Name = "TxtC06Cia"
        Me.TxtC06Cia.Size = New System.Drawing.Size(30, 20)
        Me.TxtC06Cia.TabIndex = 4
        Me.TxtC06Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC06Cod
        '
        Me.TxtC06Cod.Location = New System.Drawing.Point(647, 72)
        Me.TxtC06Cod.MaxLength = 7
        Me.TxtC06Cod.Name = "TxtC06Cod"
        Me.TxtC06Cod.Size = New System.Drawing.Size(60, 20)
        Me.TxtC06Cod.TabIndex = 5
        Me.TxtC06Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC06Aux
        '
        Me.TxtC06Aux.Location = New System.Drawing.Point(104, 72)
        Me.TxtC06Aux.MaxLength = 7
        Me.TxtC06Aux.Name = "TxtC06Aux"
        Me.TxtC06Aux.Size = New System.Drawing.Size(60, 20)
        Me.TxtC06Aux.TabIndex = 1
        Me.TxtC06Aux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C06Ide
        '
        Me.C06Ide.DataPropertyName = "C06Ide"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Ide.DefaultCellStyle = DataGridViewCellStyle4
        Me.C06Ide.HeaderText = "Grupo"
        Me.C06Ide.Name = "C06Ide"
        Me.C06Ide.ReadOnly = True
        Me.C06Ide.ToolTipText = "Grupo de Auxiliares"
        Me.C06Ide.Width = 50
        '
        'C06Aux
        '
        Me.C06Aux.DataPropertyName = "C06Aux"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Aux.DefaultCellStyle = DataGridViewCellStyle5
        Me.C06Aux.HeaderText = "Cod.Aux."
        Me.C06Aux.Name = "C06Aux"
        Me.C06Aux.ReadOnly = True
        Me.C06Aux.ToolTipText = "Auxiliar en Contabilidad"
        Me.C06Aux.Width = 70
        '
        'C06Nom
        '
        Me.C06Nom.DataPropertyName = "C06Nom"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C06Nom.DefaultCellStyle = DataGridViewCellStyle6
        Me.C06Nom.HeaderText = "Descripciòn"
        Me.C06Nom.Name = "C06Nom"
        Me.C06Nom.ReadOnly = True
        Me.C06Nom.ToolTipText = "Descripcion del Grupo"
        Me.C06Nom.Width = 300
        '
        'C06Feh
        '
        Me.C06Feh.DataPropertyName = "C06Feh"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Feh.DefaultCellStyle = DataGridViewCellStyle7
        Me.C06Feh.HeaderText = "Fecha"
        Me.C06Feh.Name = "C06Feh"
        Me.C06Feh.ReadOnly = True
        Me.C06Feh.ToolTipText = "Fecha de Inc."
        Me.C06Feh.Width = 70
        '
        'C06Sys
        '
        Me.C06Sys.DataPropertyName = "C06Sys"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Sys.DefaultCellStyle = DataGridViewCellStyle8
        Me.C06Sys.HeaderText = "Sistema"
        Me.C06Sys.Name = "C06Sys"
        Me.C06Sys.ReadOnly = True
        Me.C06Sys.ToolTipText = "Sistema Origen"
        Me.C06Sys.Width = 60
        '
        'C06Cia
        '
        Me.C06Cia.DataPropertyName = "C06Cia"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Cia.DefaultCellStyle = DataGridViewCellStyle9
        Me.C06Cia.HeaderText = "Cia."
        Me.C06Cia.Name = "C06Cia"
        Me.C06Cia.ReadOnly = True
        Me.C06Cia.ToolTipText = "Cia. Origen (0:Todas)"
        Me.C06Cia.Width = 50
        '
        'C06Cod
        '
        Me.C06Cod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C06Cod.DataPropertyName = "C06Cod"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C06Cod.DefaultCellStyle = DataGridViewCellStyle10
        Me.C06Cod.HeaderText = "Cod.Orig."
        Me.C06Cod.Name = "C06Cod"
        Me.C06Cod.ReadOnly = True
        Me.C06Cod.ToolTipText = "Codigo en el Sistema de Origen"
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'Ch0601a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(834, 561)
        Me.Controls.Add(Me.TxtC06Aux)
        Me.Controls.Add(Me.TxtC06Cod)
        Me.Controls.Add(Me.TxtC06Cia)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.TxtC06Sys)
        Me.Controls.Add(Me.TxtC06Nom)
        Me.Controls.Add(Me.TxtC06Ide)
        Me.Controls.Add(Me.BtnFuncion)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.DG06i)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0601a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0601a"
        CType(Me.DG06i, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents DG06i As System.Windows.Forms.DataGridView
    Friend WithEvents TxtC06Sys As System.Windows.Forms.TextBox
    Friend WithEvents TxtC06Nom As System.Windows.Forms.TextBox
    Friend WithEvents TxtC06Ide As System.Windows.Forms.TextBox
    Friend WithEvents BtnFuncion As System.Windows.Forms.Button
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents TxtC06Cia As System.Windows.Forms.TextBox
    Friend WithEvents TxtC06Cod As System.Windows.Forms.TextBox
    Friend WithEvents TxtC06Aux As System.Windows.Forms.TextBox
    Friend WithEvents C06Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Aux As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C06Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
