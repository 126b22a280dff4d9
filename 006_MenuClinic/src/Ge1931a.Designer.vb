<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1931a
    Inherits System.Windows.Forms.Form

    'Form invalida a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1931a))
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtG21Mon = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G21Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPvp = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnCusAtt = New System.Windows.Forms.Button()
        Me.LblValued = New System.Windows.Forms.Label()
        Me.LblInvoiced = New System.Windows.Forms.Label()
        Me.BoxNamApeCus = New System.Windows.Forms.ComboBox()
        Me.ChkBoxAll = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ChkBoxInvoice = New System.Windows.Forms.CheckBox()
        Me.ChkBoxRated = New System.Windows.Forms.CheckBox()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnInvoApp = New System.Windows.Forms.Button()
        Me.BtnRateApp = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(721, 623)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(121, 22)
        Me.LblCanReg.TabIndex = 657
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(34, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 21)
        Me.Label2.TabIndex = 656
        Me.Label2.Text = "1- Customer :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(506, 107)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(82, 22)
        Me.TxtCodCus.TabIndex = 2
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtG21Mon)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(852, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(249, 78)
        Me.Panel1.TabIndex = 646
        '
        'TxtG21Mon
        '
        Me.TxtG21Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG21Mon.Location = New System.Drawing.Point(104, 51)
        Me.TxtG21Mon.MaxLength = 7
        Me.TxtG21Mon.Name = "TxtG21Mon"
        Me.TxtG21Mon.ReadOnly = True
        Me.TxtG21Mon.Size = New System.Drawing.Size(126, 20)
        Me.TxtG21Mon.TabIndex = 654
        Me.TxtG21Mon.TabStop = False
        Me.TxtG21Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 568
        Me.Label1.Text = "Rate :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(104, 3)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(126, 22)
        Me.DTPHasta.TabIndex = 2
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 21)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "Date To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Min3, Me.G19Cus, Me.G11NamCus, Me.G19Tipo, Me.G21Mon, Me.G19Fact, Me.BtnPvp, Me.BtnMod, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Location = New System.Drawing.Point(12, 133)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 20
        Me.DgG19.Size = New System.Drawing.Size(1088, 488)
        Me.DgG19.TabIndex = 645
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        Me.G19Ide.HeaderText = "I.D."
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.ToolTipText = "Unique I.D."
        Me.G19Ide.Width = 60
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.ToolTipText = "Appointment Date"
        Me.G19Date.Width = 80
        '
        'G19Min3
        '
        Me.G19Min3.DataPropertyName = "G19Min3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min3.DefaultCellStyle = DataGridViewCellStyle5
        Me.G19Min3.HeaderText = "Minutes"
        Me.G19Min3.Name = "G19Min3"
        Me.G19Min3.ReadOnly = True
        Me.G19Min3.ToolTipText = "Minutes for Invoice"
        Me.G19Min3.Width = 50
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Cust."
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Code"
        Me.G19Cus.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle6
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Service Receptor"
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        Me.G19Tipo.HeaderText = "Service"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        Me.G19Tipo.ToolTipText = "Kind or Service Class "
        '
        'G21Mon
        '
        Me.G21Mon.DataPropertyName = "G21Mon"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.G21Mon.DefaultCellStyle = DataGridViewCellStyle7
        Me.G21Mon.HeaderText = "Rate"
        Me.G21Mon.Name = "G21Mon"
        Me.G21Mon.ReadOnly = True
        Me.G21Mon.ToolTipText = "Total Rate for the Service"
        '
        'G19Fact
        '
        Me.G19Fact.DataPropertyName = "G19Fact"
        Me.G19Fact.HeaderText = "Invoice"
        Me.G19Fact.Name = "G19Fact"
        Me.G19Fact.ReadOnly = True
        Me.G19Fact.ToolTipText = "Invoice Number"
        Me.G19Fact.Width = 60
        '
        'BtnPvp
        '
        Me.BtnPvp.DataPropertyName = "BtnPvp"
        Me.BtnPvp.HeaderText = ""
        Me.BtnPvp.Name = "BtnPvp"
        Me.BtnPvp.ReadOnly = True
        Me.BtnPvp.Text = "Rate"
        Me.BtnPvp.UseColumnTextForButtonValue = True
        Me.BtnPvp.Width = 60
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 60
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(12, 50)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(680, 47)
        Me.LblTitulo.TabIndex = 654
        Me.LblTitulo.Text = "Place a Price on Services Rendered"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCusAtt
        '
        Me.BtnCusAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCusAtt.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnCusAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCusAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCusAtt.FlatAppearance.BorderSize = 0
        Me.BtnCusAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCusAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnCusAtt.Location = New System.Drawing.Point(603, 103)
        Me.BtnCusAtt.Name = "BtnCusAtt"
        Me.BtnCusAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCusAtt.Size = New System.Drawing.Size(89, 28)
        Me.BtnCusAtt.TabIndex = 652
        Me.BtnCusAtt.Text = "Directory"
        Me.BtnCusAtt.UseVisualStyleBackColor = False
        '
        'LblValued
        '
        Me.LblValued.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblValued.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblValued.Location = New System.Drawing.Point(849, 623)
        Me.LblValued.Name = "LblValued"
        Me.LblValued.Size = New System.Drawing.Size(121, 22)
        Me.LblValued.TabIndex = 659
        Me.LblValued.Text = "Valued: "
        Me.LblValued.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblInvoiced
        '
        Me.LblInvoiced.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInvoiced.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblInvoiced.Location = New System.Drawing.Point(979, 623)
        Me.LblInvoiced.Name = "LblInvoiced"
        Me.LblInvoiced.Size = New System.Drawing.Size(121, 22)
        Me.LblInvoiced.TabIndex = 660
        Me.LblInvoiced.Text = "Invoiced: "
        Me.LblInvoiced.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamApeCus
        '
        Me.BoxNamApeCus.AllowDrop = True
        Me.BoxNamApeCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamApeCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeCus.FormattingEnabled = True
        Me.BoxNamApeCus.Location = New System.Drawing.Point(149, 106)
        Me.BoxNamApeCus.Name = "BoxNamApeCus"
        Me.BoxNamApeCus.Size = New System.Drawing.Size(353, 24)
        Me.BoxNamApeCus.TabIndex = 1
        '
        'ChkBoxAll
        '
        Me.ChkBoxAll.AutoSize = True
        Me.ChkBoxAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoxAll.Location = New System.Drawing.Point(5, 6)
        Me.ChkBoxAll.Name = "ChkBoxAll"
        Me.ChkBoxAll.Size = New System.Drawing.Size(101, 19)
        Me.ChkBoxAll.TabIndex = 663
        Me.ChkBoxAll.Text = "View All Apps."
        Me.ChkBoxAll.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.ChkBoxInvoice)
        Me.Panel2.Controls.Add(Me.ChkBoxRated)
        Me.Panel2.Controls.Add(Me.ChkBoxAll)
        Me.Panel2.Location = New System.Drawing.Point(705, 50)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 78)
        Me.Panel2.TabIndex = 664
        '
        'ChkBoxInvoice
        '
        Me.ChkBoxInvoice.AutoSize = True
        Me.ChkBoxInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoxInvoice.Location = New System.Drawing.Point(5, 50)
        Me.ChkBoxInvoice.Name = "ChkBoxInvoice"
        Me.ChkBoxInvoice.Size = New System.Drawing.Size(128, 19)
        Me.ChkBoxInvoice.TabIndex = 665
        Me.ChkBoxInvoice.Text = "View NOT Invoiced"
        Me.ChkBoxInvoice.UseVisualStyleBackColor = True
        '
        'ChkBoxRated
        '
        Me.ChkBoxRated.AutoSize = True
        Me.ChkBoxRated.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoxRated.Location = New System.Drawing.Point(5, 27)
        Me.ChkBoxRated.Name = "ChkBoxRated"
        Me.ChkBoxRated.Size = New System.Drawing.Size(116, 19)
        Me.ChkBoxRated.TabIndex = 664
        Me.ChkBoxRated.Text = "View NOT Rated"
        Me.ChkBoxRated.UseVisualStyleBackColor = True
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(12, 623)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(704, 22)
        Me.TxtMsg.TabIndex = 666
        Me.TxtMsg.Text = "Selected: "
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRefresh.BackgroundImage = CType(resources.GetObject("BtnRefresh.BackgroundImage"), System.Drawing.Image)
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(700, 15)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(150, 30)
        Me.BtnRefresh.TabIndex = 650
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(948, 15)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 651
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnInvoApp
        '
        Me.BtnInvoApp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnInvoApp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnInvoApp.BackgroundImage = CType(resources.GetObject("BtnInvoApp.BackgroundImage"), System.Drawing.Image)
        Me.BtnInvoApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnInvoApp.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInvoApp.FlatAppearance.BorderSize = 0
        Me.BtnInvoApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnInvoApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInvoApp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInvoApp.Location = New System.Drawing.Point(472, 15)
        Me.BtnInvoApp.Name = "BtnInvoApp"
        Me.BtnInvoApp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInvoApp.Size = New System.Drawing.Size(150, 30)
        Me.BtnInvoApp.TabIndex = 665
        Me.BtnInvoApp.Text = "Create Invoices"
        Me.BtnInvoApp.UseVisualStyleBackColor = False
        '
        'BtnRateApp
        '
        Me.BtnRateApp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRateApp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRateApp.BackgroundImage = CType(resources.GetObject("BtnRateApp.BackgroundImage"), System.Drawing.Image)
        Me.BtnRateApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRateApp.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRateApp.FlatAppearance.BorderSize = 0
        Me.BtnRateApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRateApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRateApp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRateApp.Location = New System.Drawing.Point(272, 15)
        Me.BtnRateApp.Name = "BtnRateApp"
        Me.BtnRateApp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRateApp.Size = New System.Drawing.Size(150, 30)
        Me.BtnRateApp.TabIndex = 662
        Me.BtnRateApp.Text = "Rate Pending App."
        Me.BtnRateApp.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExcel.BackgroundImage = CType(resources.GetObject("BtnExcel.BackgroundImage"), System.Drawing.Image)
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExcel.FlatAppearance.BorderSize = 0
        Me.BtnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(34, 15)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(150, 30)
        Me.BtnExcel.TabIndex = 647
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'Ge1931a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1114, 661)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnInvoApp)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BtnRateApp)
        Me.Controls.Add(Me.BoxNamApeCus)
        Me.Controls.Add(Me.LblInvoiced)
        Me.Controls.Add(Me.LblValued)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnCusAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1931a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1931a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Public WithEvents BtnCusAtt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DgG19 As System.Windows.Forms.DataGridView
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents TxtG21Mon As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblValued As System.Windows.Forms.Label
    Friend WithEvents LblInvoiced As System.Windows.Forms.Label
    Friend WithEvents G19Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G21Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Fact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnPvp As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BoxNamApeCus As System.Windows.Forms.ComboBox
    Public WithEvents BtnRateApp As System.Windows.Forms.Button
    Friend WithEvents ChkBoxAll As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ChkBoxInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents ChkBoxRated As System.Windows.Forms.CheckBox
    Public WithEvents BtnInvoApp As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.Label
End Class
