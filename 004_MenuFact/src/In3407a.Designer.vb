<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3407a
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3407a))
        Me.TxtNet = New System.Windows.Forms.TextBox()
        Me.TxtIVA = New System.Windows.Forms.TextBox()
        Me.TxtBru = New System.Windows.Forms.TextBox()
        Me.DgInv33 = New System.Windows.Forms.DataGridView()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtI33Div = New System.Windows.Forms.TextBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtI33Clt = New System.Windows.Forms.TextBox()
        Me.TxtCltNam = New System.Windows.Forms.TextBox()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.TxtCanReg = New System.Windows.Forms.Label()
        Me.I33Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NamL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33BruBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33BruUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnCxC = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnPrd = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtNet
        '
        Me.TxtNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNet.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TxtNet.Location = New System.Drawing.Point(820, 94)
        Me.TxtNet.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.ReadOnly = True
        Me.TxtNet.Size = New System.Drawing.Size(130, 21)
        Me.TxtNet.TabIndex = 146
        Me.TxtNet.TabStop = False
        Me.TxtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIVA
        '
        Me.TxtIVA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIVA.BackColor = System.Drawing.SystemColors.Control
        Me.TxtIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIVA.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TxtIVA.Location = New System.Drawing.Point(680, 94)
        Me.TxtIVA.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtIVA.Name = "TxtIVA"
        Me.TxtIVA.ReadOnly = True
        Me.TxtIVA.Size = New System.Drawing.Size(130, 21)
        Me.TxtIVA.TabIndex = 145
        Me.TxtIVA.TabStop = False
        Me.TxtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtBru
        '
        Me.TxtBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtBru.BackColor = System.Drawing.SystemColors.Control
        Me.TxtBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBru.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TxtBru.Location = New System.Drawing.Point(541, 94)
        Me.TxtBru.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtBru.Name = "TxtBru"
        Me.TxtBru.ReadOnly = True
        Me.TxtBru.Size = New System.Drawing.Size(130, 21)
        Me.TxtBru.TabIndex = 144
        Me.TxtBru.TabStop = False
        Me.TxtBru.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgInv33
        '
        Me.DgInv33.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DgInv33.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv33.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv33.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv33.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I33Clt, Me.C01NamL, Me.I33Div, Me.I33BruBs, Me.I33BruUs, Me.I33Imv, Me.I33ImvD, Me.I33Net, Me.I33NetD, Me.BtnCxC, Me.BtnPrd})
        Me.DgInv33.Location = New System.Drawing.Point(43, 119)
        Me.DgInv33.Name = "DgInv33"
        Me.DgInv33.RowHeadersWidth = 21
        Me.DgInv33.RowTemplate.Height = 24
        Me.DgInv33.Size = New System.Drawing.Size(1021, 507)
        Me.DgInv33.TabIndex = 1
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(915, 38)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 34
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
        Me.BtnSalir.Location = New System.Drawing.Point(994, 38)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(43, 55)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(578, 22)
        Me.LblCia.TabIndex = 149
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(43, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(578, 22)
        Me.Label1.TabIndex = 147
        Me.Label1.Text = "Resumen de Venta de Productos y Servicios por Cliente"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(717, 57)
        Me.DateHasta.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(110, 20)
        Me.DateHasta.TabIndex = 10
        Me.DateHasta.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(626, 56)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 22)
        Me.Label2.TabIndex = 157
        Me.Label2.Text = "Fecha Hasta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(718, 34)
        Me.DateDesde.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(110, 20)
        Me.DateDesde.TabIndex = 9
        Me.DateDesde.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(626, 35)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 156
        Me.Label14.Text = "Fecha Desde:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI33Div
        '
        Me.TxtI33Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Div.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI33Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Div.Location = New System.Drawing.Point(494, 96)
        Me.TxtI33Div.MaxLength = 2
        Me.TxtI33Div.Name = "TxtI33Div"
        Me.TxtI33Div.Size = New System.Drawing.Size(40, 20)
        Me.TxtI33Div.TabIndex = 5
        Me.TxtI33Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(834, 38)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 31
        Me.BtnExcel.Text = "Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtI33Clt
        '
        Me.TxtI33Clt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Clt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI33Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Clt.Location = New System.Drawing.Point(69, 96)
        Me.TxtI33Clt.MaxLength = 7
        Me.TxtI33Clt.Name = "TxtI33Clt"
        Me.TxtI33Clt.Size = New System.Drawing.Size(65, 20)
        Me.TxtI33Clt.TabIndex = 3
        Me.TxtI33Clt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCltNam
        '
        Me.TxtCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNam.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNam.Location = New System.Drawing.Point(149, 96)
        Me.TxtCltNam.MaxLength = 40
        Me.TxtCltNam.Name = "TxtCltNam"
        Me.TxtCltNam.Size = New System.Drawing.Size(336, 20)
        Me.TxtCltNam.TabIndex = 4
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(71, 10)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(86, 20)
        Me.CBUsd.TabIndex = 159
        Me.CBUsd.Text = "Ver USD"
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.Location = New System.Drawing.Point(958, 94)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.Size = New System.Drawing.Size(106, 20)
        Me.TxtCanReg.TabIndex = 160
        Me.TxtCanReg.Text = "Label3"
        Me.TxtCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I33Clt
        '
        Me.I33Clt.DataPropertyName = "I33Clt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.I33Clt.DefaultCellStyle = DataGridViewCellStyle3
        Me.I33Clt.HeaderText = "Cliente"
        Me.I33Clt.Name = "I33Clt"
        Me.I33Clt.Width = 70
        '
        'C01NamL
        '
        Me.C01NamL.DataPropertyName = "C01NamL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01NamL.DefaultCellStyle = DataGridViewCellStyle4
        Me.C01NamL.HeaderText = "Nombre del Cliente"
        Me.C01NamL.Name = "C01NamL"
        Me.C01NamL.Width = 360
        '
        'I33Div
        '
        Me.I33Div.DataPropertyName = "I33Div"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle5.NullValue = Nothing
        Me.I33Div.DefaultCellStyle = DataGridViewCellStyle5
        Me.I33Div.HeaderText = "Div."
        Me.I33Div.Name = "I33Div"
        Me.I33Div.Width = 40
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
        'I33BruUs
        '
        Me.I33BruUs.DataPropertyName = "I33BruUs"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I33BruUs.DefaultCellStyle = DataGridViewCellStyle7
        Me.I33BruUs.HeaderText = "Monto Bruto USD"
        Me.I33BruUs.Name = "I33BruUs"
        Me.I33BruUs.Visible = False
        Me.I33BruUs.Width = 140
        '
        'I33Imv
        '
        Me.I33Imv.DataPropertyName = "I33Imv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.I33Imv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I33Imv.HeaderText = "I.V.A. Bs."
        Me.I33Imv.Name = "I33Imv"
        Me.I33Imv.Width = 140
        '
        'I33ImvD
        '
        Me.I33ImvD.DataPropertyName = "I33ImvD"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I33ImvD.DefaultCellStyle = DataGridViewCellStyle9
        Me.I33ImvD.HeaderText = "I.V.A. USD"
        Me.I33ImvD.Name = "I33ImvD"
        Me.I33ImvD.Visible = False
        Me.I33ImvD.Width = 140
        '
        'I33Net
        '
        Me.I33Net.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.I33Net.DataPropertyName = "I33Net"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.I33Net.DefaultCellStyle = DataGridViewCellStyle10
        Me.I33Net.HeaderText = "Monto Neto Bs"
        Me.I33Net.Name = "I33Net"
        Me.I33Net.Width = 140
        '
        'I33NetD
        '
        Me.I33NetD.DataPropertyName = "I33NetD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N2"
        Me.I33NetD.DefaultCellStyle = DataGridViewCellStyle11
        Me.I33NetD.HeaderText = "Monto Neto Usd"
        Me.I33NetD.Name = "I33NetD"
        Me.I33NetD.Visible = False
        Me.I33NetD.Width = 140
        '
        'BtnCxC
        '
        Me.BtnCxC.HeaderText = ""
        Me.BtnCxC.Name = "BtnCxC"
        Me.BtnCxC.Text = "CxC"
        Me.BtnCxC.UseColumnTextForButtonValue = True
        Me.BtnCxC.Width = 40
        '
        'BtnPrd
        '
        Me.BtnPrd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnPrd.HeaderText = ""
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.Text = "Prod."
        Me.BtnPrd.UseColumnTextForButtonValue = True
        '
        'In3407a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1104, 649)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.CBUsd)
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
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.TxtIVA)
        Me.Controls.Add(Me.TxtBru)
        Me.Controls.Add(Me.DgInv33)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3407a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3407a"
        CType(Me.DgInv33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtNet As TextBox
    Friend WithEvents TxtIVA As TextBox
    Friend WithEvents TxtBru As TextBox
    Friend WithEvents DgInv33 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label14 As Label
    Friend WithEvents TxtI33Div As TextBox
    Friend WithEvents BtnExcel As Button
    Friend WithEvents TxtI33Clt As TextBox
    Friend WithEvents TxtCltNam As TextBox
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents TxtCanReg As Label
    Friend WithEvents I33Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01NamL As DataGridViewTextBoxColumn
    Friend WithEvents I33Div As DataGridViewTextBoxColumn
    Friend WithEvents I33BruBs As DataGridViewTextBoxColumn
    Friend WithEvents I33BruUs As DataGridViewTextBoxColumn
    Friend WithEvents I33Imv As DataGridViewTextBoxColumn
    Friend WithEvents I33ImvD As DataGridViewTextBoxColumn
    Friend WithEvents I33Net As DataGridViewTextBoxColumn
    Friend WithEvents I33NetD As DataGridViewTextBoxColumn
    Friend WithEvents BtnCxC As DataGridViewButtonColumn
    Friend WithEvents BtnPrd As DataGridViewButtonColumn
End Class
