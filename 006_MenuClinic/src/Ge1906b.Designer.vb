<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1906b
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboCualApp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnColor = New System.Windows.Forms.Button()
        Me.BoxNamApeAtt = New System.Windows.Forms.ComboBox()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.LblMinutes = New System.Windows.Forms.Label()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.BtnToday = New System.Windows.Forms.Button()
        Me.BtnOff = New System.Windows.Forms.Button()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1E = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Step = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min2a = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDone = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnModApp = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(874, 27)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(100, 30)
        Me.BtnRefresh.TabIndex = 619
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExcel.FlatAppearance.BorderSize = 0
        Me.BtnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(164, 27)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(98, 30)
        Me.BtnExcel.TabIndex = 103
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(284, 27)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(98, 30)
        Me.BtnPrint.TabIndex = 105
        Me.BtnPrint.Text = "PRINT"
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnMail
        '
        Me.BtnMail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMail.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMail.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMail.FlatAppearance.BorderSize = 0
        Me.BtnMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMail.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMail.Location = New System.Drawing.Point(404, 27)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMail.Size = New System.Drawing.Size(98, 30)
        Me.BtnMail.TabIndex = 107
        Me.BtnMail.Text = "E-Mail"
        Me.BtnMail.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(944, 686)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(162, 22)
        Me.LblCanReg.TabIndex = 629
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDirAtt.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDirAtt.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnDirAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirAtt.FlatAppearance.BorderSize = 0
        Me.BtnDirAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(583, 117)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(102, 24)
        Me.BtnDirAtt.TabIndex = 621
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(51, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 21)
        Me.Label2.TabIndex = 628
        Me.Label2.Text = " Attendant Name/Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(521, 120)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(61, 22)
        Me.TxtCodAtt.TabIndex = 623
        Me.TxtCodAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ComboCualApp)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(794, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(296, 78)
        Me.Panel1.TabIndex = 615
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"98:  View Only Pending Until Today ", "99:  View All App.  (From - To)"})
        Me.ComboCualApp.Location = New System.Drawing.Point(12, 48)
        Me.ComboCualApp.Name = "ComboCualApp"
        Me.ComboCualApp.Size = New System.Drawing.Size(269, 24)
        Me.ComboCualApp.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 21)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = " View From :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(117, 24)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(164, 21)
        Me.DTPHasta.TabIndex = 2
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 21)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = " View To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(117, 3)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(164, 21)
        Me.DTPDesde.TabIndex = 1
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim1E, Me.G19Step, Me.G19Tex0, Me.G19Cus, Me.G11NamCus, Me.G19Tipo, Me.G19Lugar, Me.G19Att, Me.G11NamAtt, Me.G19Tex1, Me.G19Min2a, Me.G19Min3, Me.BtnDone, Me.BtnMod, Me.BtnModApp, Me.BtnVer})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle10
        Me.DgG19.Location = New System.Drawing.Point(19, 149)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 21
        Me.DgG19.Size = New System.Drawing.Size(1087, 533)
        Me.DgG19.TabIndex = 614
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(987, 27)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 620
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo.Location = New System.Drawing.Point(36, 65)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(752, 47)
        Me.LblTitulo.TabIndex = 625
        Me.LblTitulo.Text = "Attendants Appointments"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnColor
        '
        Me.BtnColor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnColor.BackColor = System.Drawing.SystemColors.Control
        Me.BtnColor.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnColor.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnColor.FlatAppearance.BorderSize = 0
        Me.BtnColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnColor.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnColor.Location = New System.Drawing.Point(44, 27)
        Me.BtnColor.Name = "BtnColor"
        Me.BtnColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnColor.Size = New System.Drawing.Size(98, 30)
        Me.BtnColor.TabIndex = 101
        Me.BtnColor.Text = "Chg. Color"
        Me.BtnColor.UseVisualStyleBackColor = False
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.AllowDrop = True
        Me.BoxNamApeAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamApeAtt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeAtt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.FormattingEnabled = True
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(217, 119)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(301, 24)
        Me.BoxNamApeAtt.TabIndex = 631
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(19, 686)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(692, 22)
        Me.LblMsg.TabIndex = 632
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMinutes
        '
        Me.LblMinutes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMinutes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMinutes.Location = New System.Drawing.Point(714, 686)
        Me.LblMinutes.Name = "LblMinutes"
        Me.LblMinutes.Size = New System.Drawing.Size(225, 22)
        Me.LblMinutes.TabIndex = 633
        Me.LblMinutes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnWeek
        '
        Me.BtnWeek.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnWeek.BackColor = System.Drawing.SystemColors.Control
        Me.BtnWeek.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWeek.FlatAppearance.BorderSize = 0
        Me.BtnWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWeek.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnWeek.Location = New System.Drawing.Point(759, 26)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWeek.Size = New System.Drawing.Size(100, 30)
        Me.BtnWeek.TabIndex = 634
        Me.BtnWeek.Text = "View WEEKS"
        Me.BtnWeek.UseVisualStyleBackColor = False
        '
        'BtnToday
        '
        Me.BtnToday.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnToday.BackColor = System.Drawing.SystemColors.Control
        Me.BtnToday.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnToday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnToday.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnToday.FlatAppearance.BorderSize = 0
        Me.BtnToday.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnToday.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnToday.Location = New System.Drawing.Point(650, 27)
        Me.BtnToday.Name = "BtnToday"
        Me.BtnToday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnToday.Size = New System.Drawing.Size(100, 30)
        Me.BtnToday.TabIndex = 635
        Me.BtnToday.Text = "View TODAY"
        Me.BtnToday.UseVisualStyleBackColor = False
        '
        'BtnOff
        '
        Me.BtnOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnOff.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOff.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOff.FlatAppearance.BorderSize = 0
        Me.BtnOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOff.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnOff.Location = New System.Drawing.Point(524, 27)
        Me.BtnOff.Name = "BtnOff"
        Me.BtnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOff.Size = New System.Drawing.Size(98, 30)
        Me.BtnOff.TabIndex = 636
        Me.BtnOff.Text = "Time Unav."
        Me.BtnOff.UseVisualStyleBackColor = False
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        Me.G19Ide.HeaderText = "I.D."
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.ToolTipText = "Unique I.D."
        Me.G19Ide.Width = 50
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
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19Tim1.HeaderText = "Start"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Start Time"
        Me.G19Tim1.Width = 50
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle5
        Me.G19Min1.HeaderText = "Minut."
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.ReadOnly = True
        Me.G19Min1.ToolTipText = "Total Minutes"
        Me.G19Min1.Width = 50
        '
        'G19Tim1E
        '
        Me.G19Tim1E.DataPropertyName = "G19Tim1E"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1E.DefaultCellStyle = DataGridViewCellStyle6
        Me.G19Tim1E.HeaderText = "End"
        Me.G19Tim1E.Name = "G19Tim1E"
        Me.G19Tim1E.ReadOnly = True
        Me.G19Tim1E.ToolTipText = "Appointment End Time"
        Me.G19Tim1E.Width = 50
        '
        'G19Step
        '
        Me.G19Step.DataPropertyName = "G19Step"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Step.DefaultCellStyle = DataGridViewCellStyle7
        Me.G19Step.HeaderText = "St."
        Me.G19Step.Name = "G19Step"
        Me.G19Step.ReadOnly = True
        Me.G19Step.ToolTipText = "Step or Status"
        Me.G19Step.Width = 40
        '
        'G19Tex0
        '
        Me.G19Tex0.DataPropertyName = "G19Tex0"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0.DefaultCellStyle = DataGridViewCellStyle1
        Me.G19Tex0.HeaderText = "Status"
        Me.G19Tex0.Name = "G19Tex0"
        Me.G19Tex0.ReadOnly = True
        Me.G19Tex0.Width = 110
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Cust."
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Code"
        Me.G19Cus.Visible = False
        Me.G19Cus.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle2
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tipo.DefaultCellStyle = DataGridViewCellStyle11
        Me.G19Tipo.HeaderText = "Service"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        Me.G19Tipo.Width = 80
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Lugar.DefaultCellStyle = DataGridViewCellStyle12
        Me.G19Lugar.HeaderText = "Place"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.ReadOnly = True
        '
        'G19Att
        '
        Me.G19Att.DataPropertyName = "G19Att"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Att.DefaultCellStyle = DataGridViewCellStyle13
        Me.G19Att.HeaderText = "Att.Code"
        Me.G19Att.Name = "G19Att"
        Me.G19Att.ReadOnly = True
        Me.G19Att.ToolTipText = "Attendant Code"
        Me.G19Att.Visible = False
        Me.G19Att.Width = 60
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle14
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        Me.G11NamAtt.Visible = False
        Me.G11NamAtt.Width = 200
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle15
        Me.G19Tex1.HeaderText = "Reason"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
        Me.G19Tex1.Visible = False
        '
        'G19Min2a
        '
        Me.G19Min2a.DataPropertyName = "G19Min2a"
        Me.G19Min2a.HeaderText = "Min.Adit."
        Me.G19Min2a.Name = "G19Min2a"
        Me.G19Min2a.ReadOnly = True
        Me.G19Min2a.Visible = False
        Me.G19Min2a.Width = 70
        '
        'G19Min3
        '
        Me.G19Min3.DataPropertyName = "G19Min3"
        Me.G19Min3.HeaderText = "Min.Invoice"
        Me.G19Min3.Name = "G19Min3"
        Me.G19Min3.ReadOnly = True
        Me.G19Min3.Visible = False
        Me.G19Min3.Width = 80
        '
        'BtnDone
        '
        Me.BtnDone.DataPropertyName = "BtnDone"
        Me.BtnDone.HeaderText = ""
        Me.BtnDone.Name = "BtnDone"
        Me.BtnDone.ReadOnly = True
        Me.BtnDone.Text = "Done"
        Me.BtnDone.UseColumnTextForButtonValue = True
        Me.BtnDone.Width = 60
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod. Status"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 80
        '
        'BtnModApp
        '
        Me.BtnModApp.DataPropertyName = "BtnModApp"
        Me.BtnModApp.HeaderText = ""
        Me.BtnModApp.Name = "BtnModApp"
        Me.BtnModApp.ReadOnly = True
        Me.BtnModApp.Text = "Mod. App."
        Me.BtnModApp.UseColumnTextForButtonValue = True
        Me.BtnModApp.Width = 80
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View App"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 80
        '
        'Ge1906b
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1124, 741)
        Me.Controls.Add(Me.BtnOff)
        Me.Controls.Add(Me.BtnToday)
        Me.Controls.Add(Me.BtnWeek)
        Me.Controls.Add(Me.LblMinutes)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BoxNamApeAtt)
        Me.Controls.Add(Me.BtnColor)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnMail)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCodAtt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1906b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1906b"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents BtnRefresh As Button
    Public WithEvents BtnExcel As Button
    Public WithEvents BtnPrint As Button
    Public WithEvents BtnMail As Button
    Friend WithEvents LblCanReg As Label
    Public WithEvents BtnDirAtt As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCodAtt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboCualApp As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents DgG19 As DataGridView
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Public WithEvents BtnColor As Button
    Friend WithEvents BoxNamApeAtt As ComboBox
    Friend WithEvents LblMsg As Label
    Friend WithEvents LblMinutes As Label
    Public WithEvents BtnWeek As Button
    Public WithEvents BtnToday As Button
    Public WithEvents BtnOff As Button
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1E As DataGridViewTextBoxColumn
    Friend WithEvents G19Step As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As DataGridViewTextBoxColumn
    Friend WithEvents G19Att As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min2a As DataGridViewTextBoxColumn
    Friend WithEvents G19Min3 As DataGridViewTextBoxColumn
    Friend WithEvents BtnDone As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnModApp As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
