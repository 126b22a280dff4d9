<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge2201a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge2201a))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.BtnInvoApp = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ChkBoxInvoice = New System.Windows.Forms.CheckBox()
        Me.BoxNamCus = New System.Windows.Forms.ComboBox()
        Me.LblInvoiced = New System.Windows.Forms.Label()
        Me.LblValued = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnCusAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TxtG21Mon = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G21Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Ide11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPvp = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtMsg)
        Me.Panel1.Controls.Add(Me.BtnInvoApp)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.BoxNamCus)
        Me.Panel1.Controls.Add(Me.LblInvoiced)
        Me.Panel1.Controls.Add(Me.LblValued)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnExcel)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.BtnCusAtt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtCodCus)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.DgG19)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1118, 650)
        Me.Panel1.TabIndex = 0
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Location = New System.Drawing.Point(13, 616)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(704, 22)
        Me.TxtMsg.TabIndex = 683
        Me.TxtMsg.Text = "Selected: "
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnInvoApp.Location = New System.Drawing.Point(473, 8)
        Me.BtnInvoApp.Name = "BtnInvoApp"
        Me.BtnInvoApp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInvoApp.Size = New System.Drawing.Size(150, 30)
        Me.BtnInvoApp.TabIndex = 682
        Me.BtnInvoApp.Text = "Create Invoices"
        Me.BtnInvoApp.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.ChkBoxInvoice)
        Me.Panel2.Location = New System.Drawing.Point(706, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 78)
        Me.Panel2.TabIndex = 681
        '
        'ChkBoxInvoice
        '
        Me.ChkBoxInvoice.AutoSize = True
        Me.ChkBoxInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoxInvoice.Location = New System.Drawing.Point(5, 5)
        Me.ChkBoxInvoice.Name = "ChkBoxInvoice"
        Me.ChkBoxInvoice.Size = New System.Drawing.Size(128, 19)
        Me.ChkBoxInvoice.TabIndex = 665
        Me.ChkBoxInvoice.Text = "View NOT Invoiced"
        Me.ChkBoxInvoice.UseVisualStyleBackColor = True
        '
        'BoxNamCus
        '
        Me.BoxNamCus.AllowDrop = True
        Me.BoxNamCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamCus.FormattingEnabled = True
        Me.BoxNamCus.Location = New System.Drawing.Point(150, 99)
        Me.BoxNamCus.Name = "BoxNamCus"
        Me.BoxNamCus.Size = New System.Drawing.Size(353, 24)
        Me.BoxNamCus.TabIndex = 667
        '
        'LblInvoiced
        '
        Me.LblInvoiced.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInvoiced.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblInvoiced.Location = New System.Drawing.Point(980, 616)
        Me.LblInvoiced.Name = "LblInvoiced"
        Me.LblInvoiced.Size = New System.Drawing.Size(121, 22)
        Me.LblInvoiced.TabIndex = 679
        Me.LblInvoiced.Text = "Invoiced: "
        Me.LblInvoiced.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblValued
        '
        Me.LblValued.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblValued.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblValued.Location = New System.Drawing.Point(850, 616)
        Me.LblValued.Name = "LblValued"
        Me.LblValued.Size = New System.Drawing.Size(121, 22)
        Me.LblValued.TabIndex = 678
        Me.LblValued.Text = "Valued: "
        Me.LblValued.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnRefresh.Location = New System.Drawing.Point(701, 8)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(150, 30)
        Me.BtnRefresh.TabIndex = 672
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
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
        Me.BtnExcel.Location = New System.Drawing.Point(35, 8)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(150, 30)
        Me.BtnExcel.TabIndex = 671
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(722, 616)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(121, 22)
        Me.LblCanReg.TabIndex = 677
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnCusAtt.Location = New System.Drawing.Point(604, 96)
        Me.BtnCusAtt.Name = "BtnCusAtt"
        Me.BtnCusAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCusAtt.Size = New System.Drawing.Size(89, 28)
        Me.BtnCusAtt.TabIndex = 674
        Me.BtnCusAtt.Text = "Directory"
        Me.BtnCusAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(35, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 21)
        Me.Label2.TabIndex = 676
        Me.Label2.Text = "1- Customer :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(507, 100)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(82, 22)
        Me.TxtCodCus.TabIndex = 668
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.TxtG21Mon)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.DTPHasta)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(853, 43)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(249, 78)
        Me.Panel3.TabIndex = 670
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G22Ide, Me.G19Date, Me.G22Cod, Me.G11NamCus, Me.G22Pag, Me.G11NamPag, Me.G21Mon, Me.G22Ide11, Me.G22Fac, Me.BtnPvp, Me.BtnMod, Me.BtnVer})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.Location = New System.Drawing.Point(13, 126)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 20
        Me.DgG19.Size = New System.Drawing.Size(1088, 488)
        Me.DgG19.TabIndex = 669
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
        Me.BtnSalir.Location = New System.Drawing.Point(949, 8)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 673
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(13, 43)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(680, 47)
        Me.LblTitulo.TabIndex = 675
        Me.LblTitulo.Text = "Place a Price on Services Rendered"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        Me.G19Ide.HeaderText = "I.D. App"
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.Visible = False
        '
        'G22Ide
        '
        Me.G22Ide.DataPropertyName = "G22Ide"
        Me.G22Ide.HeaderText = "App.ID."
        Me.G22Ide.Name = "G22Ide"
        Me.G22Ide.ReadOnly = True
        Me.G22Ide.ToolTipText = "Appointment I.D."
        Me.G22Ide.Width = 60
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle3
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.ToolTipText = "Appointment Date"
        Me.G19Date.Width = 80
        '
        'G22Cod
        '
        Me.G22Cod.DataPropertyName = "G22Cod"
        Me.G22Cod.HeaderText = "Cust."
        Me.G22Cod.Name = "G22Cod"
        Me.G22Cod.ReadOnly = True
        Me.G22Cod.ToolTipText = "Customer Code"
        Me.G22Cod.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle4
        Me.G11NamCus.HeaderText = "Customer (Service Receiver)"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Service Receptor"
        '
        'G22Pag
        '
        Me.G22Pag.DataPropertyName = "G22Pag"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G22Pag.DefaultCellStyle = DataGridViewCellStyle5
        Me.G22Pag.HeaderText = "Payer"
        Me.G22Pag.Name = "G22Pag"
        Me.G22Pag.ReadOnly = True
        Me.G22Pag.ToolTipText = "Service Payer"
        Me.G22Pag.Width = 50
        '
        'G11NamPag
        '
        Me.G11NamPag.DataPropertyName = "G11NamPag"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamPag.DefaultCellStyle = DataGridViewCellStyle6
        Me.G11NamPag.HeaderText = "Payer Name"
        Me.G11NamPag.Name = "G11NamPag"
        Me.G11NamPag.ReadOnly = True
        Me.G11NamPag.ToolTipText = "Kind or Service Class "
        Me.G11NamPag.Width = 200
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
        'G22Ide11
        '
        Me.G22Ide11.DataPropertyName = "G22Ide11"
        Me.G22Ide11.HeaderText = "Inv.ID."
        Me.G22Ide11.Name = "G22Ide11"
        Me.G22Ide11.ReadOnly = True
        Me.G22Ide11.ToolTipText = "Invoice ID."
        Me.G22Ide11.Width = 60
        '
        'G22Fac
        '
        Me.G22Fac.DataPropertyName = "G22Fac"
        Me.G22Fac.HeaderText = "Invoice"
        Me.G22Fac.Name = "G22Fac"
        Me.G22Fac.ReadOnly = True
        Me.G22Fac.Width = 60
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
        'Ge2201a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1143, 671)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Ge2201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge2201a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtMsg As System.Windows.Forms.Label
    Public WithEvents BtnInvoApp As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ChkBoxInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents BoxNamCus As System.Windows.Forms.ComboBox
    Friend WithEvents LblInvoiced As System.Windows.Forms.Label
    Friend WithEvents LblValued As System.Windows.Forms.Label
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Public WithEvents BtnCusAtt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TxtG21Mon As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DgG19 As System.Windows.Forms.DataGridView
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents G19Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Pag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamPag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G21Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Ide11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnPvp As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
