<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0706a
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGCon07a = New System.Windows.Forms.DataGridView()
        Me.C07Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.DGCon07a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(24, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(540, 21)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "Directorio de  CONCEPTOS  o  MEMOS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(614, 63)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 30)
        Me.BtnBuscar.TabIndex = 11
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtNam
        '
        Me.TxtNam.Location = New System.Drawing.Point(116, 79)
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(315, 20)
        Me.TxtNam.TabIndex = 0
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(614, 28)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 30)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGCon07a
        '
        Me.DGCon07a.AllowUserToAddRows = False
        Me.DGCon07a.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGCon07a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGCon07a.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGCon07a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGCon07a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon07a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGCon07a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon07a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C07Cod, Me.C07Nom, Me.C07Feh, Me.BtnVer, Me.BtnSel})
        Me.DGCon07a.Location = New System.Drawing.Point(24, 102)
        Me.DGCon07a.Name = "DGCon07a"
        Me.DGCon07a.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon07a.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGCon07a.RowHeadersWidth = 20
        Me.DGCon07a.Size = New System.Drawing.Size(662, 438)
        Me.DGCon07a.TabIndex = 5
        '
        'C07Cod
        '
        Me.C07Cod.DataPropertyName = "C07Cod"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        Me.C07Cod.DefaultCellStyle = DataGridViewCellStyle12
        Me.C07Cod.HeaderText = "Codigo"
        Me.C07Cod.Name = "C07Cod"
        Me.C07Cod.ReadOnly = True
        Me.C07Cod.Width = 70
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C07Nom.DefaultCellStyle = DataGridViewCellStyle10
        Me.C07Nom.HeaderText = "Concepto o Memo"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C07Feh
        '
        Me.C07Feh.DataPropertyName = "C07Feh"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07Feh.DefaultCellStyle = DataGridViewCellStyle11
        Me.C07Feh.HeaderText = "Incorporacion"
        Me.C07Feh.Name = "C07Feh"
        Me.C07Feh.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Uso"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'TxtCod
        '
        Me.TxtCod.Location = New System.Drawing.Point(44, 79)
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.Size = New System.Drawing.Size(66, 20)
        Me.TxtCod.TabIndex = 1
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(493, 82)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(57, 13)
        Me.LblCanReg.TabIndex = 114
        Me.LblCanReg.Text = "Registros: "
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(24, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(540, 28)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Coloque Asteriscos (*) al principio y/o al final de la busqueda del TEXTO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ejemplos: 1) *AJUSTE*    2) AJUSTE*    3) *AJUSTE (pruebe)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0706a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(709, 561)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon07a)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0706a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0706a - (Sagu)"
        CType(Me.DGCon07a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents TxtNam As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DGCon07a As System.Windows.Forms.DataGridView
    Friend WithEvents TxtCod As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents C07Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
