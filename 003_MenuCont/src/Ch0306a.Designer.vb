<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0306a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgCon03 = New System.Windows.Forms.DataGridView()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Cdc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ban = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ordt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.ComboToM = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCuenta = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtNombre = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        CType(Me.DgCon03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(26, 25)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(551, 53)
        Me.LblTit.TabIndex = 192
        Me.LblTit.Text = "Codigo Contable"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgCon03
        '
        Me.DgCon03.AllowUserToAddRows = False
        Me.DgCon03.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon03.BackgroundColor = System.Drawing.Color.Honeydew
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon03.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon03.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon03.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C03Nom, Me.C03Top, Me.C03Aux, Me.C03Cdc, Me.C03Doc, Me.C03Ban, Me.C03Ordt, Me.C03CtaL, Me.C03Ct1, Me.C03Ct2, Me.C03Ct3, Me.C03Ct4, Me.C03Ct5, Me.C03Ct6, Me.C03Ct7, Me.BtnSel})
        Me.DgCon03.Location = New System.Drawing.Point(26, 114)
        Me.DgCon03.Name = "DgCon03"
        Me.DgCon03.Size = New System.Drawing.Size(857, 380)
        Me.DgCon03.TabIndex = 196
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C03CtaE.DefaultCellStyle = DataGridViewCellStyle3
        Me.C03CtaE.HeaderText = "Codigo Contable"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ToolTipText = "Codigo Contable Editado"
        Me.C03CtaE.Width = 120
        '
        'C03Nom
        '
        Me.C03Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03Nom.DataPropertyName = "C03Nom"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C03Nom.DefaultCellStyle = DataGridViewCellStyle4
        Me.C03Nom.HeaderText = "D E S C R I P C I O N"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ToolTipText = "Descripcion del Codigo Contable"
        '
        'C03Top
        '
        Me.C03Top.DataPropertyName = "C03Top"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Top.DefaultCellStyle = DataGridViewCellStyle5
        Me.C03Top.HeaderText = "ToM"
        Me.C03Top.Name = "C03Top"
        Me.C03Top.ToolTipText = "T:Titulo, M:Cuenta de Movimiento Contable"
        Me.C03Top.Width = 40
        '
        'C03Aux
        '
        Me.C03Aux.DataPropertyName = "C03Aux"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Aux.DefaultCellStyle = DataGridViewCellStyle6
        Me.C03Aux.HeaderText = "Aux."
        Me.C03Aux.Name = "C03Aux"
        Me.C03Aux.ToolTipText = "Grupo de Auxiliar Obligado"
        Me.C03Aux.Width = 50
        '
        'C03Cdc
        '
        Me.C03Cdc.DataPropertyName = "C03Cdc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Cdc.DefaultCellStyle = DataGridViewCellStyle7
        Me.C03Cdc.HeaderText = "CdC"
        Me.C03Cdc.Name = "C03Cdc"
        Me.C03Cdc.ToolTipText = "Centro de Costo Obligado"
        Me.C03Cdc.Width = 40
        '
        'C03Doc
        '
        Me.C03Doc.DataPropertyName = "C03Doc"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Doc.DefaultCellStyle = DataGridViewCellStyle8
        Me.C03Doc.HeaderText = "Ref."
        Me.C03Doc.Name = "C03Doc"
        Me.C03Doc.ToolTipText = "S:Si Requiere Numero de Referencia/Cheques/Facturas/Etc."
        Me.C03Doc.Width = 40
        '
        'C03Ban
        '
        Me.C03Ban.DataPropertyName = "C03Ban"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ban.DefaultCellStyle = DataGridViewCellStyle9
        Me.C03Ban.HeaderText = "C.B."
        Me.C03Ban.Name = "C03Ban"
        Me.C03Ban.Visible = False
        Me.C03Ban.Width = 40
        '
        'C03Ordt
        '
        Me.C03Ordt.DataPropertyName = "C03Ordt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ordt.DefaultCellStyle = DataGridViewCellStyle10
        Me.C03Ordt.HeaderText = "EdR"
        Me.C03Ordt.Name = "C03Ordt"
        Me.C03Ordt.ToolTipText = "Numero de Orden para el Estado de Resultado"
        Me.C03Ordt.Width = 40
        '
        'C03CtaL
        '
        Me.C03CtaL.DataPropertyName = "C03CtaL"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.NullValue = Nothing
        Me.C03CtaL.DefaultCellStyle = DataGridViewCellStyle11
        Me.C03CtaL.HeaderText = "Cuenta Lineal"
        Me.C03CtaL.Name = "C03CtaL"
        Me.C03CtaL.ToolTipText = "Numero de la Cuenta SIN Editar"
        Me.C03CtaL.Visible = False
        '
        'C03Ct1
        '
        Me.C03Ct1.DataPropertyName = "C03Ct1"
        Me.C03Ct1.HeaderText = "Ct1"
        Me.C03Ct1.Name = "C03Ct1"
        Me.C03Ct1.Visible = False
        Me.C03Ct1.Width = 30
        '
        'C03Ct2
        '
        Me.C03Ct2.DataPropertyName = "C03Ct2"
        Me.C03Ct2.HeaderText = "Ct2"
        Me.C03Ct2.Name = "C03Ct2"
        Me.C03Ct2.Visible = False
        Me.C03Ct2.Width = 30
        '
        'C03Ct3
        '
        Me.C03Ct3.DataPropertyName = "C03Ct3"
        Me.C03Ct3.HeaderText = "Ct3"
        Me.C03Ct3.Name = "C03Ct3"
        Me.C03Ct3.Visible = False
        Me.C03Ct3.Width = 30
        '
        'C03Ct4
        '
        Me.C03Ct4.DataPropertyName = "C03Ct4"
        Me.C03Ct4.HeaderText = "Ct4"
        Me.C03Ct4.Name = "C03Ct4"
        Me.C03Ct4.Visible = False
        Me.C03Ct4.Width = 30
        '
        'C03Ct5
        '
        Me.C03Ct5.DataPropertyName = "C03Ct5"
        Me.C03Ct5.HeaderText = "Ct5"
        Me.C03Ct5.Name = "C03Ct5"
        Me.C03Ct5.Visible = False
        Me.C03Ct5.Width = 30
        '
        'C03Ct6
        '
        Me.C03Ct6.DataPropertyName = "C03Ct6"
        Me.C03Ct6.HeaderText = "Ct6"
        Me.C03Ct6.Name = "C03Ct6"
        Me.C03Ct6.Visible = False
        Me.C03Ct6.Width = 30
        '
        'C03Ct7
        '
        Me.C03Ct7.DataPropertyName = "C03Ct7"
        Me.C03Ct7.HeaderText = "Ct7"
        Me.C03Ct7.Name = "C03Ct7"
        Me.C03Ct7.Visible = False
        Me.C03Ct7.Width = 30
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'BtnImprimir
        '
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(593, 25)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(78, 53)
        Me.BtnImprimir.TabIndex = 11
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(783, 48)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.Text = "Exit"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'ComboToM
        '
        Me.ComboToM.FormattingEnabled = True
        Me.ComboToM.Items.AddRange(New Object() {"T: Titulos", "M: Cuentas con Mov.", "A: Todas (*All)"})
        Me.ComboToM.Location = New System.Drawing.Point(677, 85)
        Me.ComboToM.Name = "ComboToM"
        Me.ComboToM.Size = New System.Drawing.Size(206, 21)
        Me.ComboToM.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.OliveDrab
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(31, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 25)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "Cuenta: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCuenta
        '
        Me.TxtCuenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCuenta.Location = New System.Drawing.Point(115, 85)
        Me.TxtCuenta.MaxLength = 20
        Me.TxtCuenta.Name = "TxtCuenta"
        Me.TxtCuenta.Size = New System.Drawing.Size(163, 22)
        Me.TxtCuenta.TabIndex = 1
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(677, 48)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(100, 30)
        Me.BtnBuscar.TabIndex = 12
        Me.BtnBuscar.Text = "Enter"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtNombre
        '
        Me.TxtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNombre.Location = New System.Drawing.Point(284, 85)
        Me.TxtNombre.MaxLength = 40
        Me.TxtNombre.Name = "TxtNombre"
        Me.TxtNombre.Size = New System.Drawing.Size(293, 22)
        Me.TxtNombre.TabIndex = 2
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.Color.OliveDrab
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(677, 25)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(206, 18)
        Me.LblCanReg.TabIndex = 207
        Me.LblCanReg.Text = "Cuenta: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0306a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(908, 512)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtNombre)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtCuenta)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboToM)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgCon03)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0306a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DgCon03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents DgCon03 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents ComboToM As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCuenta As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents TxtNombre As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents C03CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Top As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Aux As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Cdc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ban As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ordt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03CtaL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Ct7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
