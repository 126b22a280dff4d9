<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901k2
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnOff = New System.Windows.Forms.Button()
        Me.BtnToday = New System.Windows.Forms.Button()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.LblMinutes = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BoxNamApeAtt = New System.Windows.Forms.ComboBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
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
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1E = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19StepG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0G = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Clash = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnOff
        '
        Me.BtnOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnOff.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.BtnOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOff.FlatAppearance.BorderSize = 0
        Me.BtnOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOff.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnOff.Location = New System.Drawing.Point(384, 27)
        Me.BtnOff.Name = "BtnOff"
        Me.BtnOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOff.Size = New System.Drawing.Size(231, 30)
        Me.BtnOff.TabIndex = 655
        Me.BtnOff.Text = "Add/Mod Time Unavailable"
        Me.BtnOff.UseVisualStyleBackColor = False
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
        Me.BtnToday.Location = New System.Drawing.Point(643, 27)
        Me.BtnToday.Name = "BtnToday"
        Me.BtnToday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnToday.Size = New System.Drawing.Size(100, 30)
        Me.BtnToday.TabIndex = 654
        Me.BtnToday.Text = "View TODAY"
        Me.BtnToday.UseVisualStyleBackColor = False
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
        Me.BtnWeek.Location = New System.Drawing.Point(752, 25)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWeek.Size = New System.Drawing.Size(100, 30)
        Me.BtnWeek.TabIndex = 653
        Me.BtnWeek.Text = "View WEEKS"
        Me.BtnWeek.UseVisualStyleBackColor = False
        '
        'LblMinutes
        '
        Me.LblMinutes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMinutes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMinutes.Location = New System.Drawing.Point(707, 686)
        Me.LblMinutes.Name = "LblMinutes"
        Me.LblMinutes.Size = New System.Drawing.Size(225, 22)
        Me.LblMinutes.TabIndex = 652
        Me.LblMinutes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(29, 686)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(675, 22)
        Me.LblMsg.TabIndex = 651
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.AllowDrop = True
        Me.BoxNamApeAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamApeAtt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeAtt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.FormattingEnabled = True
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(210, 119)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(301, 24)
        Me.BoxNamApeAtt.TabIndex = 650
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
        Me.BtnRefresh.Location = New System.Drawing.Point(868, 27)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(100, 30)
        Me.BtnRefresh.TabIndex = 643
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(937, 686)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(142, 22)
        Me.LblCanReg.TabIndex = 649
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
        Me.BtnDirAtt.Location = New System.Drawing.Point(576, 116)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(102, 24)
        Me.BtnDirAtt.TabIndex = 645
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(44, 119)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 21)
        Me.Label2.TabIndex = 648
        Me.Label2.Text = " Attendant Name/Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(514, 119)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(61, 22)
        Me.TxtCodAtt.TabIndex = 646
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
        Me.Panel1.Location = New System.Drawing.Point(788, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(296, 78)
        Me.Panel1.TabIndex = 642
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"99:  View All Records T. Unavailable", "21:  View Only Pending Status", "22:  View Only Confirmed Status"})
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
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim1E, Me.G19StepG, Me.G19Tex0G, Me.G19Clash, Me.G19Lugar, Me.G19Att, Me.G11NamAtt, Me.G19Tex1, Me.BtnDel, Me.BtnMod})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Location = New System.Drawing.Point(29, 149)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 21
        Me.DgG19.Size = New System.Drawing.Size(1050, 533)
        Me.DgG19.TabIndex = 641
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
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle5
        Me.G19Tim1.HeaderText = "Start"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Start Time"
        Me.G19Tim1.Width = 50
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle6
        Me.G19Min1.HeaderText = "Minut."
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.ReadOnly = True
        Me.G19Min1.ToolTipText = "Total Minutes"
        Me.G19Min1.Width = 50
        '
        'G19Tim1E
        '
        Me.G19Tim1E.DataPropertyName = "G19Tim1E"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1E.DefaultCellStyle = DataGridViewCellStyle7
        Me.G19Tim1E.HeaderText = "End"
        Me.G19Tim1E.Name = "G19Tim1E"
        Me.G19Tim1E.ReadOnly = True
        Me.G19Tim1E.ToolTipText = "Appointment End Time"
        Me.G19Tim1E.Width = 50
        '
        'G19StepG
        '
        Me.G19StepG.DataPropertyName = "G19StepG"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19StepG.DefaultCellStyle = DataGridViewCellStyle8
        Me.G19StepG.HeaderText = "St."
        Me.G19StepG.Name = "G19StepG"
        Me.G19StepG.ReadOnly = True
        Me.G19StepG.ToolTipText = "Step or Status"
        Me.G19StepG.Width = 40
        '
        'G19Tex0G
        '
        Me.G19Tex0G.DataPropertyName = "G19Tex0G"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0G.DefaultCellStyle = DataGridViewCellStyle9
        Me.G19Tex0G.HeaderText = "Status"
        Me.G19Tex0G.Name = "G19Tex0G"
        Me.G19Tex0G.ReadOnly = True
        Me.G19Tex0G.Width = 110
        '
        'G19Clash
        '
        Me.G19Clash.DataPropertyName = "G19Clash"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Clash.DefaultCellStyle = DataGridViewCellStyle10
        Me.G19Clash.HeaderText = "I.D.Clash"
        Me.G19Clash.Name = "G19Clash"
        Me.G19Clash.ReadOnly = True
        Me.G19Clash.Width = 80
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Lugar.DefaultCellStyle = DataGridViewCellStyle11
        Me.G19Lugar.HeaderText = "Place"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.ReadOnly = True
        Me.G19Lugar.Visible = False
        '
        'G19Att
        '
        Me.G19Att.DataPropertyName = "G19Att"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Att.DefaultCellStyle = DataGridViewCellStyle12
        Me.G19Att.HeaderText = "Atten."
        Me.G19Att.Name = "G19Att"
        Me.G19Att.ReadOnly = True
        Me.G19Att.ToolTipText = "Attendant Code"
        Me.G19Att.Width = 60
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle13
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        Me.G11NamAtt.Width = 200
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle14
        Me.G19Tex1.HeaderText = "Reason"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.ToolTipText = "Delete Time Unavailable"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 60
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
        Me.BtnSalir.Location = New System.Drawing.Point(980, 27)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 644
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
        Me.LblTitulo.Location = New System.Drawing.Point(29, 64)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(752, 47)
        Me.LblTitulo.TabIndex = 647
        Me.LblTitulo.Text = "Attendants Time Unavailable"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ge1901k2
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1112, 734)
        Me.Controls.Add(Me.BtnOff)
        Me.Controls.Add(Me.BtnToday)
        Me.Controls.Add(Me.BtnWeek)
        Me.Controls.Add(Me.LblMinutes)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BoxNamApeAtt)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCodAtt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "Ge1901k2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901k2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnOff As System.Windows.Forms.Button
    Public WithEvents BtnToday As System.Windows.Forms.Button
    Public WithEvents BtnWeek As System.Windows.Forms.Button
    Friend WithEvents LblMinutes As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BoxNamApeAtt As System.Windows.Forms.ComboBox
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Public WithEvents BtnDirAtt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodAtt As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboCualApp As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTPDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents DgG19 As System.Windows.Forms.DataGridView
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents G19Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1E As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19StepG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0G As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Clash As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Att As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
