Partial Class Ge1101a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtG11Sex = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtG11SSN = New System.Windows.Forms.TextBox()
        Me.TxtG11Nam = New System.Windows.Forms.TextBox()
        Me.TxtG11Nac = New System.Windows.Forms.TextBox()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.TxtG11Ape = New System.Windows.Forms.TextBox()
        Me.BoxG11Sex = New System.Windows.Forms.ComboBox()
        Me.DateBirth = New System.Windows.Forms.DateTimePicker()
        Me.TxtG11Edc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BoxG11Edc = New System.Windows.Forms.ComboBox()
        Me.BtnVerSSN = New System.Windows.Forms.CheckBox()
        Me.TxtG12Que = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtG12Pais = New System.Windows.Forms.TextBox()
        Me.TxtG12Zip = New System.Windows.Forms.TextBox()
        Me.TxtG12Edo = New System.Windows.Forms.TextBox()
        Me.TxtG12Ciu = New System.Windows.Forms.TextBox()
        Me.TxtG12Dir = New System.Windows.Forms.TextBox()
        Me.DGAdress = New System.Windows.Forms.DataGridView()
        Me.G12Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Dir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Apt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Ciu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Edo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Pais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.G12Modify = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtG12Apt = New System.Windows.Forms.TextBox()
        Me.BoxG12Que = New System.Windows.Forms.ComboBox()
        Me.PanelPersonal = New System.Windows.Forms.Panel()
        Me.PanelG12 = New System.Windows.Forms.Panel()
        Me.BtnIns12 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PanelG13 = New System.Windows.Forms.Panel()
        Me.DGPhones = New System.Windows.Forms.DataGridView()
        Me.G13Coun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Numb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Extc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Del = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnIns13 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtG13Extc = New System.Windows.Forms.TextBox()
        Me.TxtG13Coun = New System.Windows.Forms.TextBox()
        Me.TxtG13Numb = New System.Windows.Forms.TextBox()
        Me.TxtG13Area = New System.Windows.Forms.TextBox()
        Me.BoxG13Que = New System.Windows.Forms.ComboBox()
        Me.PanelG14 = New System.Windows.Forms.Panel()
        Me.BtnIns14 = New System.Windows.Forms.Button()
        Me.TxtArroba = New System.Windows.Forms.TextBox()
        Me.DGMail = New System.Windows.Forms.DataGridView()
        Me.TxtG14Doma = New System.Windows.Forms.TextBox()
        Me.TxtG14Mail = New System.Windows.Forms.TextBox()
        Me.BoxG14Que = New System.Windows.Forms.ComboBox()
        Me.PanelG10 = New System.Windows.Forms.Panel()
        Me.CbG03Dpt = New System.Windows.Forms.ComboBox()
        Me.CBG03Que = New System.Windows.Forms.ComboBox()
        Me.BtnIns10 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DGCiaRole = New System.Windows.Forms.DataGridView()
        Me.G10Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G03qNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Dpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.G10Modify = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PicCustomer = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnHistory = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnTeam = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.PanelG11 = New System.Windows.Forms.Panel()
        Me.TxtG11Gru = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BtnDel11 = New System.Windows.Forms.Button()
        Me.LblTitulo1 = New System.Windows.Forms.Label()
        Me.BtnIns11 = New System.Windows.Forms.Button()
        Me.TxtG11BusNam = New System.Windows.Forms.TextBox()
        Me.LblBusiness = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.G14Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Doma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14MailDom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPersonal.SuspendLayout()
        Me.PanelG12.SuspendLayout()
        Me.PanelG13.SuspendLayout()
        CType(Me.DGPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelG14.SuspendLayout()
        CType(Me.DGMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelG10.SuspendLayout()
        CType(Me.DGCiaRole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PicCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.PanelG11.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtG11Sex
        '
        Me.TxtG11Sex.AcceptsReturn = True
        Me.TxtG11Sex.BackColor = System.Drawing.Color.White
        Me.TxtG11Sex.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Sex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Sex.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Sex.Location = New System.Drawing.Point(364, 34)
        Me.TxtG11Sex.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Sex.MaxLength = 1
        Me.TxtG11Sex.Name = "TxtG11Sex"
        Me.TxtG11Sex.ReadOnly = True
        Me.TxtG11Sex.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Sex.Size = New System.Drawing.Size(52, 26)
        Me.TxtG11Sex.TabIndex = 559
        Me.TxtG11Sex.TabStop = False
        Me.TxtG11Sex.Tag = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightGray
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(507, 63)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 29)
        Me.Label6.TabIndex = 555
        Me.Label6.Text = "Social Sec. : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(507, 33)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 29)
        Me.Label4.TabIndex = 554
        Me.Label4.Text = "Birth Date: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(507, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 29)
        Me.Label3.TabIndex = 553
        Me.Label3.Text = "Last Name: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 29)
        Me.Label2.TabIndex = 552
        Me.Label2.Text = "Name: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 29)
        Me.Label1.TabIndex = 551
        Me.Label1.Text = "Sex:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG11SSN
        '
        Me.TxtG11SSN.AcceptsReturn = True
        Me.TxtG11SSN.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11SSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11SSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11SSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11SSN.Location = New System.Drawing.Point(668, 64)
        Me.TxtG11SSN.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11SSN.MaxLength = 10
        Me.TxtG11SSN.Name = "TxtG11SSN"
        Me.TxtG11SSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11SSN.Size = New System.Drawing.Size(236, 26)
        Me.TxtG11SSN.TabIndex = 6
        Me.TxtG11SSN.Tag = ""
        '
        'TxtG11Nam
        '
        Me.TxtG11Nam.AcceptsReturn = True
        Me.TxtG11Nam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Nam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Nam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Nam.Location = New System.Drawing.Point(164, 4)
        Me.TxtG11Nam.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Nam.MaxLength = 30
        Me.TxtG11Nam.Name = "TxtG11Nam"
        Me.TxtG11Nam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Nam.Size = New System.Drawing.Size(331, 26)
        Me.TxtG11Nam.TabIndex = 1
        Me.TxtG11Nam.Tag = ""
        '
        'TxtG11Nac
        '
        Me.TxtG11Nac.AcceptsReturn = True
        Me.TxtG11Nac.BackColor = System.Drawing.Color.White
        Me.TxtG11Nac.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Nac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Nac.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Nac.Location = New System.Drawing.Point(924, 36)
        Me.TxtG11Nac.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Nac.MaxLength = 10
        Me.TxtG11Nac.Name = "TxtG11Nac"
        Me.TxtG11Nac.ReadOnly = True
        Me.TxtG11Nac.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Nac.Size = New System.Drawing.Size(119, 26)
        Me.TxtG11Nac.TabIndex = 536
        Me.TxtG11Nac.TabStop = False
        Me.TxtG11Nac.Tag = ""
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(28, 852)
        Me.TxtMsg.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1465, 26)
        Me.TxtMsg.TabIndex = 550
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG11Ape
        '
        Me.TxtG11Ape.AcceptsReturn = True
        Me.TxtG11Ape.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Ape.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Ape.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Ape.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Ape.Location = New System.Drawing.Point(668, 4)
        Me.TxtG11Ape.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Ape.MaxLength = 30
        Me.TxtG11Ape.Name = "TxtG11Ape"
        Me.TxtG11Ape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Ape.Size = New System.Drawing.Size(376, 26)
        Me.TxtG11Ape.TabIndex = 2
        Me.TxtG11Ape.Tag = ""
        '
        'BoxG11Sex
        '
        Me.BoxG11Sex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG11Sex.Items.AddRange(New Object() {"M- Male", "F- Female"})
        Me.BoxG11Sex.Location = New System.Drawing.Point(164, 34)
        Me.BoxG11Sex.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxG11Sex.Name = "BoxG11Sex"
        Me.BoxG11Sex.Size = New System.Drawing.Size(189, 24)
        Me.BoxG11Sex.TabIndex = 3
        '
        'DateBirth
        '
        Me.DateBirth.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBirth.CustomFormat = "MMM-dd-yyyy"
        Me.DateBirth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateBirth.Location = New System.Drawing.Point(668, 36)
        Me.DateBirth.Margin = New System.Windows.Forms.Padding(4)
        Me.DateBirth.MinDate = New Date(1920, 1, 1, 0, 0, 0, 0)
        Me.DateBirth.Name = "DateBirth"
        Me.DateBirth.Size = New System.Drawing.Size(236, 22)
        Me.DateBirth.TabIndex = 4
        Me.DateBirth.Value = New Date(2016, 9, 27, 11, 2, 53, 0)
        '
        'TxtG11Edc
        '
        Me.TxtG11Edc.AcceptsReturn = True
        Me.TxtG11Edc.BackColor = System.Drawing.Color.White
        Me.TxtG11Edc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Edc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Edc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Edc.Location = New System.Drawing.Point(364, 64)
        Me.TxtG11Edc.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Edc.MaxLength = 1
        Me.TxtG11Edc.Name = "TxtG11Edc"
        Me.TxtG11Edc.ReadOnly = True
        Me.TxtG11Edc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Edc.Size = New System.Drawing.Size(52, 26)
        Me.TxtG11Edc.TabIndex = 563
        Me.TxtG11Edc.TabStop = False
        Me.TxtG11Edc.Tag = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightGray
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(4, 63)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(159, 29)
        Me.Label10.TabIndex = 562
        Me.Label10.Text = "Civil Status:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxG11Edc
        '
        Me.BoxG11Edc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG11Edc.Items.AddRange(New Object() {"S- Single", "M- Married", "D- Divorced", "O- Other"})
        Me.BoxG11Edc.Location = New System.Drawing.Point(164, 64)
        Me.BoxG11Edc.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxG11Edc.Name = "BoxG11Edc"
        Me.BoxG11Edc.Size = New System.Drawing.Size(189, 24)
        Me.BoxG11Edc.TabIndex = 5
        '
        'BtnVerSSN
        '
        Me.BtnVerSSN.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnVerSSN.FlatAppearance.BorderSize = 2
        Me.BtnVerSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerSSN.Location = New System.Drawing.Point(924, 64)
        Me.BtnVerSSN.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnVerSSN.Name = "BtnVerSSN"
        Me.BtnVerSSN.Size = New System.Drawing.Size(117, 25)
        Me.BtnVerSSN.TabIndex = 7
        Me.BtnVerSSN.Text = "Ver SSN"
        Me.BtnVerSSN.UseVisualStyleBackColor = False
        '
        'TxtG12Que
        '
        Me.TxtG12Que.AcceptsReturn = True
        Me.TxtG12Que.BackColor = System.Drawing.Color.White
        Me.TxtG12Que.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Que.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Que.Location = New System.Drawing.Point(384, 37)
        Me.TxtG12Que.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Que.MaxLength = 6
        Me.TxtG12Que.Name = "TxtG12Que"
        Me.TxtG12Que.ReadOnly = True
        Me.TxtG12Que.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Que.Size = New System.Drawing.Size(52, 26)
        Me.TxtG12Que.TabIndex = 582
        Me.TxtG12Que.TabStop = False
        Me.TxtG12Que.Tag = ""
        Me.TxtG12Que.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.LightGray
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(527, 34)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(159, 29)
        Me.Label9.TabIndex = 581
        Me.Label9.Text = "Country: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightGray
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(856, 95)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 29)
        Me.Label8.TabIndex = 580
        Me.Label8.Text = "Zip: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightGray
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(527, 95)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 29)
        Me.Label7.TabIndex = 579
        Me.Label7.Text = "State: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(23, 95)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 29)
        Me.Label5.TabIndex = 578
        Me.Label5.Text = "City: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.LightGray
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(856, 65)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 29)
        Me.Label11.TabIndex = 577
        Me.Label11.Text = "Unit: "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightGray
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(23, 65)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(159, 29)
        Me.Label13.TabIndex = 575
        Me.Label13.Text = "Adress: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightGray
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(23, 34)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(159, 29)
        Me.Label14.TabIndex = 574
        Me.Label14.Text = "Type:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG12Pais
        '
        Me.TxtG12Pais.AcceptsReturn = True
        Me.TxtG12Pais.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Pais.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Pais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Pais.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Pais.Location = New System.Drawing.Point(688, 36)
        Me.TxtG12Pais.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Pais.MaxLength = 3
        Me.TxtG12Pais.Name = "TxtG12Pais"
        Me.TxtG12Pais.ReadOnly = True
        Me.TxtG12Pais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Pais.Size = New System.Drawing.Size(159, 26)
        Me.TxtG12Pais.TabIndex = 571
        Me.TxtG12Pais.TabStop = False
        Me.TxtG12Pais.Tag = ""
        Me.TxtG12Pais.Text = "USA"
        Me.TxtG12Pais.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG12Zip
        '
        Me.TxtG12Zip.AcceptsReturn = True
        Me.TxtG12Zip.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Zip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Zip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Zip.Location = New System.Drawing.Point(931, 96)
        Me.TxtG12Zip.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Zip.MaxLength = 6
        Me.TxtG12Zip.Name = "TxtG12Zip"
        Me.TxtG12Zip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Zip.Size = New System.Drawing.Size(132, 26)
        Me.TxtG12Zip.TabIndex = 570
        Me.TxtG12Zip.Tag = ""
        Me.TxtG12Zip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG12Edo
        '
        Me.TxtG12Edo.AcceptsReturn = True
        Me.TxtG12Edo.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Edo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Edo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Edo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Edo.Location = New System.Drawing.Point(688, 96)
        Me.TxtG12Edo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Edo.MaxLength = 3
        Me.TxtG12Edo.Name = "TxtG12Edo"
        Me.TxtG12Edo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Edo.Size = New System.Drawing.Size(159, 26)
        Me.TxtG12Edo.TabIndex = 569
        Me.TxtG12Edo.Tag = ""
        '
        'TxtG12Ciu
        '
        Me.TxtG12Ciu.AcceptsReturn = True
        Me.TxtG12Ciu.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Ciu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Ciu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Ciu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Ciu.Location = New System.Drawing.Point(184, 96)
        Me.TxtG12Ciu.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Ciu.MaxLength = 100
        Me.TxtG12Ciu.Name = "TxtG12Ciu"
        Me.TxtG12Ciu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Ciu.Size = New System.Drawing.Size(332, 26)
        Me.TxtG12Ciu.TabIndex = 568
        Me.TxtG12Ciu.Tag = ""
        '
        'TxtG12Dir
        '
        Me.TxtG12Dir.AcceptsReturn = True
        Me.TxtG12Dir.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Dir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Dir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Dir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Dir.Location = New System.Drawing.Point(184, 66)
        Me.TxtG12Dir.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Dir.MaxLength = 100
        Me.TxtG12Dir.Name = "TxtG12Dir"
        Me.TxtG12Dir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Dir.Size = New System.Drawing.Size(663, 26)
        Me.TxtG12Dir.TabIndex = 565
        Me.TxtG12Dir.Tag = ""
        '
        'DGAdress
        '
        Me.DGAdress.AllowUserToAddRows = False
        Me.DGAdress.AllowUserToDeleteRows = False
        Me.DGAdress.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGAdress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGAdress.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGAdress.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGAdress.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGAdress.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G12Que, Me.G12Dir, Me.G12Apt, Me.G12Ciu, Me.G12Edo, Me.G12Zip, Me.G12Pais, Me.G12Delete, Me.G12Modify})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGAdress.DefaultCellStyle = DataGridViewCellStyle23
        Me.DGAdress.Location = New System.Drawing.Point(23, 129)
        Me.DGAdress.Margin = New System.Windows.Forms.Padding(4)
        Me.DGAdress.Name = "DGAdress"
        Me.DGAdress.ReadOnly = True
        Me.DGAdress.Size = New System.Drawing.Size(1201, 114)
        Me.DGAdress.TabIndex = 573
        '
        'G12Que
        '
        Me.G12Que.DataPropertyName = "G12Que"
        Me.G12Que.HeaderText = "Type"
        Me.G12Que.Name = "G12Que"
        Me.G12Que.ReadOnly = True
        Me.G12Que.ToolTipText = "H:Home, W:Work, O:Other"
        Me.G12Que.Width = 40
        '
        'G12Dir
        '
        Me.G12Dir.DataPropertyName = "G12Dir"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G12Dir.DefaultCellStyle = DataGridViewCellStyle24
        Me.G12Dir.HeaderText = "Address"
        Me.G12Dir.Name = "G12Dir"
        Me.G12Dir.ReadOnly = True
        Me.G12Dir.Width = 300
        '
        'G12Apt
        '
        Me.G12Apt.DataPropertyName = "G12Apt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G12Apt.DefaultCellStyle = DataGridViewCellStyle2
        Me.G12Apt.HeaderText = "Unit"
        Me.G12Apt.Name = "G12Apt"
        Me.G12Apt.ReadOnly = True
        Me.G12Apt.Width = 40
        '
        'G12Ciu
        '
        Me.G12Ciu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G12Ciu.DataPropertyName = "G12Ciu"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G12Ciu.DefaultCellStyle = DataGridViewCellStyle3
        Me.G12Ciu.HeaderText = "City"
        Me.G12Ciu.Name = "G12Ciu"
        Me.G12Ciu.ReadOnly = True
        '
        'G12Edo
        '
        Me.G12Edo.DataPropertyName = "G12Edo"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G12Edo.DefaultCellStyle = DataGridViewCellStyle4
        Me.G12Edo.HeaderText = "State"
        Me.G12Edo.Name = "G12Edo"
        Me.G12Edo.ReadOnly = True
        Me.G12Edo.Width = 50
        '
        'G12Zip
        '
        Me.G12Zip.DataPropertyName = "G12Zip"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G12Zip.DefaultCellStyle = DataGridViewCellStyle5
        Me.G12Zip.HeaderText = "Zip"
        Me.G12Zip.Name = "G12Zip"
        Me.G12Zip.ReadOnly = True
        Me.G12Zip.Width = 50
        '
        'G12Pais
        '
        Me.G12Pais.DataPropertyName = "G12Pais"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G12Pais.DefaultCellStyle = DataGridViewCellStyle6
        Me.G12Pais.HeaderText = "Country"
        Me.G12Pais.Name = "G12Pais"
        Me.G12Pais.ReadOnly = True
        Me.G12Pais.Visible = False
        '
        'G12Delete
        '
        Me.G12Delete.DataPropertyName = "G12Delete"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.G12Delete.DefaultCellStyle = DataGridViewCellStyle7
        Me.G12Delete.HeaderText = ""
        Me.G12Delete.Name = "G12Delete"
        Me.G12Delete.ReadOnly = True
        Me.G12Delete.Text = "Delete"
        Me.G12Delete.UseColumnTextForButtonValue = True
        Me.G12Delete.Width = 60
        '
        'G12Modify
        '
        Me.G12Modify.DataPropertyName = "G12Modify"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.G12Modify.DefaultCellStyle = DataGridViewCellStyle8
        Me.G12Modify.HeaderText = ""
        Me.G12Modify.Name = "G12Modify"
        Me.G12Modify.ReadOnly = True
        Me.G12Modify.Text = "Modify"
        Me.G12Modify.UseColumnTextForButtonValue = True
        Me.G12Modify.Width = 60
        '
        'TxtG12Apt
        '
        Me.TxtG12Apt.AcceptsReturn = True
        Me.TxtG12Apt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Apt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Apt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Apt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Apt.Location = New System.Drawing.Point(931, 66)
        Me.TxtG12Apt.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG12Apt.MaxLength = 10
        Me.TxtG12Apt.Name = "TxtG12Apt"
        Me.TxtG12Apt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Apt.Size = New System.Drawing.Size(132, 26)
        Me.TxtG12Apt.TabIndex = 567
        Me.TxtG12Apt.Tag = ""
        '
        'BoxG12Que
        '
        Me.BoxG12Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG12Que.Items.AddRange(New Object() {"H - Home", "W - Work / Job", "O - Other"})
        Me.BoxG12Que.Location = New System.Drawing.Point(184, 37)
        Me.BoxG12Que.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxG12Que.Name = "BoxG12Que"
        Me.BoxG12Que.Size = New System.Drawing.Size(188, 24)
        Me.BoxG12Que.TabIndex = 572
        '
        'PanelPersonal
        '
        Me.PanelPersonal.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelPersonal.Controls.Add(Me.BoxG11Sex)
        Me.PanelPersonal.Controls.Add(Me.TxtG11Ape)
        Me.PanelPersonal.Controls.Add(Me.TxtG11Nac)
        Me.PanelPersonal.Controls.Add(Me.TxtG11Nam)
        Me.PanelPersonal.Controls.Add(Me.TxtG11SSN)
        Me.PanelPersonal.Controls.Add(Me.Label1)
        Me.PanelPersonal.Controls.Add(Me.Label2)
        Me.PanelPersonal.Controls.Add(Me.Label3)
        Me.PanelPersonal.Controls.Add(Me.Label4)
        Me.PanelPersonal.Controls.Add(Me.Label6)
        Me.PanelPersonal.Controls.Add(Me.TxtG11Sex)
        Me.PanelPersonal.Controls.Add(Me.DateBirth)
        Me.PanelPersonal.Controls.Add(Me.BoxG11Edc)
        Me.PanelPersonal.Controls.Add(Me.Label10)
        Me.PanelPersonal.Controls.Add(Me.TxtG11Edc)
        Me.PanelPersonal.Controls.Add(Me.BtnVerSSN)
        Me.PanelPersonal.Location = New System.Drawing.Point(19, 69)
        Me.PanelPersonal.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelPersonal.Name = "PanelPersonal"
        Me.PanelPersonal.Size = New System.Drawing.Size(1059, 95)
        Me.PanelPersonal.TabIndex = 1
        '
        'PanelG12
        '
        Me.PanelG12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelG12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelG12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG12.Controls.Add(Me.BtnIns12)
        Me.PanelG12.Controls.Add(Me.Label15)
        Me.PanelG12.Controls.Add(Me.BoxG12Que)
        Me.PanelG12.Controls.Add(Me.TxtG12Que)
        Me.PanelG12.Controls.Add(Me.TxtG12Apt)
        Me.PanelG12.Controls.Add(Me.Label9)
        Me.PanelG12.Controls.Add(Me.DGAdress)
        Me.PanelG12.Controls.Add(Me.Label8)
        Me.PanelG12.Controls.Add(Me.TxtG12Dir)
        Me.PanelG12.Controls.Add(Me.Label7)
        Me.PanelG12.Controls.Add(Me.TxtG12Ciu)
        Me.PanelG12.Controls.Add(Me.Label5)
        Me.PanelG12.Controls.Add(Me.TxtG12Edo)
        Me.PanelG12.Controls.Add(Me.Label11)
        Me.PanelG12.Controls.Add(Me.TxtG12Zip)
        Me.PanelG12.Controls.Add(Me.TxtG12Pais)
        Me.PanelG12.Controls.Add(Me.Label13)
        Me.PanelG12.Controls.Add(Me.Label14)
        Me.PanelG12.Location = New System.Drawing.Point(28, 200)
        Me.PanelG12.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelG12.Name = "PanelG12"
        Me.PanelG12.Size = New System.Drawing.Size(1465, 261)
        Me.PanelG12.TabIndex = 2
        '
        'BtnIns12
        '
        Me.BtnIns12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIns12.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnIns12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns12.FlatAppearance.BorderSize = 0
        Me.BtnIns12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIns12.Location = New System.Drawing.Point(1309, 132)
        Me.BtnIns12.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnIns12.Name = "BtnIns12"
        Me.BtnIns12.Size = New System.Drawing.Size(133, 49)
        Me.BtnIns12.TabIndex = 584
        Me.BtnIns12.Text = "ADD NEW"
        Me.BtnIns12.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(23, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1041, 29)
        Me.Label15.TabIndex = 583
        Me.Label15.Text = "2.  Address"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelG13
        '
        Me.PanelG13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelG13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelG13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG13.Controls.Add(Me.DGPhones)
        Me.PanelG13.Controls.Add(Me.BtnIns13)
        Me.PanelG13.Controls.Add(Me.Label20)
        Me.PanelG13.Controls.Add(Me.Label19)
        Me.PanelG13.Controls.Add(Me.Label18)
        Me.PanelG13.Controls.Add(Me.Label17)
        Me.PanelG13.Controls.Add(Me.TxtG13Extc)
        Me.PanelG13.Controls.Add(Me.TxtG13Coun)
        Me.PanelG13.Controls.Add(Me.TxtG13Numb)
        Me.PanelG13.Controls.Add(Me.TxtG13Area)
        Me.PanelG13.Controls.Add(Me.BoxG13Que)
        Me.PanelG13.Location = New System.Drawing.Point(28, 466)
        Me.PanelG13.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelG13.Name = "PanelG13"
        Me.PanelG13.Size = New System.Drawing.Size(600, 233)
        Me.PanelG13.TabIndex = 3
        '
        'DGPhones
        '
        Me.DGPhones.AllowUserToAddRows = False
        Me.DGPhones.AllowUserToDeleteRows = False
        Me.DGPhones.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGPhones.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGPhones.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPhones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGPhones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPhones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G13Coun, Me.G13Area, Me.G13Numb, Me.G13Extc, Me.G13Que, Me.G13Del})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGPhones.DefaultCellStyle = DataGridViewCellStyle10
        Me.DGPhones.Location = New System.Drawing.Point(23, 66)
        Me.DGPhones.Name = "DGPhones"
        Me.DGPhones.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGPhones.RowHeadersWidth = 21
        Me.DGPhones.RowTemplate.Height = 24
        Me.DGPhones.Size = New System.Drawing.Size(569, 158)
        Me.DGPhones.TabIndex = 31
        '
        'G13Coun
        '
        Me.G13Coun.DataPropertyName = "G13Coun"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Coun.DefaultCellStyle = DataGridViewCellStyle11
        Me.G13Coun.HeaderText = "COUNTRY"
        Me.G13Coun.Name = "G13Coun"
        Me.G13Coun.Width = 75
        '
        'G13Area
        '
        Me.G13Area.DataPropertyName = "G13Area"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Area.DefaultCellStyle = DataGridViewCellStyle12
        Me.G13Area.HeaderText = "CODE"
        Me.G13Area.Name = "G13Area"
        Me.G13Area.Width = 60
        '
        'G13Numb
        '
        Me.G13Numb.DataPropertyName = "G13Numb"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Numb.DefaultCellStyle = DataGridViewCellStyle13
        Me.G13Numb.HeaderText = "NUMBER"
        Me.G13Numb.Name = "G13Numb"
        Me.G13Numb.Width = 90
        '
        'G13Extc
        '
        Me.G13Extc.DataPropertyName = "G13Extc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Extc.DefaultCellStyle = DataGridViewCellStyle14
        Me.G13Extc.HeaderText = "EXTC."
        Me.G13Extc.Name = "G13Extc"
        Me.G13Extc.Width = 60
        '
        'G13Que
        '
        Me.G13Que.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G13Que.DataPropertyName = "G13Que"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Que.DefaultCellStyle = DataGridViewCellStyle15
        Me.G13Que.HeaderText = "TYPE"
        Me.G13Que.Name = "G13Que"
        '
        'G13Del
        '
        Me.G13Del.DataPropertyName = "G13Del"
        Me.G13Del.HeaderText = ""
        Me.G13Del.Name = "G13Del"
        Me.G13Del.Text = "Delete"
        Me.G13Del.UseColumnTextForButtonValue = True
        Me.G13Del.Width = 60
        '
        'BtnIns13
        '
        Me.BtnIns13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIns13.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnIns13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns13.FlatAppearance.BorderSize = 0
        Me.BtnIns13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIns13.Location = New System.Drawing.Point(324, 3)
        Me.BtnIns13.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnIns13.Name = "BtnIns13"
        Me.BtnIns13.Size = New System.Drawing.Size(236, 30)
        Me.BtnIns13.TabIndex = 15
        Me.BtnIns13.Text = "ADD PHONE NUMBER"
        Me.BtnIns13.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightGray
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(257, 4)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 29)
        Me.Label20.TabIndex = 596
        Me.Label20.Text = "Ext."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightGray
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(166, 4)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 29)
        Me.Label19.TabIndex = 595
        Me.Label19.Text = "Number"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightGray
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(105, 4)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 29)
        Me.Label18.TabIndex = 594
        Me.Label18.Text = "Code"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightGray
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(23, 4)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 29)
        Me.Label17.TabIndex = 593
        Me.Label17.Text = "Country"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG13Extc
        '
        Me.TxtG13Extc.AcceptsReturn = True
        Me.TxtG13Extc.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG13Extc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Extc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Extc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Extc.Location = New System.Drawing.Point(257, 34)
        Me.TxtG13Extc.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG13Extc.MaxLength = 5
        Me.TxtG13Extc.Name = "TxtG13Extc"
        Me.TxtG13Extc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Extc.Size = New System.Drawing.Size(60, 26)
        Me.TxtG13Extc.TabIndex = 4
        Me.TxtG13Extc.Tag = ""
        Me.TxtG13Extc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG13Coun
        '
        Me.TxtG13Coun.AcceptsReturn = True
        Me.TxtG13Coun.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG13Coun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Coun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Coun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Coun.Location = New System.Drawing.Point(23, 34)
        Me.TxtG13Coun.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG13Coun.MaxLength = 4
        Me.TxtG13Coun.Name = "TxtG13Coun"
        Me.TxtG13Coun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Coun.Size = New System.Drawing.Size(80, 26)
        Me.TxtG13Coun.TabIndex = 1
        Me.TxtG13Coun.Tag = ""
        Me.TxtG13Coun.Text = "+1"
        Me.TxtG13Coun.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG13Numb
        '
        Me.TxtG13Numb.AcceptsReturn = True
        Me.TxtG13Numb.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG13Numb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Numb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Numb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Numb.Location = New System.Drawing.Point(166, 34)
        Me.TxtG13Numb.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG13Numb.MaxLength = 10
        Me.TxtG13Numb.Name = "TxtG13Numb"
        Me.TxtG13Numb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Numb.Size = New System.Drawing.Size(90, 26)
        Me.TxtG13Numb.TabIndex = 3
        Me.TxtG13Numb.Tag = ""
        Me.TxtG13Numb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG13Area
        '
        Me.TxtG13Area.AcceptsReturn = True
        Me.TxtG13Area.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG13Area.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Area.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Area.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Area.Location = New System.Drawing.Point(105, 34)
        Me.TxtG13Area.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG13Area.MaxLength = 5
        Me.TxtG13Area.Name = "TxtG13Area"
        Me.TxtG13Area.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Area.Size = New System.Drawing.Size(60, 26)
        Me.TxtG13Area.TabIndex = 2
        Me.TxtG13Area.Tag = ""
        Me.TxtG13Area.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxG13Que
        '
        Me.BoxG13Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG13Que.Items.AddRange(New Object() {"A - Principal", "C - Cellular", "H - Home", "W - Work / Job", "O - Other"})
        Me.BoxG13Que.Location = New System.Drawing.Point(324, 35)
        Me.BoxG13Que.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxG13Que.Name = "BoxG13Que"
        Me.BoxG13Que.Size = New System.Drawing.Size(236, 24)
        Me.BoxG13Que.TabIndex = 11
        '
        'PanelG14
        '
        Me.PanelG14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelG14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelG14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG14.Controls.Add(Me.Label16)
        Me.PanelG14.Controls.Add(Me.Label12)
        Me.PanelG14.Controls.Add(Me.BtnIns14)
        Me.PanelG14.Controls.Add(Me.TxtArroba)
        Me.PanelG14.Controls.Add(Me.DGMail)
        Me.PanelG14.Controls.Add(Me.TxtG14Doma)
        Me.PanelG14.Controls.Add(Me.TxtG14Mail)
        Me.PanelG14.Controls.Add(Me.BoxG14Que)
        Me.PanelG14.Location = New System.Drawing.Point(636, 466)
        Me.PanelG14.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelG14.Name = "PanelG14"
        Me.PanelG14.Size = New System.Drawing.Size(857, 233)
        Me.PanelG14.TabIndex = 4
        '
        'BtnIns14
        '
        Me.BtnIns14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIns14.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnIns14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns14.FlatAppearance.BorderSize = 0
        Me.BtnIns14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIns14.Location = New System.Drawing.Point(646, 3)
        Me.BtnIns14.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnIns14.Name = "BtnIns14"
        Me.BtnIns14.Size = New System.Drawing.Size(188, 30)
        Me.BtnIns14.TabIndex = 594
        Me.BtnIns14.Text = "ADD E-Mail"
        Me.BtnIns14.UseVisualStyleBackColor = False
        '
        'TxtArroba
        '
        Me.TxtArroba.AcceptsReturn = True
        Me.TxtArroba.BackColor = System.Drawing.Color.White
        Me.TxtArroba.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtArroba.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtArroba.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtArroba.Location = New System.Drawing.Point(383, 34)
        Me.TxtArroba.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtArroba.MaxLength = 50
        Me.TxtArroba.Name = "TxtArroba"
        Me.TxtArroba.ReadOnly = True
        Me.TxtArroba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtArroba.Size = New System.Drawing.Size(37, 30)
        Me.TxtArroba.TabIndex = 590
        Me.TxtArroba.TabStop = False
        Me.TxtArroba.Tag = ""
        Me.TxtArroba.Text = "@"
        Me.TxtArroba.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGMail
        '
        Me.DGMail.AllowUserToAddRows = False
        Me.DGMail.AllowUserToDeleteRows = False
        Me.DGMail.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGMail.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGMail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DGMail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G14Mail, Me.G14Doma, Me.G14MailDom, Me.G14Que, Me.G14Delete})
        Me.DGMail.Location = New System.Drawing.Point(15, 66)
        Me.DGMail.Margin = New System.Windows.Forms.Padding(4)
        Me.DGMail.Name = "DGMail"
        Me.DGMail.ReadOnly = True
        Me.DGMail.RowHeadersWidth = 21
        Me.DGMail.Size = New System.Drawing.Size(819, 152)
        Me.DGMail.TabIndex = 589
        '
        'TxtG14Doma
        '
        Me.TxtG14Doma.AcceptsReturn = True
        Me.TxtG14Doma.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG14Doma.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG14Doma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG14Doma.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG14Doma.Location = New System.Drawing.Point(428, 34)
        Me.TxtG14Doma.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG14Doma.MaxLength = 100
        Me.TxtG14Doma.Name = "TxtG14Doma"
        Me.TxtG14Doma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG14Doma.Size = New System.Drawing.Size(210, 26)
        Me.TxtG14Doma.TabIndex = 3
        Me.TxtG14Doma.Tag = ""
        Me.TxtG14Doma.Text = "gmail.com"
        Me.TxtG14Doma.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG14Mail
        '
        Me.TxtG14Mail.AcceptsReturn = True
        Me.TxtG14Mail.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG14Mail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG14Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG14Mail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG14Mail.Location = New System.Drawing.Point(15, 35)
        Me.TxtG14Mail.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG14Mail.MaxLength = 100
        Me.TxtG14Mail.Name = "TxtG14Mail"
        Me.TxtG14Mail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG14Mail.Size = New System.Drawing.Size(360, 26)
        Me.TxtG14Mail.TabIndex = 1
        Me.TxtG14Mail.Tag = ""
        Me.TxtG14Mail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxG14Que
        '
        Me.BoxG14Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG14Que.Items.AddRange(New Object() {"A - Principal", "P - Personal", "J - Job"})
        Me.BoxG14Que.Location = New System.Drawing.Point(646, 34)
        Me.BoxG14Que.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxG14Que.Name = "BoxG14Que"
        Me.BoxG14Que.Size = New System.Drawing.Size(188, 24)
        Me.BoxG14Que.TabIndex = 586
        '
        'PanelG10
        '
        Me.PanelG10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelG10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelG10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG10.Controls.Add(Me.CbG03Dpt)
        Me.PanelG10.Controls.Add(Me.CBG03Que)
        Me.PanelG10.Controls.Add(Me.BtnIns10)
        Me.PanelG10.Controls.Add(Me.Label23)
        Me.PanelG10.Controls.Add(Me.DGCiaRole)
        Me.PanelG10.Location = New System.Drawing.Point(28, 702)
        Me.PanelG10.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelG10.Name = "PanelG10"
        Me.PanelG10.Size = New System.Drawing.Size(1465, 149)
        Me.PanelG10.TabIndex = 5
        '
        'CbG03Dpt
        '
        Me.CbG03Dpt.DisplayMember = "G03dDptNam"
        Me.CbG03Dpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG03Dpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG03Dpt.Location = New System.Drawing.Point(836, 66)
        Me.CbG03Dpt.Margin = New System.Windows.Forms.Padding(4)
        Me.CbG03Dpt.Name = "CbG03Dpt"
        Me.CbG03Dpt.Size = New System.Drawing.Size(389, 28)
        Me.CbG03Dpt.TabIndex = 632
        Me.CbG03Dpt.ValueMember = "G03dDpt"
        '
        'CBG03Que
        '
        Me.CBG03Que.DisplayMember = "G03qNam"
        Me.CBG03Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBG03Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBG03Que.Location = New System.Drawing.Point(836, 31)
        Me.CBG03Que.Margin = New System.Windows.Forms.Padding(4)
        Me.CBG03Que.Name = "CBG03Que"
        Me.CBG03Que.Size = New System.Drawing.Size(389, 28)
        Me.CBG03Que.TabIndex = 631
        Me.CBG03Que.ValueMember = "G03qNam"
        '
        'BtnIns10
        '
        Me.BtnIns10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIns10.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnIns10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns10.FlatAppearance.BorderSize = 0
        Me.BtnIns10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIns10.Location = New System.Drawing.Point(1309, 21)
        Me.BtnIns10.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnIns10.Name = "BtnIns10"
        Me.BtnIns10.Size = New System.Drawing.Size(133, 49)
        Me.BtnIns10.TabIndex = 1
        Me.BtnIns10.Text = "ADD NEW"
        Me.BtnIns10.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(23, -1)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(1201, 29)
        Me.Label23.TabIndex = 630
        Me.Label23.Text = "Links Person or Clients with the company. Status: ACTIVE or INACTIVE and other pa" &
    "rameters"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGCiaRole
        '
        Me.DGCiaRole.AllowUserToAddRows = False
        Me.DGCiaRole.AllowUserToDeleteRows = False
        Me.DGCiaRole.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCiaRole.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGCiaRole.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCiaRole.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DGCiaRole.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCiaRole.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G10Que, Me.G03qNam, Me.G10Cia, Me.G10Cod, Me.G10Sit, Me.G10Color, Me.G10Dpt, Me.G10Delete, Me.G10Modify})
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGCiaRole.DefaultCellStyle = DataGridViewCellStyle22
        Me.DGCiaRole.Location = New System.Drawing.Point(23, 31)
        Me.DGCiaRole.Margin = New System.Windows.Forms.Padding(4)
        Me.DGCiaRole.Name = "DGCiaRole"
        Me.DGCiaRole.ReadOnly = True
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Info
        Me.DGCiaRole.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.DGCiaRole.Size = New System.Drawing.Size(809, 101)
        Me.DGCiaRole.TabIndex = 3
        '
        'G10Que
        '
        Me.G10Que.DataPropertyName = "G10Que"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Que.DefaultCellStyle = DataGridViewCellStyle25
        Me.G10Que.HeaderText = "Type"
        Me.G10Que.Name = "G10Que"
        Me.G10Que.ReadOnly = True
        Me.G10Que.ToolTipText = "See Type Description"
        Me.G10Que.Width = 40
        '
        'G03qNam
        '
        Me.G03qNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G03qNam.DataPropertyName = "G03qNam"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G03qNam.DefaultCellStyle = DataGridViewCellStyle26
        Me.G03qNam.HeaderText = "Type Descrip."
        Me.G03qNam.Name = "G03qNam"
        Me.G03qNam.ReadOnly = True
        '
        'G10Cia
        '
        Me.G10Cia.DataPropertyName = "G10Cia"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Cia.DefaultCellStyle = DataGridViewCellStyle17
        Me.G10Cia.HeaderText = "Corp."
        Me.G10Cia.Name = "G10Cia"
        Me.G10Cia.ReadOnly = True
        Me.G10Cia.ToolTipText = "Bussines Internal Code Number"
        Me.G10Cia.Width = 40
        '
        'G10Cod
        '
        Me.G10Cod.DataPropertyName = "G10Cod"
        Me.G10Cod.HeaderText = "MyCode"
        Me.G10Cod.Name = "G10Cod"
        Me.G10Cod.ReadOnly = True
        Me.G10Cod.Width = 80
        '
        'G10Sit
        '
        Me.G10Sit.DataPropertyName = "G10Sit"
        Me.G10Sit.HeaderText = "Sit."
        Me.G10Sit.Name = "G10Sit"
        Me.G10Sit.ReadOnly = True
        Me.G10Sit.ToolTipText = "A: Active, R:Ret."
        Me.G10Sit.Width = 30
        '
        'G10Color
        '
        Me.G10Color.DataPropertyName = "G10Color"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Color.DefaultCellStyle = DataGridViewCellStyle18
        Me.G10Color.HeaderText = "Color"
        Me.G10Color.Name = "G10Color"
        Me.G10Color.ReadOnly = True
        Me.G10Color.ToolTipText = "Color Code for Appoint."
        Me.G10Color.Width = 80
        '
        'G10Dpt
        '
        Me.G10Dpt.DataPropertyName = "G10Dpt"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Dpt.DefaultCellStyle = DataGridViewCellStyle19
        Me.G10Dpt.HeaderText = "Dept."
        Me.G10Dpt.Name = "G10Dpt"
        Me.G10Dpt.ReadOnly = True
        Me.G10Dpt.Width = 70
        '
        'G10Delete
        '
        Me.G10Delete.DataPropertyName = "G10Delete"
        Me.G10Delete.HeaderText = ""
        Me.G10Delete.Name = "G10Delete"
        Me.G10Delete.ReadOnly = True
        Me.G10Delete.Text = "Del."
        Me.G10Delete.UseColumnTextForButtonValue = True
        Me.G10Delete.Width = 50
        '
        'G10Modify
        '
        Me.G10Modify.DataPropertyName = "G10Modify"
        Me.G10Modify.HeaderText = ""
        Me.G10Modify.Name = "G10Modify"
        Me.G10Modify.ReadOnly = True
        Me.G10Modify.Text = "Mod."
        Me.G10Modify.UseColumnTextForButtonValue = True
        Me.G10Modify.Width = 50
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.PicCustomer)
        Me.Panel1.Location = New System.Drawing.Point(1503, 24)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 675)
        Me.Panel1.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(4, 6)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(239, 95)
        Me.Label25.TabIndex = 13
        Me.Label25.Text = "My Customers " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Personal Information"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicCustomer
        '
        Me.PicCustomer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicCustomer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicCustomer.Location = New System.Drawing.Point(9, 114)
        Me.PicCustomer.Margin = New System.Windows.Forms.Padding(4)
        Me.PicCustomer.Name = "PicCustomer"
        Me.PicCustomer.Size = New System.Drawing.Size(225, 208)
        Me.PicCustomer.TabIndex = 12
        Me.PicCustomer.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnHistory)
        Me.Panel2.Controls.Add(Me.BtnSalir)
        Me.Panel2.Controls.Add(Me.BtnTeam)
        Me.Panel2.Controls.Add(Me.BtnValidar)
        Me.Panel2.Location = New System.Drawing.Point(1503, 702)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(252, 178)
        Me.Panel2.TabIndex = 7
        '
        'BtnHistory
        '
        Me.BtnHistory.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnHistory.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnHistory.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHistory.FlatAppearance.BorderSize = 0
        Me.BtnHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHistory.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnHistory.Location = New System.Drawing.Point(22, 12)
        Me.BtnHistory.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnHistory.Name = "BtnHistory"
        Me.BtnHistory.Size = New System.Drawing.Size(210, 40)
        Me.BtnHistory.TabIndex = 14
        Me.BtnHistory.Text = "INITIAL EVALUATION"
        Me.BtnHistory.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.DarkRed
        Me.BtnSalir.Location = New System.Drawing.Point(130, 115)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnTeam
        '
        Me.BtnTeam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnTeam.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnTeam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTeam.FlatAppearance.BorderSize = 0
        Me.BtnTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTeam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnTeam.Location = New System.Drawing.Point(22, 63)
        Me.BtnTeam.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnTeam.Name = "BtnTeam"
        Me.BtnTeam.Size = New System.Drawing.Size(210, 40)
        Me.BtnTeam.TabIndex = 2
        Me.BtnTeam.Text = "TEAM INSURANCE"
        Me.BtnTeam.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnValidar.FlatAppearance.BorderSize = 0
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.DarkRed
        Me.BtnValidar.Location = New System.Drawing.Point(22, 115)
        Me.BtnValidar.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(100, 30)
        Me.BtnValidar.TabIndex = 1
        Me.BtnValidar.Text = "REFRESH"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'PanelG11
        '
        Me.PanelG11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelG11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelG11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG11.Controls.Add(Me.TxtG11Gru)
        Me.PanelG11.Controls.Add(Me.Label24)
        Me.PanelG11.Controls.Add(Me.BtnDel11)
        Me.PanelG11.Controls.Add(Me.LblTitulo1)
        Me.PanelG11.Controls.Add(Me.BtnIns11)
        Me.PanelG11.Controls.Add(Me.TxtG11BusNam)
        Me.PanelG11.Controls.Add(Me.LblBusiness)
        Me.PanelG11.Controls.Add(Me.PanelPersonal)
        Me.PanelG11.Location = New System.Drawing.Point(28, 24)
        Me.PanelG11.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelG11.Name = "PanelG11"
        Me.PanelG11.Size = New System.Drawing.Size(1465, 174)
        Me.PanelG11.TabIndex = 1
        '
        'TxtG11Gru
        '
        Me.TxtG11Gru.AcceptsReturn = True
        Me.TxtG11Gru.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Gru.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11Gru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Gru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11Gru.Location = New System.Drawing.Point(1073, 38)
        Me.TxtG11Gru.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11Gru.MaxLength = 4
        Me.TxtG11Gru.Name = "TxtG11Gru"
        Me.TxtG11Gru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11Gru.Size = New System.Drawing.Size(92, 26)
        Me.TxtG11Gru.TabIndex = 554
        Me.TxtG11Gru.Tag = ""
        Me.TxtG11Gru.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(1072, 6)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 29)
        Me.Label24.TabIndex = 553
        Me.Label24.Text = "Group:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDel11
        '
        Me.BtnDel11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnDel11.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnDel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDel11.FlatAppearance.BorderSize = 0
        Me.BtnDel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDel11.Location = New System.Drawing.Point(1309, 95)
        Me.BtnDel11.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnDel11.Name = "BtnDel11"
        Me.BtnDel11.Size = New System.Drawing.Size(133, 49)
        Me.BtnDel11.TabIndex = 12
        Me.BtnDel11.Text = "DELETE"
        Me.BtnDel11.UseVisualStyleBackColor = False
        '
        'LblTitulo1
        '
        Me.LblTitulo1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitulo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTitulo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo1.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo1.Location = New System.Drawing.Point(23, 6)
        Me.LblTitulo1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTitulo1.Name = "LblTitulo1"
        Me.LblTitulo1.Size = New System.Drawing.Size(1041, 29)
        Me.LblTitulo1.TabIndex = 549
        Me.LblTitulo1.Text = "Personal information of people (Staff and Customers) or companies" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LblTitulo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnIns11
        '
        Me.BtnIns11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIns11.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnIns11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns11.FlatAppearance.BorderSize = 0
        Me.BtnIns11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIns11.Location = New System.Drawing.Point(1309, 27)
        Me.BtnIns11.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnIns11.Name = "BtnIns11"
        Me.BtnIns11.Size = New System.Drawing.Size(133, 49)
        Me.BtnIns11.TabIndex = 11
        Me.BtnIns11.Text = "ADD NEW"
        Me.BtnIns11.UseVisualStyleBackColor = False
        '
        'TxtG11BusNam
        '
        Me.TxtG11BusNam.AcceptsReturn = True
        Me.TxtG11BusNam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11BusNam.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG11BusNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11BusNam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG11BusNam.Location = New System.Drawing.Point(184, 38)
        Me.TxtG11BusNam.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtG11BusNam.MaxLength = 30
        Me.TxtG11BusNam.Name = "TxtG11BusNam"
        Me.TxtG11BusNam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG11BusNam.Size = New System.Drawing.Size(879, 26)
        Me.TxtG11BusNam.TabIndex = 0
        Me.TxtG11BusNam.Tag = ""
        '
        'LblBusiness
        '
        Me.LblBusiness.BackColor = System.Drawing.Color.LightGray
        Me.LblBusiness.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblBusiness.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBusiness.ForeColor = System.Drawing.Color.Black
        Me.LblBusiness.Location = New System.Drawing.Point(23, 37)
        Me.LblBusiness.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblBusiness.Name = "LblBusiness"
        Me.LblBusiness.Size = New System.Drawing.Size(159, 29)
        Me.LblBusiness.TabIndex = 552
        Me.LblBusiness.Text = "Business Name: "
        Me.LblBusiness.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.LightGray
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(15, 4)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(360, 29)
        Me.Label12.TabIndex = 595
        Me.Label12.Text = "E-Mail Name"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightGray
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(428, 4)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(210, 29)
        Me.Label16.TabIndex = 596
        Me.Label16.Text = "E-Mail Domain"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G14Mail
        '
        Me.G14Mail.DataPropertyName = "G14Mail"
        Me.G14Mail.HeaderText = "E-Mail"
        Me.G14Mail.Name = "G14Mail"
        Me.G14Mail.ReadOnly = True
        Me.G14Mail.Width = 250
        '
        'G14Doma
        '
        Me.G14Doma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G14Doma.DataPropertyName = "G14Doma"
        Me.G14Doma.HeaderText = "Domain"
        Me.G14Doma.Name = "G14Doma"
        Me.G14Doma.ReadOnly = True
        '
        'G14MailDom
        '
        Me.G14MailDom.DataPropertyName = "G14MailDom"
        Me.G14MailDom.HeaderText = "E-MAIL"
        Me.G14MailDom.Name = "G14MailDom"
        Me.G14MailDom.ReadOnly = True
        Me.G14MailDom.Visible = False
        '
        'G14Que
        '
        Me.G14Que.DataPropertyName = "G14Que"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G14Que.DefaultCellStyle = DataGridViewCellStyle27
        Me.G14Que.HeaderText = "Type"
        Me.G14Que.Name = "G14Que"
        Me.G14Que.ReadOnly = True
        Me.G14Que.ToolTipText = "P:Personal, W:Work / Job"
        Me.G14Que.Width = 50
        '
        'G14Delete
        '
        Me.G14Delete.DataPropertyName = "G14Delete"
        Me.G14Delete.HeaderText = ""
        Me.G14Delete.Name = "G14Delete"
        Me.G14Delete.ReadOnly = True
        Me.G14Delete.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.G14Delete.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.G14Delete.Text = "Delete"
        Me.G14Delete.UseColumnTextForButtonValue = True
        Me.G14Delete.Width = 70
        '
        'Ge1101a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1777, 899)
        Me.Controls.Add(Me.PanelG11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelG10)
        Me.Controls.Add(Me.PanelG14)
        Me.Controls.Add(Me.PanelG13)
        Me.Controls.Add(Me.PanelG12)
        Me.Controls.Add(Me.TxtMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Ge1101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1101a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPersonal.ResumeLayout(False)
        Me.PanelPersonal.PerformLayout()
        Me.PanelG12.ResumeLayout(False)
        Me.PanelG12.PerformLayout()
        Me.PanelG13.ResumeLayout(False)
        Me.PanelG13.PerformLayout()
        CType(Me.DGPhones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelG14.ResumeLayout(False)
        Me.PanelG14.PerformLayout()
        CType(Me.DGMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelG10.ResumeLayout(False)
        CType(Me.DGCiaRole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PicCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.PanelG11.ResumeLayout(False)
        Me.PanelG11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
