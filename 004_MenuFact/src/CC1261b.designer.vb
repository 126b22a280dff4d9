<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1261b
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtVenNro = New System.Windows.Forms.TextBox()
        Me.LblMonOt = New System.Windows.Forms.Label()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtAgeNro = New System.Windows.Forms.TextBox()
        Me.DgClt12 = New System.Windows.Forms.DataGridView()
        Me.C12Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonOt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Factura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Vende = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34MonA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34MonB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Iva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Neto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.LblDivNam = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtDivNro = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCiaNro = New System.Windows.Forms.TextBox()
        Me.LblTit1 = New System.Windows.Forms.Label()
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblVenNam
        '
        Me.LblVenNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVenNam.Location = New System.Drawing.Point(845, 83)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(315, 22)
        Me.LblVenNam.TabIndex = 206
        Me.LblVenNam.Text = "Ven."
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(663, 83)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 205
        Me.Label6.Text = "5.Vendedor:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtVenNro
        '
        Me.TxtVenNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtVenNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVenNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtVenNro.Location = New System.Drawing.Point(769, 83)
        Me.TxtVenNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtVenNro.Name = "TxtVenNro"
        Me.TxtVenNro.Size = New System.Drawing.Size(72, 21)
        Me.TxtVenNro.TabIndex = 5
        Me.TxtVenNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMonOt
        '
        Me.LblMonOt.BackColor = System.Drawing.Color.Silver
        Me.LblMonOt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonOt.Location = New System.Drawing.Point(348, 668)
        Me.LblMonOt.Name = "LblMonOt"
        Me.LblMonOt.Size = New System.Drawing.Size(120, 22)
        Me.LblMonOt.TabIndex = 203
        Me.LblMonOt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMonBs
        '
        Me.LblMonBs.BackColor = System.Drawing.Color.Silver
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblMonBs.Location = New System.Drawing.Point(216, 668)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(120, 22)
        Me.LblMonBs.TabIndex = 202
        Me.LblMonBs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(848, 677)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(140, 51)
        Me.BtnExcel.TabIndex = 201
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(1022, 15)
        Me.DateHasta.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1901, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(138, 20)
        Me.DateHasta.TabIndex = 2
        Me.DateHasta.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(917, 15)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 200
        Me.Label2.Text = "2.Fecha Hasta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDesde.Location = New System.Drawing.Point(769, 15)
        Me.DateDesde.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1901, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(138, 20)
        Me.DateDesde.TabIndex = 1
        Me.DateDesde.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(663, 15)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 166
        Me.Label14.Text = "1.Fecha Desde:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.Location = New System.Drawing.Point(845, 58)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(315, 22)
        Me.LblCltNam.TabIndex = 198
        Me.LblCltNam.Text = "Clt."
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(663, 58)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 197
        Me.Label13.Text = "4.Cliente:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtCltNro.Location = New System.Drawing.Point(769, 58)
        Me.TxtCltNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(72, 21)
        Me.TxtCltNro.TabIndex = 4
        Me.TxtCltNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblAgeNam.Location = New System.Drawing.Point(215, 108)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(278, 22)
        Me.LblAgeNam.TabIndex = 194
        Me.LblAgeNam.Text = "Age"
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(58, 108)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 193
        Me.Label4.Text = "3.Agencia:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAgeNro
        '
        Me.TxtAgeNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtAgeNro.Location = New System.Drawing.Point(162, 108)
        Me.TxtAgeNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAgeNro.Name = "TxtAgeNro"
        Me.TxtAgeNro.Size = New System.Drawing.Size(47, 21)
        Me.TxtAgeNro.TabIndex = 3
        Me.TxtAgeNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DgClt12
        '
        Me.DgClt12.AllowUserToAddRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DgClt12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgClt12.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DgClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Cia, Me.C12Div, Me.C12Age, Me.C12MonBs, Me.C12MonOt, Me.C12Cod, Me.C12Factura, Me.C12Vende, Me.I34MonA, Me.I34MonB, Me.I34Iva, Me.I34Neto})
        Me.DgClt12.Location = New System.Drawing.Point(52, 137)
        Me.DgClt12.Name = "DgClt12"
        Me.DgClt12.RowTemplate.Height = 24
        Me.DgClt12.Size = New System.Drawing.Size(1140, 524)
        Me.DgClt12.TabIndex = 181
        '
        'C12Cia
        '
        Me.C12Cia.DataPropertyName = "C12Cia"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle19.NullValue = Nothing
        Me.C12Cia.DefaultCellStyle = DataGridViewCellStyle19
        Me.C12Cia.HeaderText = "Cia."
        Me.C12Cia.Name = "C12Cia"
        Me.C12Cia.Width = 40
        '
        'C12Div
        '
        Me.C12Div.DataPropertyName = "C12Div"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Format = "N0"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.C12Div.DefaultCellStyle = DataGridViewCellStyle20
        Me.C12Div.HeaderText = "Div."
        Me.C12Div.Name = "C12Div"
        Me.C12Div.Width = 40
        '
        'C12Age
        '
        Me.C12Age.DataPropertyName = "C12Age"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.C12Age.DefaultCellStyle = DataGridViewCellStyle21
        Me.C12Age.HeaderText = "Age."
        Me.C12Age.Name = "C12Age"
        Me.C12Age.Width = 40
        '
        'C12MonBs
        '
        Me.C12MonBs.DataPropertyName = "C12MonBs"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.C12MonBs.DefaultCellStyle = DataGridViewCellStyle22
        Me.C12MonBs.HeaderText = "Cobro en Bs."
        Me.C12MonBs.Name = "C12MonBs"
        Me.C12MonBs.Width = 130
        '
        'C12MonOt
        '
        Me.C12MonOt.DataPropertyName = "C12MonOt"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.C12MonOt.DefaultCellStyle = DataGridViewCellStyle23
        Me.C12MonOt.HeaderText = "Cobro NO Bs."
        Me.C12MonOt.Name = "C12MonOt"
        Me.C12MonOt.Width = 130
        '
        'C12Cod
        '
        Me.C12Cod.DataPropertyName = "C12Cod"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.C12Cod.DefaultCellStyle = DataGridViewCellStyle24
        Me.C12Cod.HeaderText = "Cliente"
        Me.C12Cod.Name = "C12Cod"
        Me.C12Cod.Width = 80
        '
        'C12Factura
        '
        Me.C12Factura.DataPropertyName = "C12Factura"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle25.Format = "#-#######"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.C12Factura.DefaultCellStyle = DataGridViewCellStyle25
        Me.C12Factura.HeaderText = "Factura"
        Me.C12Factura.Name = "C12Factura"
        Me.C12Factura.Width = 80
        '
        'C12Vende
        '
        Me.C12Vende.DataPropertyName = "C12Vende"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.C12Vende.DefaultCellStyle = DataGridViewCellStyle26
        Me.C12Vende.HeaderText = "Vend."
        Me.C12Vende.Name = "C12Vende"
        Me.C12Vende.Width = 70
        '
        'I34MonA
        '
        Me.I34MonA.DataPropertyName = "I34MonA"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.I34MonA.DefaultCellStyle = DataGridViewCellStyle27
        Me.I34MonA.HeaderText = "SI Cable"
        Me.I34MonA.Name = "I34MonA"
        '
        'I34MonB
        '
        Me.I34MonB.DataPropertyName = "I34MonB"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        Me.I34MonB.DefaultCellStyle = DataGridViewCellStyle28
        Me.I34MonB.HeaderText = "NO Cable"
        Me.I34MonB.Name = "I34MonB"
        '
        'I34Iva
        '
        Me.I34Iva.DataPropertyName = "I34Iva"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        Me.I34Iva.DefaultCellStyle = DataGridViewCellStyle29
        Me.I34Iva.HeaderText = "I.V.A."
        Me.I34Iva.Name = "I34Iva"
        Me.I34Iva.Width = 90
        '
        'I34Neto
        '
        Me.I34Neto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I34Neto.DataPropertyName = "I34Neto"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        Me.I34Neto.DefaultCellStyle = DataGridViewCellStyle30
        Me.I34Neto.HeaderText = "Facturado"
        Me.I34Neto.Name = "I34Neto"
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.Location = New System.Drawing.Point(215, 58)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(278, 22)
        Me.LblCiaNam.TabIndex = 192
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDivNam
        '
        Me.LblDivNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDivNam.Location = New System.Drawing.Point(215, 83)
        Me.LblDivNam.Name = "LblDivNam"
        Me.LblDivNam.Size = New System.Drawing.Size(278, 22)
        Me.LblDivNam.TabIndex = 191
        Me.LblDivNam.Text = "Div."
        Me.LblDivNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(998, 677)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(101, 51)
        Me.BtnBuscar.TabIndex = 190
        Me.BtnBuscar.Text = "&Buscar Datos"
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
        Me.BtnSalir.Location = New System.Drawing.Point(1117, 677)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 51)
        Me.BtnSalir.TabIndex = 189
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.Color.Silver
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(61, 668)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(77, 22)
        Me.TxtCanReg.TabIndex = 188
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(58, 711)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(744, 13)
        Me.Label3.TabIndex = 187
        Me.Label3.Text = "Contiene La COBRANZA de FACTURAS y Otros Documentos del Periodo seleccionado. NO C" &
        "ONTIENE la COBRANZA de ANTICIPOS o Notas de Credito."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(58, 83)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 186
        Me.Label5.Text = "  Division:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDivNro
        '
        Me.TxtDivNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDivNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDivNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtDivNro.Location = New System.Drawing.Point(162, 83)
        Me.TxtDivNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtDivNro.Name = "TxtDivNro"
        Me.TxtDivNro.ReadOnly = True
        Me.TxtDivNro.Size = New System.Drawing.Size(47, 21)
        Me.TxtDivNro.TabIndex = 185
        Me.TxtDivNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(58, 58)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.TabIndex = 184
        Me.Label8.Text = "  Compañía:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCiaNro
        '
        Me.TxtCiaNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCiaNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtCiaNro.Location = New System.Drawing.Point(162, 58)
        Me.TxtCiaNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCiaNro.Name = "TxtCiaNro"
        Me.TxtCiaNro.ReadOnly = True
        Me.TxtCiaNro.Size = New System.Drawing.Size(47, 21)
        Me.TxtCiaNro.TabIndex = 183
        Me.TxtCiaNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTit1
        '
        Me.LblTit1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit1.Location = New System.Drawing.Point(52, 14)
        Me.LblTit1.Name = "LblTit1"
        Me.LblTit1.Size = New System.Drawing.Size(597, 42)
        Me.LblTit1.TabIndex = 182
        Me.LblTit1.Text = "Cobranza del Periodo. (Por Factura Cobrada) (Comisiones)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cable = Lineas: 518, 588" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LblTit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CC1261b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1244, 742)
        Me.Controls.Add(Me.LblVenNam)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtVenNro)
        Me.Controls.Add(Me.LblMonOt)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtAgeNro)
        Me.Controls.Add(Me.DgClt12)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.LblDivNam)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtDivNro)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtCiaNro)
        Me.Controls.Add(Me.LblTit1)
        Me.Name = "CC1261b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1261b (Sagu) Cobranza del Periodo por Factura."
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblVenNam As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtVenNro As System.Windows.Forms.TextBox
    Friend WithEvents LblMonOt As System.Windows.Forms.Label
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtCltNro As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtAgeNro As System.Windows.Forms.TextBox
    Friend WithEvents DgClt12 As System.Windows.Forms.DataGridView
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents LblDivNam As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCanReg As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDivNro As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCiaNro As System.Windows.Forms.TextBox
    Friend WithEvents LblTit1 As System.Windows.Forms.Label
    Friend WithEvents C12Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Div As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonOt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Factura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Vende As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34MonA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34MonB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Iva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Neto As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
