<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3407b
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
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3407b))
        Me.TxtCltNam = New System.Windows.Forms.TextBox()
        Me.TxtI34Clt = New System.Windows.Forms.TextBox()
        Me.TxtI34Lin = New System.Windows.Forms.TextBox()
        Me.TxtI34Div = New System.Windows.Forms.TextBox()
        Me.TxtI34Age = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgInv34 = New System.Windows.Forms.DataGridView()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtNet = New System.Windows.Forms.TextBox()
        Me.TxtIVA = New System.Windows.Forms.TextBox()
        Me.TxtBru = New System.Windows.Forms.TextBox()
        Me.TxtCan = New System.Windows.Forms.TextBox()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtNetD = New System.Windows.Forms.TextBox()
        Me.I34Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NamL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34BSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPrd = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtCltNam
        '
        Me.TxtCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNam.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNam.Location = New System.Drawing.Point(128, 69)
        Me.TxtCltNam.MaxLength = 40
        Me.TxtCltNam.Name = "TxtCltNam"
        Me.TxtCltNam.Size = New System.Drawing.Size(307, 20)
        Me.TxtCltNam.TabIndex = 4
        '
        'TxtI34Clt
        '
        Me.TxtI34Clt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Clt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Clt.Location = New System.Drawing.Point(53, 69)
        Me.TxtI34Clt.MaxLength = 7
        Me.TxtI34Clt.Name = "TxtI34Clt"
        Me.TxtI34Clt.Size = New System.Drawing.Size(62, 20)
        Me.TxtI34Clt.TabIndex = 3
        Me.TxtI34Clt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI34Lin
        '
        Me.TxtI34Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Lin.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Lin.Location = New System.Drawing.Point(528, 69)
        Me.TxtI34Lin.MaxLength = 5
        Me.TxtI34Lin.Name = "TxtI34Lin"
        Me.TxtI34Lin.Size = New System.Drawing.Size(42, 20)
        Me.TxtI34Lin.TabIndex = 6
        Me.TxtI34Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI34Div
        '
        Me.TxtI34Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Div.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Div.Location = New System.Drawing.Point(492, 69)
        Me.TxtI34Div.MaxLength = 2
        Me.TxtI34Div.Name = "TxtI34Div"
        Me.TxtI34Div.Size = New System.Drawing.Size(26, 20)
        Me.TxtI34Div.TabIndex = 5
        Me.TxtI34Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI34Age
        '
        Me.TxtI34Age.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Age.ForeColor = System.Drawing.Color.Navy
        Me.TxtI34Age.Location = New System.Drawing.Point(449, 69)
        Me.TxtI34Age.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI34Age.MaxLength = 2
        Me.TxtI34Age.Name = "TxtI34Age"
        Me.TxtI34Age.Size = New System.Drawing.Size(30, 21)
        Me.TxtI34Age.TabIndex = 1
        Me.TxtI34Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(636, 41)
        Me.DateHasta.MaxDate = New Date(2091, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(100, 20)
        Me.DateHasta.TabIndex = 10
        Me.DateHasta.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(547, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 302
        Me.Label2.Text = "Fecha Hasta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(636, 19)
        Me.DateDesde.MaxDate = New Date(2091, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(100, 20)
        Me.DateDesde.TabIndex = 9
        Me.DateDesde.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(547, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 20)
        Me.Label14.TabIndex = 301
        Me.Label14.Text = "Fecha Desde:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(28, 17)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(514, 47)
        Me.LblTit.TabIndex = 297
        Me.LblTit.Text = "Ventas por Cliente"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgInv34
        '
        Me.DgInv34.AllowUserToAddRows = False
        DataGridViewCellStyle88.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DgInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle88
        Me.DgInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv34.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle82.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle82.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle82.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle82
        Me.DgInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34Clt, Me.C01NamL, Me.I34Age, Me.I34Div, Me.I20Lin, Me.I34Can, Me.I34BSub, Me.I34Imv, Me.I34Net, Me.I34NetD, Me.BtnPrd})
        Me.DgInv34.Location = New System.Drawing.Point(23, 93)
        Me.DgInv34.Name = "DgInv34"
        Me.DgInv34.RowHeadersWidth = 21
        Me.DgInv34.RowTemplate.Height = 24
        Me.DgInv34.Size = New System.Drawing.Size(1140, 547)
        Me.DgInv34.TabIndex = 21
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(886, 17)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(80, 40)
        Me.BtnExcel.TabIndex = 31
        Me.BtnExcel.Text = "&Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtNet
        '
        Me.TxtNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNet.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.ForeColor = System.Drawing.Color.Navy
        Me.TxtNet.Location = New System.Drawing.Point(866, 69)
        Me.TxtNet.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.ReadOnly = True
        Me.TxtNet.Size = New System.Drawing.Size(118, 22)
        Me.TxtNet.TabIndex = 316
        Me.TxtNet.TabStop = False
        Me.TxtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIVA
        '
        Me.TxtIVA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIVA.BackColor = System.Drawing.SystemColors.Control
        Me.TxtIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIVA.ForeColor = System.Drawing.Color.Navy
        Me.TxtIVA.Location = New System.Drawing.Point(768, 69)
        Me.TxtIVA.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtIVA.Name = "TxtIVA"
        Me.TxtIVA.ReadOnly = True
        Me.TxtIVA.Size = New System.Drawing.Size(93, 22)
        Me.TxtIVA.TabIndex = 315
        Me.TxtIVA.TabStop = False
        Me.TxtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtBru
        '
        Me.TxtBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtBru.BackColor = System.Drawing.SystemColors.Control
        Me.TxtBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBru.ForeColor = System.Drawing.Color.Navy
        Me.TxtBru.Location = New System.Drawing.Point(648, 69)
        Me.TxtBru.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtBru.Name = "TxtBru"
        Me.TxtBru.ReadOnly = True
        Me.TxtBru.Size = New System.Drawing.Size(116, 22)
        Me.TxtBru.TabIndex = 314
        Me.TxtBru.TabStop = False
        Me.TxtBru.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCan
        '
        Me.TxtCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCan.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCan.ForeColor = System.Drawing.Color.Navy
        Me.TxtCan.Location = New System.Drawing.Point(579, 69)
        Me.TxtCan.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCan.Name = "TxtCan"
        Me.TxtCan.ReadOnly = True
        Me.TxtCan.Size = New System.Drawing.Size(61, 22)
        Me.TxtCan.TabIndex = 313
        Me.TxtCan.TabStop = False
        Me.TxtCan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(1104, 70)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(58, 20)
        Me.TxtCanReg.TabIndex = 312
        Me.TxtCanReg.TabStop = False
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(984, 17)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 34
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1076, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtNetD
        '
        Me.TxtNetD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNetD.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNetD.ForeColor = System.Drawing.Color.Navy
        Me.TxtNetD.Location = New System.Drawing.Point(989, 69)
        Me.TxtNetD.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtNetD.Name = "TxtNetD"
        Me.TxtNetD.ReadOnly = True
        Me.TxtNetD.Size = New System.Drawing.Size(112, 22)
        Me.TxtNetD.TabIndex = 317
        Me.TxtNetD.TabStop = False
        Me.TxtNetD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I34Clt
        '
        Me.I34Clt.DataPropertyName = "I34Clt"
        DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle83.Format = "N0"
        DataGridViewCellStyle83.NullValue = Nothing
        Me.I34Clt.DefaultCellStyle = DataGridViewCellStyle83
        Me.I34Clt.HeaderText = "Cliente"
        Me.I34Clt.Name = "I34Clt"
        Me.I34Clt.Width = 70
        '
        'C01NamL
        '
        Me.C01NamL.DataPropertyName = "C01NamL"
        DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01NamL.DefaultCellStyle = DataGridViewCellStyle84
        Me.C01NamL.HeaderText = "Nombre del Cliente"
        Me.C01NamL.Name = "C01NamL"
        Me.C01NamL.Width = 330
        '
        'I34Age
        '
        Me.I34Age.DataPropertyName = "I34Age"
        DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle85.Format = "N0"
        DataGridViewCellStyle85.NullValue = Nothing
        Me.I34Age.DefaultCellStyle = DataGridViewCellStyle85
        Me.I34Age.HeaderText = "Age."
        Me.I34Age.Name = "I34Age"
        Me.I34Age.Width = 40
        '
        'I34Div
        '
        Me.I34Div.DataPropertyName = "I34Div"
        DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle86.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle86.NullValue = Nothing
        Me.I34Div.DefaultCellStyle = DataGridViewCellStyle86
        Me.I34Div.HeaderText = "Div."
        Me.I34Div.Name = "I34Div"
        Me.I34Div.Width = 40
        '
        'I20Lin
        '
        Me.I20Lin.DataPropertyName = "I20Lin"
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.NullValue = Nothing
        Me.I20Lin.DefaultCellStyle = DataGridViewCellStyle87
        Me.I20Lin.HeaderText = "Linea"
        Me.I20Lin.Name = "I20Lin"
        Me.I20Lin.Width = 50
        '
        'I34Can
        '
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle89.Format = "N0"
        DataGridViewCellStyle89.NullValue = Nothing
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle89
        Me.I34Can.HeaderText = "Cantidad"
        Me.I34Can.Name = "I34Can"
        Me.I34Can.Width = 70
        '
        'I34BSub
        '
        Me.I34BSub.DataPropertyName = "I34Sub"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle91.Format = "N2"
        DataGridViewCellStyle91.NullValue = Nothing
        Me.I34BSub.DefaultCellStyle = DataGridViewCellStyle91
        Me.I34BSub.HeaderText = "Monto Bruto Bs"
        Me.I34BSub.Name = "I34BSub"
        Me.I34BSub.Width = 120
        '
        'I34Imv
        '
        Me.I34Imv.DataPropertyName = "I34Imv"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle92.Format = "N2"
        DataGridViewCellStyle92.NullValue = Nothing
        Me.I34Imv.DefaultCellStyle = DataGridViewCellStyle92
        Me.I34Imv.HeaderText = "I.V.A. Bs"
        Me.I34Imv.Name = "I34Imv"
        '
        'I34Net
        '
        Me.I34Net.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.I34Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle90.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle90.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle90.Format = "N2"
        DataGridViewCellStyle90.NullValue = Nothing
        Me.I34Net.DefaultCellStyle = DataGridViewCellStyle90
        Me.I34Net.HeaderText = "Monto Neto Bs"
        Me.I34Net.Name = "I34Net"
        Me.I34Net.Width = 120
        '
        'I34NetD
        '
        Me.I34NetD.DataPropertyName = "I34NetD"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle93.Format = "N2"
        Me.I34NetD.DefaultCellStyle = DataGridViewCellStyle93
        Me.I34NetD.HeaderText = "Monto Neto Usd"
        Me.I34NetD.Name = "I34NetD"
        Me.I34NetD.Width = 120
        '
        'BtnPrd
        '
        Me.BtnPrd.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnPrd.DataPropertyName = "BtnPrd"
        Me.BtnPrd.HeaderText = ""
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.Text = "Prod."
        Me.BtnPrd.UseColumnTextForButtonValue = True
        '
        'In3407b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.TxtNetD)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.TxtIVA)
        Me.Controls.Add(Me.TxtBru)
        Me.Controls.Add(Me.TxtCan)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.TxtCltNam)
        Me.Controls.Add(Me.TxtI34Clt)
        Me.Controls.Add(Me.TxtI34Lin)
        Me.Controls.Add(Me.TxtI34Div)
        Me.Controls.Add(Me.TxtI34Age)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DgInv34)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3407b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3407b"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtCltNam As TextBox
    Friend WithEvents TxtI34Clt As TextBox
    Friend WithEvents TxtI34Lin As TextBox
    Friend WithEvents TxtI34Div As TextBox
    Friend WithEvents TxtI34Age As TextBox
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label14 As Label
    Friend WithEvents LblTit As Label
    Friend WithEvents DgInv34 As DataGridView
    Friend WithEvents BtnExcel As Button
    Friend WithEvents TxtNet As TextBox
    Friend WithEvents TxtIVA As TextBox
    Friend WithEvents TxtBru As TextBox
    Friend WithEvents TxtCan As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents TxtNetD As TextBox
    Friend WithEvents I34Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01NamL As DataGridViewTextBoxColumn
    Friend WithEvents I34Age As DataGridViewTextBoxColumn
    Friend WithEvents I34Div As DataGridViewTextBoxColumn
    Friend WithEvents I20Lin As DataGridViewTextBoxColumn
    Friend WithEvents I34Can As DataGridViewTextBoxColumn
    Friend WithEvents I34BSub As DataGridViewTextBoxColumn
    Friend WithEvents I34Imv As DataGridViewTextBoxColumn
    Friend WithEvents I34Net As DataGridViewTextBoxColumn
    Friend WithEvents I34NetD As DataGridViewTextBoxColumn
    Friend WithEvents BtnPrd As DataGridViewButtonColumn
End Class
