<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3306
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3306))
        Me.TxtCltNam = New System.Windows.Forms.TextBox()
        Me.TxtI33Clt = New System.Windows.Forms.TextBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtI33Div = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DgInv33 = New System.Windows.Forms.DataGridView()
        Me.I33Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NamL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33BruBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33BruUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnCxC = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnFac = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnPrd = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.CBMny = New System.Windows.Forms.CheckBox()
        Me.CBConsoli = New System.Windows.Forms.CheckBox()
        Me.TxtI33Age = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblBruto = New System.Windows.Forms.Label()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.LblNeto = New System.Windows.Forms.Label()
        CType(Me.DgInv33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtCltNam
        '
        Me.TxtCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNam.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNam.Location = New System.Drawing.Point(195, 105)
        Me.TxtCltNam.MaxLength = 40
        Me.TxtCltNam.Name = "TxtCltNam"
        Me.TxtCltNam.Size = New System.Drawing.Size(336, 20)
        Me.TxtCltNam.TabIndex = 13
        '
        'TxtI33Clt
        '
        Me.TxtI33Clt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Clt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI33Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Clt.Location = New System.Drawing.Point(115, 105)
        Me.TxtI33Clt.MaxLength = 7
        Me.TxtI33Clt.Name = "TxtI33Clt"
        Me.TxtI33Clt.Size = New System.Drawing.Size(70, 20)
        Me.TxtI33Clt.TabIndex = 12
        Me.TxtI33Clt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(923, 52)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 164
        Me.BtnExcel.Text = "Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtI33Div
        '
        Me.TxtI33Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Div.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI33Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Div.Location = New System.Drawing.Point(565, 105)
        Me.TxtI33Div.MaxLength = 2
        Me.TxtI33Div.Name = "TxtI33Div"
        Me.TxtI33Div.Size = New System.Drawing.Size(40, 20)
        Me.TxtI33Div.TabIndex = 14
        Me.TxtI33Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(735, 48)
        Me.DateHasta.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(110, 21)
        Me.DateHasta.TabIndex = 163
        Me.DateHasta.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(644, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 22)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "Fecha Hasta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(736, 69)
        Me.DateDesde.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(110, 21)
        Me.DateDesde.TabIndex = 162
        Me.DateDesde.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(644, 70)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "Fecha Desde:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(61, 69)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(578, 22)
        Me.LblCia.TabIndex = 172
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(61, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(578, 22)
        Me.Label1.TabIndex = 171
        Me.Label1.Text = "Resumen de Venta de Productos y Servicios por Cliente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1004, 52)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 165
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1083, 52)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 166
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DgInv33
        '
        Me.DgInv33.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DgInv33.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DgInv33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv33.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv33.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgInv33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv33.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I33Age, Me.I33Clt, Me.C01NamL, Me.I33Div, Me.I33BruBs, Me.I33Imv, Me.I33Net, Me.I33BruUs, Me.I33ImvD, Me.I33NetD, Me.BtnCxC, Me.BtnFac, Me.BtnPrd})
        Me.DgInv33.Location = New System.Drawing.Point(37, 127)
        Me.DgInv33.Name = "DgInv33"
        Me.DgInv33.RowHeadersWidth = 21
        Me.DgInv33.RowTemplate.Height = 24
        Me.DgInv33.Size = New System.Drawing.Size(1150, 545)
        Me.DgInv33.TabIndex = 176
        '
        'I33Age
        '
        Me.I33Age.DataPropertyName = "I33Age"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Age.DefaultCellStyle = DataGridViewCellStyle10
        Me.I33Age.HeaderText = "Age."
        Me.I33Age.Name = "I33Age"
        Me.I33Age.Width = 50
        '
        'I33Clt
        '
        Me.I33Clt.DataPropertyName = "I33Clt"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.I33Clt.DefaultCellStyle = DataGridViewCellStyle1
        Me.I33Clt.HeaderText = "Cliente"
        Me.I33Clt.Name = "I33Clt"
        Me.I33Clt.Width = 80
        '
        'C01NamL
        '
        Me.C01NamL.DataPropertyName = "C01NamL"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01NamL.DefaultCellStyle = DataGridViewCellStyle2
        Me.C01NamL.HeaderText = "Nombre del Cliente"
        Me.C01NamL.Name = "C01NamL"
        Me.C01NamL.Width = 370
        '
        'I33Div
        '
        Me.I33Div.DataPropertyName = "I33Div"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle3.NullValue = Nothing
        Me.I33Div.DefaultCellStyle = DataGridViewCellStyle3
        Me.I33Div.HeaderText = "Div."
        Me.I33Div.Name = "I33Div"
        Me.I33Div.Width = 50
        '
        'I33BruBs
        '
        Me.I33BruBs.DataPropertyName = "I33BruBs"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.I33BruBs.DefaultCellStyle = DataGridViewCellStyle6
        Me.I33BruBs.HeaderText = "Monto Bruto Bs."
        Me.I33BruBs.Name = "I33BruBs"
        Me.I33BruBs.Width = 140
        '
        'I33Imv
        '
        Me.I33Imv.DataPropertyName = "I33Imv"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.I33Imv.DefaultCellStyle = DataGridViewCellStyle7
        Me.I33Imv.HeaderText = "I.V.A. Bs."
        Me.I33Imv.Name = "I33Imv"
        Me.I33Imv.Width = 140
        '
        'I33Net
        '
        Me.I33Net.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.I33Net.DataPropertyName = "I33Net"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.I33Net.DefaultCellStyle = DataGridViewCellStyle8
        Me.I33Net.HeaderText = "Monto Neto Bs"
        Me.I33Net.Name = "I33Net"
        Me.I33Net.Width = 140
        '
        'I33BruUs
        '
        Me.I33BruUs.DataPropertyName = "I33BruUs"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I33BruUs.DefaultCellStyle = DataGridViewCellStyle9
        Me.I33BruUs.HeaderText = "Monto Bruto USD"
        Me.I33BruUs.Name = "I33BruUs"
        Me.I33BruUs.Visible = False
        Me.I33BruUs.Width = 140
        '
        'I33ImvD
        '
        Me.I33ImvD.DataPropertyName = "I33ImvD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I33ImvD.DefaultCellStyle = DataGridViewCellStyle11
        Me.I33ImvD.HeaderText = "I.V.A. USD"
        Me.I33ImvD.Name = "I33ImvD"
        Me.I33ImvD.Visible = False
        Me.I33ImvD.Width = 140
        '
        'I33NetD
        '
        Me.I33NetD.DataPropertyName = "I33NetD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N2"
        Me.I33NetD.DefaultCellStyle = DataGridViewCellStyle12
        Me.I33NetD.HeaderText = "Monto Neto Usd"
        Me.I33NetD.Name = "I33NetD"
        Me.I33NetD.Visible = False
        Me.I33NetD.Width = 140
        '
        'BtnCxC
        '
        Me.BtnCxC.DataPropertyName = "BtnCxC"
        Me.BtnCxC.HeaderText = ""
        Me.BtnCxC.Name = "BtnCxC"
        Me.BtnCxC.Text = "CxC"
        Me.BtnCxC.UseColumnTextForButtonValue = True
        Me.BtnCxC.Width = 40
        '
        'BtnFac
        '
        Me.BtnFac.DataPropertyName = "BtnFac"
        Me.BtnFac.HeaderText = ""
        Me.BtnFac.Name = "BtnFac"
        Me.BtnFac.Text = "Fact."
        Me.BtnFac.UseColumnTextForButtonValue = True
        Me.BtnFac.Width = 40
        '
        'BtnPrd
        '
        Me.BtnPrd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnPrd.DataPropertyName = "BtnPrd"
        Me.BtnPrd.HeaderText = ""
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.Text = "Prod."
        Me.BtnPrd.ToolTipText = "Ver Productos Vendidos"
        Me.BtnPrd.UseColumnTextForButtonValue = True
        '
        'CBMny
        '
        Me.CBMny.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBMny.AutoSize = True
        Me.CBMny.Checked = True
        Me.CBMny.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBMny.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CBMny.Location = New System.Drawing.Point(68, 23)
        Me.CBMny.Name = "CBMny"
        Me.CBMny.Size = New System.Drawing.Size(80, 19)
        Me.CBMny.TabIndex = 177
        Me.CBMny.Text = "Ver USD"
        Me.CBMny.UseVisualStyleBackColor = True
        '
        'CBConsoli
        '
        Me.CBConsoli.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBConsoli.AutoSize = True
        Me.CBConsoli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CBConsoli.Location = New System.Drawing.Point(196, 23)
        Me.CBConsoli.Name = "CBConsoli"
        Me.CBConsoli.Size = New System.Drawing.Size(146, 19)
        Me.CBConsoli.TabIndex = 178
        Me.CBConsoli.Text = "Consolidado x Cia."
        Me.CBConsoli.UseVisualStyleBackColor = True
        '
        'TxtI33Age
        '
        Me.TxtI33Age.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Age.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI33Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Age.Location = New System.Drawing.Point(64, 105)
        Me.TxtI33Age.MaxLength = 2
        Me.TxtI33Age.Name = "TxtI33Age"
        Me.TxtI33Age.Size = New System.Drawing.Size(40, 20)
        Me.TxtI33Age.TabIndex = 11
        Me.TxtI33Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Location = New System.Drawing.Point(1036, 27)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(113, 18)
        Me.LblCanReg.TabIndex = 180
        Me.LblCanReg.Text = "Registros"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblBruto
        '
        Me.LblBruto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBruto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblBruto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBruto.Location = New System.Drawing.Point(611, 104)
        Me.LblBruto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblBruto.Name = "LblBruto"
        Me.LblBruto.Size = New System.Drawing.Size(135, 22)
        Me.LblBruto.TabIndex = 181
        Me.LblBruto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIva
        '
        Me.LblIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIva.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIva.Location = New System.Drawing.Point(750, 104)
        Me.LblIva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(135, 22)
        Me.LblIva.TabIndex = 182
        Me.LblIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNeto
        '
        Me.LblNeto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNeto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNeto.Location = New System.Drawing.Point(889, 104)
        Me.LblNeto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNeto.Name = "LblNeto"
        Me.LblNeto.Size = New System.Drawing.Size(135, 22)
        Me.LblNeto.TabIndex = 183
        Me.LblNeto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In3306
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1224, 701)
        Me.Controls.Add(Me.LblNeto)
        Me.Controls.Add(Me.LblIva)
        Me.Controls.Add(Me.LblBruto)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtI33Age)
        Me.Controls.Add(Me.CBConsoli)
        Me.Controls.Add(Me.CBMny)
        Me.Controls.Add(Me.DgInv33)
        Me.Controls.Add(Me.TxtCltNam)
        Me.Controls.Add(Me.TxtI33Clt)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.TxtI33Div)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "In3306"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3306"
        CType(Me.DgInv33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtCltNam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33Clt As System.Windows.Forms.TextBox
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents TxtI33Div As System.Windows.Forms.TextBox
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DgInv33 As System.Windows.Forms.DataGridView
    Friend WithEvents CBMny As System.Windows.Forms.CheckBox
    Friend WithEvents CBConsoli As System.Windows.Forms.CheckBox
    Friend WithEvents TxtI33Age As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblBruto As System.Windows.Forms.Label
    Friend WithEvents I33Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01NamL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Div As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33BruBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Imv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33BruUs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33ImvD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33NetD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnCxC As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnFac As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnPrd As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblIva As System.Windows.Forms.Label
    Friend WithEvents LblNeto As System.Windows.Forms.Label
End Class
