<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1261a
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1261a))
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro = New System.Windows.Forms.TextBox()
        Me.TxtAgeNro = New System.Windows.Forms.TextBox()
        Me.DgClt12 = New System.Windows.Forms.DataGridView()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.LblTxt = New System.Windows.Forms.Label()
        Me.TxtDivNro = New System.Windows.Forms.TextBox()
        Me.LblTit1 = New System.Windows.Forms.Label()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.LblMonOt = New System.Windows.Forms.Label()
        Me.TxtVenNro = New System.Windows.Forms.TextBox()
        Me.C12Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Factura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonOt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34MonA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34MonB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01VenDe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateHasta
        '
        Me.DateHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateHasta.Location = New System.Drawing.Point(698, 53)
        Me.DateHasta.MaxDate = New Date(2091, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1901, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(122, 22)
        Me.DateHasta.TabIndex = 6
        Me.DateHasta.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(637, 52)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 23)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "Hasta: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDesde.Location = New System.Drawing.Point(699, 30)
        Me.DateDesde.MaxDate = New Date(2091, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(122, 22)
        Me.DateDesde.TabIndex = 5
        Me.DateDesde.Value = New Date(2020, 12, 31, 0, 0, 0, 0)
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(637, 29)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 23)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "Desde: "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtCltNro.Location = New System.Drawing.Point(83, 108)
        Me.TxtCltNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(66, 21)
        Me.TxtCltNro.TabIndex = 1
        Me.TxtCltNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrnNro
        '
        Me.TxtTrnNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtTrnNro.Location = New System.Drawing.Point(372, 108)
        Me.TxtTrnNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTrnNro.MaxLength = 3
        Me.TxtTrnNro.Name = "TxtTrnNro"
        Me.TxtTrnNro.Size = New System.Drawing.Size(32, 21)
        Me.TxtTrnNro.TabIndex = 3
        Me.TxtTrnNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAgeNro
        '
        Me.TxtAgeNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtAgeNro.Location = New System.Drawing.Point(52, 108)
        Me.TxtAgeNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAgeNro.MaxLength = 2
        Me.TxtAgeNro.Name = "TxtAgeNro"
        Me.TxtAgeNro.Size = New System.Drawing.Size(26, 21)
        Me.TxtAgeNro.TabIndex = 1
        Me.TxtAgeNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgClt12
        '
        Me.DgClt12.AllowUserToAddRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DgClt12.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Cia, Me.C12Age, Me.C12Cod, Me.C12Femi, Me.C12Div, Me.C12Factura, Me.C12Trn, Me.C12MonBs, Me.C12MonOt, Me.C11Net, Me.I34MonA, Me.I34MonB, Me.V01VenDe})
        Me.DgClt12.Location = New System.Drawing.Point(26, 132)
        Me.DgClt12.Name = "DgClt12"
        Me.DgClt12.RowHeadersWidth = 21
        Me.DgClt12.RowTemplate.Height = 24
        Me.DgClt12.Size = New System.Drawing.Size(1228, 617)
        Me.DgClt12.TabIndex = 11
        '
        'LblCiaNam
        '
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.Location = New System.Drawing.Point(26, 70)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(597, 22)
        Me.LblCiaNam.TabIndex = 159
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1095, 24)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 40)
        Me.BtnEnter.TabIndex = 157
        Me.BtnEnter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1182, 24)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 156
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCanReg
        '
        Me.TxtCanReg.BackColor = System.Drawing.Color.Silver
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(1177, 105)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(77, 22)
        Me.TxtCanReg.TabIndex = 155
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTxt
        '
        Me.LblTxt.AutoSize = True
        Me.LblTxt.Location = New System.Drawing.Point(27, 7)
        Me.LblTxt.Name = "LblTxt"
        Me.LblTxt.Size = New System.Drawing.Size(744, 13)
        Me.LblTxt.TabIndex = 154
        Me.LblTxt.Text = "Contiene La COBRANZA de FACTURAS y Otros Documentos del Periodo seleccionado. NO " &
    "CONTIENE la COBRANZA de ANTICIPOS o Notas de Credito."
        '
        'TxtDivNro
        '
        Me.TxtDivNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDivNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtDivNro.Location = New System.Drawing.Point(263, 108)
        Me.TxtDivNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtDivNro.MaxLength = 2
        Me.TxtDivNro.Name = "TxtDivNro"
        Me.TxtDivNro.Size = New System.Drawing.Size(26, 21)
        Me.TxtDivNro.TabIndex = 147
        Me.TxtDivNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit1
        '
        Me.LblTit1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit1.Location = New System.Drawing.Point(26, 28)
        Me.LblTit1.Name = "LblTit1"
        Me.LblTit1.Size = New System.Drawing.Size(597, 42)
        Me.LblTit1.TabIndex = 142
        Me.LblTit1.Text = "Cobranza del Periodo. (Por Transaccion) (Comisiones)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cable = Lineas: 518, 588"
        Me.LblTit1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExcel
        '
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1005, 26)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 170
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'LblMonBs
        '
        Me.LblMonBs.BackColor = System.Drawing.Color.Silver
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblMonBs.Location = New System.Drawing.Point(410, 108)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(119, 22)
        Me.LblMonBs.TabIndex = 171
        Me.LblMonBs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMonOt
        '
        Me.LblMonOt.BackColor = System.Drawing.Color.Silver
        Me.LblMonOt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonOt.Location = New System.Drawing.Point(535, 108)
        Me.LblMonOt.Name = "LblMonOt"
        Me.LblMonOt.Size = New System.Drawing.Size(110, 22)
        Me.LblMonOt.TabIndex = 172
        Me.LblMonOt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtVenNro
        '
        Me.TxtVenNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVenNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtVenNro.Location = New System.Drawing.Point(953, 106)
        Me.TxtVenNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtVenNro.MaxLength = 5
        Me.TxtVenNro.Name = "TxtVenNro"
        Me.TxtVenNro.Size = New System.Drawing.Size(52, 21)
        Me.TxtVenNro.TabIndex = 173
        Me.TxtVenNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C12Cia
        '
        Me.C12Cia.DataPropertyName = "C12Cia"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle30.NullValue = Nothing
        Me.C12Cia.DefaultCellStyle = DataGridViewCellStyle30
        Me.C12Cia.HeaderText = "Cia."
        Me.C12Cia.Name = "C12Cia"
        Me.C12Cia.Visible = False
        Me.C12Cia.Width = 30
        '
        'C12Age
        '
        Me.C12Age.DataPropertyName = "C12Age"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.Format = "N0"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.C12Age.DefaultCellStyle = DataGridViewCellStyle31
        Me.C12Age.HeaderText = "Age."
        Me.C12Age.Name = "C12Age"
        Me.C12Age.Width = 40
        '
        'C12Cod
        '
        Me.C12Cod.DataPropertyName = "C12Cod"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.Format = "N0"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.C12Cod.DefaultCellStyle = DataGridViewCellStyle32
        Me.C12Cod.HeaderText = "Cliente"
        Me.C12Cod.Name = "C12Cod"
        Me.C12Cod.Width = 70
        '
        'C12Femi
        '
        Me.C12Femi.DataPropertyName = "C12Femi"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Femi.DefaultCellStyle = DataGridViewCellStyle33
        Me.C12Femi.HeaderText = "Fecha"
        Me.C12Femi.Name = "C12Femi"
        '
        'C12Div
        '
        Me.C12Div.DataPropertyName = "C12Div"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.Format = "N0"
        DataGridViewCellStyle34.NullValue = Nothing
        Me.C12Div.DefaultCellStyle = DataGridViewCellStyle34
        Me.C12Div.HeaderText = "Div."
        Me.C12Div.Name = "C12Div"
        Me.C12Div.Width = 30
        '
        'C12Factura
        '
        Me.C12Factura.DataPropertyName = "C12Factura"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle35.Format = "#-#######"
        DataGridViewCellStyle35.NullValue = Nothing
        Me.C12Factura.DefaultCellStyle = DataGridViewCellStyle35
        Me.C12Factura.HeaderText = "Factura"
        Me.C12Factura.Name = "C12Factura"
        Me.C12Factura.Width = 80
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.NullValue = Nothing
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle1
        Me.C12Trn.HeaderText = "Trn."
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.Width = 40
        '
        'C12MonBs
        '
        Me.C12MonBs.DataPropertyName = "C12MonBs"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.C12MonBs.DefaultCellStyle = DataGridViewCellStyle2
        Me.C12MonBs.HeaderText = "Cobro en Bs."
        Me.C12MonBs.Name = "C12MonBs"
        Me.C12MonBs.Width = 120
        '
        'C12MonOt
        '
        Me.C12MonOt.DataPropertyName = "C12MonOt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.C12MonOt.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12MonOt.HeaderText = "Cobro NO Bs."
        Me.C12MonOt.Name = "C12MonOt"
        Me.C12MonOt.Width = 120
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C11Net.DefaultCellStyle = DataGridViewCellStyle6
        Me.C11Net.HeaderText = "Neto Facturado"
        Me.C11Net.Name = "C11Net"
        Me.C11Net.ToolTipText = "Bs. Monto Neto"
        Me.C11Net.Width = 120
        '
        'I34MonA
        '
        Me.I34MonA.DataPropertyName = "I34MonA"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I34MonA.DefaultCellStyle = DataGridViewCellStyle7
        Me.I34MonA.HeaderText = "SI Cable"
        Me.I34MonA.Name = "I34MonA"
        Me.I34MonA.Width = 90
        '
        'I34MonB
        '
        Me.I34MonB.DataPropertyName = "I34MonB"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I34MonB.DefaultCellStyle = DataGridViewCellStyle8
        Me.I34MonB.HeaderText = "NO Cable"
        Me.I34MonB.Name = "I34MonB"
        Me.I34MonB.Width = 90
        '
        'V01VenDe
        '
        Me.V01VenDe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.V01VenDe.DataPropertyName = "V01VenDe"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.NullValue = Nothing
        Me.V01VenDe.DefaultCellStyle = DataGridViewCellStyle9
        Me.V01VenDe.HeaderText = "Vendedor"
        Me.V01VenDe.Name = "V01VenDe"
        Me.V01VenDe.ToolTipText = "Codigo y Nombre del Vendedor"
        '
        'CC1261a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 761)
        Me.Controls.Add(Me.TxtVenNro)
        Me.Controls.Add(Me.LblMonOt)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.TxtTrnNro)
        Me.Controls.Add(Me.TxtAgeNro)
        Me.Controls.Add(Me.DgClt12)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.LblTxt)
        Me.Controls.Add(Me.TxtDivNro)
        Me.Controls.Add(Me.LblTit1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1261a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1261a (Sagu) Cobranza del Periodo"
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtCltNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtTrnNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtAgeNro As System.Windows.Forms.TextBox
    Friend WithEvents DgClt12 As System.Windows.Forms.DataGridView
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCanReg As System.Windows.Forms.TextBox
    Friend WithEvents LblTxt As System.Windows.Forms.Label
    Friend WithEvents TxtDivNro As System.Windows.Forms.TextBox
    Friend WithEvents LblTit1 As System.Windows.Forms.Label
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents LblMonOt As System.Windows.Forms.Label
    Friend WithEvents TxtVenNro As System.Windows.Forms.TextBox
    Friend WithEvents C12Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Femi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Div As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Factura As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonOt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34MonA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34MonB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01VenDe As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
