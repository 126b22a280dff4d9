<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MenuClinic
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuClinic))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabelEvdevia = New System.Windows.Forms.LinkLabel()
        Me.DGMemos = New System.Windows.Forms.DataGridView()
        Me.TxtSistema = New System.Windows.Forms.TextBox()
        Me.LinkLabelLanmedex = New System.Windows.Forms.LinkLabel()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.PicUser = New System.Windows.Forms.PictureBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        Me.MenuApp = New System.Windows.Forms.MenuStrip()
        Me.MenuAppVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerAtt = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1906b1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1909b = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1909c = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1901k2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1906c = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1906d = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1906a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppWrk = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppGe1901 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuAppGe1908d = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuAppGe1931a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppPay = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppGe2901a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppGe2902a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppGe2921a = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuAppGe3001a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAppVerGe1906b2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInv = New System.Windows.Forms.MenuStrip()
        Me.MenuInvVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInvMod = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuInvIn3301a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCus = New System.Windows.Forms.MenuStrip()
        Me.MenuCusVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusVerCus = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusVerAtt = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusVerEmp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusWrk = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusGe1001 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuEvaluations = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusGe1826a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusGe1801a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCusPaFolder_a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BntEnter = New System.Windows.Forms.Button()
        Me.MenuCxC = New System.Windows.Forms.MenuStrip()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CxC_BalancesDeCuentasPorCobrar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1106a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1106c = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuCxC_Cc1106b = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1107a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1112a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1112c = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CxC_Cobranza_Menu = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1206a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1208a = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkWithReceivableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1101a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cobranza = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuCxC_Cc1201a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuPar = New System.Windows.Forms.MenuStrip()
        Me.MenuParVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParVerGe2006a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParVerIn0506a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParVerGe1806a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParVerPa0406a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParVerPa0101a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParMod = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParModGe2001a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParModGe0301d = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParModGe1991t = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParModGe1991l = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParIn0501a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuParCc8201a = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureLanmedex = New System.Windows.Forms.PictureBox()
        Me.PicLogoCia = New System.Windows.Forms.PictureBox()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblDiaT = New System.Windows.Forms.Label()
        Me.LblDiaD = New System.Windows.Forms.Label()
        Me.LblDiaH = New System.Windows.Forms.Label()
        Me.DtpWeekFin = New System.Windows.Forms.DateTimePicker()
        Me.DtpWeekIni = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DtpFechaHoy = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtAGENro = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCIANro = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.DGMemos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu.SuspendLayout()
        CType(Me.PicUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuApp.SuspendLayout()
        Me.MenuInv.SuspendLayout()
        Me.MenuCus.SuspendLayout()
        Me.MenuCxC.SuspendLayout()
        Me.MenuPar.SuspendLayout()
        CType(Me.PictureLanmedex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogoCia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LinkLabelEvdevia)
        Me.Panel1.Controls.Add(Me.DGMemos)
        Me.Panel1.Controls.Add(Me.TxtSistema)
        Me.Panel1.Controls.Add(Me.LinkLabelLanmedex)
        Me.Panel1.Controls.Add(Me.BntEnter)
        Me.Panel1.Controls.Add(Me.PanelMenu)
        Me.Panel1.Controls.Add(Me.PictureLanmedex)
        Me.Panel1.Controls.Add(Me.PicLogoCia)
        Me.Panel1.Location = New System.Drawing.Point(27, 124)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1103, 542)
        Me.Panel1.TabIndex = 0
        '
        'LinkLabelEvdevia
        '
        Me.LinkLabelEvdevia.AutoSize = True
        Me.LinkLabelEvdevia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelEvdevia.LinkColor = System.Drawing.Color.CadetBlue
        Me.LinkLabelEvdevia.Location = New System.Drawing.Point(903, 402)
        Me.LinkLabelEvdevia.Name = "LinkLabelEvdevia"
        Me.LinkLabelEvdevia.Size = New System.Drawing.Size(172, 16)
        Me.LinkLabelEvdevia.TabIndex = 132
        Me.LinkLabelEvdevia.TabStop = True
        Me.LinkLabelEvdevia.Text = "www.practice.example"
        '
        'DGMemos
        '
        Me.DGMemos.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGMemos.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DGMemos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMemos.Location = New System.Drawing.Point(874, 13)
        Me.DGMemos.Name = "DGMemos"
        Me.DGMemos.Size = New System.Drawing.Size(208, 244)
        Me.DGMemos.TabIndex = 131
        '
        'TxtSistema
        '
        Me.TxtSistema.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSistema.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtSistema.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSistema.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSistema.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtSistema.Location = New System.Drawing.Point(34, 490)
        Me.TxtSistema.Name = "TxtSistema"
        Me.TxtSistema.ReadOnly = True
        Me.TxtSistema.Size = New System.Drawing.Size(837, 13)
        Me.TxtSistema.TabIndex = 130
        Me.TxtSistema.TabStop = False
        Me.TxtSistema.Text = "Version and Server"
        '
        'LinkLabelLanmedex
        '
        Me.LinkLabelLanmedex.AutoSize = True
        Me.LinkLabelLanmedex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabelLanmedex.LinkColor = System.Drawing.Color.CadetBlue
        Me.LinkLabelLanmedex.Location = New System.Drawing.Point(909, 489)
        Me.LinkLabelLanmedex.Name = "LinkLabelLanmedex"
        Me.LinkLabelLanmedex.Size = New System.Drawing.Size(146, 16)
        Me.LinkLabelLanmedex.TabIndex = 129
        Me.LinkLabelLanmedex.TabStop = True
        Me.LinkLabelLanmedex.Text = "www.vendor.example"
        '
        'PanelMenu
        '
        Me.PanelMenu.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelMenu.Controls.Add(Me.PicUser)
        Me.PanelMenu.Controls.Add(Me.LblInfo)
        Me.PanelMenu.Controls.Add(Me.MenuApp)
        Me.PanelMenu.Controls.Add(Me.MenuInv)
        Me.PanelMenu.Controls.Add(Me.MenuCus)
        Me.PanelMenu.Controls.Add(Me.Label12)
        Me.PanelMenu.Controls.Add(Me.Label11)
        Me.PanelMenu.Controls.Add(Me.Label10)
        Me.PanelMenu.Controls.Add(Me.Label9)
        Me.PanelMenu.Controls.Add(Me.Label4)
        Me.PanelMenu.Controls.Add(Me.Label5)
        Me.PanelMenu.Controls.Add(Me.BtnExit)
        Me.PanelMenu.Controls.Add(Me.MenuCxC)
        Me.PanelMenu.Controls.Add(Me.MenuPar)
        Me.PanelMenu.Location = New System.Drawing.Point(27, 13)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(839, 474)
        Me.PanelMenu.TabIndex = 0
        '
        'PicUser
        '
        Me.PicUser.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PicUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicUser.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicUser.ErrorImage = Nothing
        Me.PicUser.Location = New System.Drawing.Point(697, 334)
        Me.PicUser.Name = "PicUser"
        Me.PicUser.Size = New System.Drawing.Size(135, 135)
        Me.PicUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicUser.TabIndex = 147
        Me.PicUser.TabStop = False
        '
        'LblInfo
        '
        Me.LblInfo.BackColor = System.Drawing.Color.Gainsboro
        Me.LblInfo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.Location = New System.Drawing.Point(11, 323)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(339, 103)
        Me.LblInfo.TabIndex = 146
        Me.LblInfo.Text = "Jun-28 Updated" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1. Evaluations. (Ready)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Goals in each Appoinmet (Ready)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3. Please Verify Text. Doc. in each App."
        Me.LblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuApp
        '
        Me.MenuApp.AutoSize = False
        Me.MenuApp.BackColor = System.Drawing.Color.Transparent
        Me.MenuApp.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuApp.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuApp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAppVer, Me.MenuAppWrk, Me.MenuAppPay, Me.MenuAppVerGe1906b2})
        Me.MenuApp.Location = New System.Drawing.Point(196, 121)
        Me.MenuApp.Name = "MenuApp"
        Me.MenuApp.Size = New System.Drawing.Size(630, 40)
        Me.MenuApp.TabIndex = 12
        Me.MenuApp.Text = "MenuStrip4"
        '
        'MenuAppVer
        '
        Me.MenuAppVer.AutoSize = False
        Me.MenuAppVer.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuAppVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAppVerAtt, Me.MenuAppVerGe1906c, Me.MenuAppVerGe1906d, Me.MenuAppVerGe1906a})
        Me.MenuAppVer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuAppVer.Name = "MenuAppVer"
        Me.MenuAppVer.Size = New System.Drawing.Size(150, 40)
        Me.MenuAppVer.Text = "View"
        '
        'MenuAppVerAtt
        '
        Me.MenuAppVerAtt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAppVerGe1906b1, Me.MenuAppVerGe1909b, Me.MenuAppVerGe1909c, Me.MenuAppVerGe1901k2})
        Me.MenuAppVerAtt.Name = "MenuAppVerAtt"
        Me.MenuAppVerAtt.Size = New System.Drawing.Size(196, 22)
        Me.MenuAppVerAtt.Text = "App. by Attendants"
        '
        'MenuAppVerGe1906b1
        '
        Me.MenuAppVerGe1906b1.Name = "MenuAppVerGe1906b1"
        Me.MenuAppVerGe1906b1.Size = New System.Drawing.Size(262, 22)
        Me.MenuAppVerGe1906b1.Text = "App. by Attendants"
        '
        'MenuAppVerGe1909b
        '
        Me.MenuAppVerGe1909b.Name = "MenuAppVerGe1909b"
        Me.MenuAppVerGe1909b.Size = New System.Drawing.Size(262, 22)
        Me.MenuAppVerGe1909b.Text = "App. by Dpt and Color Fmto:1"
        '
        'MenuAppVerGe1909c
        '
        Me.MenuAppVerGe1909c.Name = "MenuAppVerGe1909c"
        Me.MenuAppVerGe1909c.Size = New System.Drawing.Size(262, 22)
        Me.MenuAppVerGe1909c.Text = "App. by Dpt and Color Fmto:2"
        '
        'MenuAppVerGe1901k2
        '
        Me.MenuAppVerGe1901k2.Name = "MenuAppVerGe1901k2"
        Me.MenuAppVerGe1901k2.Size = New System.Drawing.Size(262, 22)
        Me.MenuAppVerGe1901k2.Text = "Attendants Time Unavailable"
        '
        'MenuAppVerGe1906c
        '
        Me.MenuAppVerGe1906c.Name = "MenuAppVerGe1906c"
        Me.MenuAppVerGe1906c.Size = New System.Drawing.Size(196, 22)
        Me.MenuAppVerGe1906c.Text = "App. by Customers"
        '
        'MenuAppVerGe1906d
        '
        Me.MenuAppVerGe1906d.Name = "MenuAppVerGe1906d"
        Me.MenuAppVerGe1906d.Size = New System.Drawing.Size(196, 22)
        Me.MenuAppVerGe1906d.Text = "App. by Cus./Att."
        '
        'MenuAppVerGe1906a
        '
        Me.MenuAppVerGe1906a.Name = "MenuAppVerGe1906a"
        Me.MenuAppVerGe1906a.Size = New System.Drawing.Size(196, 22)
        Me.MenuAppVerGe1906a.Text = "App. by IDE"
        '
        'MenuAppWrk
        '
        Me.MenuAppWrk.AutoSize = False
        Me.MenuAppWrk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuAppWrk.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAppGe1901, Me.ToolStripSeparator3, Me.MenuAppGe1908d, Me.ToolStripSeparator4, Me.MenuAppGe1931a})
        Me.MenuAppWrk.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuAppWrk.Name = "MenuAppWrk"
        Me.MenuAppWrk.Size = New System.Drawing.Size(160, 40)
        Me.MenuAppWrk.Text = "Work with Appoint."
        '
        'MenuAppGe1901
        '
        Me.MenuAppGe1901.Name = "MenuAppGe1901"
        Me.MenuAppGe1901.Size = New System.Drawing.Size(266, 22)
        Me.MenuAppGe1901.Text = "Appointments: New and Mod."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(263, 6)
        '
        'MenuAppGe1908d
        '
        Me.MenuAppGe1908d.Name = "MenuAppGe1908d"
        Me.MenuAppGe1908d.Size = New System.Drawing.Size(266, 22)
        Me.MenuAppGe1908d.Text = "Appointments: Today's Service"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(263, 6)
        '
        'MenuAppGe1931a
        '
        Me.MenuAppGe1931a.Name = "MenuAppGe1931a"
        Me.MenuAppGe1931a.Size = New System.Drawing.Size(266, 22)
        Me.MenuAppGe1931a.Text = "Appointments: Rate "
        '
        'MenuAppPay
        '
        Me.MenuAppPay.AutoSize = False
        Me.MenuAppPay.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuAppPay.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAppGe2901a, Me.MenuAppGe2902a, Me.MenuAppGe2921a, Me.ToolStripSeparator2, Me.MenuAppGe3001a})
        Me.MenuAppPay.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuAppPay.Name = "MenuAppPay"
        Me.MenuAppPay.Size = New System.Drawing.Size(150, 40)
        Me.MenuAppPay.Text = "Appointments To PayRoll"
        '
        'MenuAppGe2901a
        '
        Me.MenuAppGe2901a.Name = "MenuAppGe2901a"
        Me.MenuAppGe2901a.Size = New System.Drawing.Size(302, 22)
        Me.MenuAppGe2901a.Text = "PayRoll: Export Appointments"
        '
        'MenuAppGe2902a
        '
        Me.MenuAppGe2902a.Name = "MenuAppGe2902a"
        Me.MenuAppGe2902a.Size = New System.Drawing.Size(302, 22)
        Me.MenuAppGe2902a.Text = "PayRoll: Week in Process"
        '
        'MenuAppGe2921a
        '
        Me.MenuAppGe2921a.Name = "MenuAppGe2921a"
        Me.MenuAppGe2921a.Size = New System.Drawing.Size(302, 22)
        Me.MenuAppGe2921a.Text = "PayRoll: Weekly Summary"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(299, 6)
        '
        'MenuAppGe3001a
        '
        Me.MenuAppGe3001a.Name = "MenuAppGe3001a"
        Me.MenuAppGe3001a.Size = New System.Drawing.Size(302, 22)
        Me.MenuAppGe3001a.Text = "PayRoll: Rate by Attendants (Parameters)"
        '
        'MenuAppVerGe1906b2
        '
        Me.MenuAppVerGe1906b2.AutoSize = False
        Me.MenuAppVerGe1906b2.BackColor = System.Drawing.Color.LightPink
        Me.MenuAppVerGe1906b2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuAppVerGe1906b2.Name = "MenuAppVerGe1906b2"
        Me.MenuAppVerGe1906b2.Size = New System.Drawing.Size(150, 40)
        Me.MenuAppVerGe1906b2.Text = "My Appointments"
        '
        'MenuInv
        '
        Me.MenuInv.AutoSize = False
        Me.MenuInv.BackColor = System.Drawing.Color.Transparent
        Me.MenuInv.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuInv.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuInv.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuInv.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuInvVer, Me.MenuInvMod})
        Me.MenuInv.Location = New System.Drawing.Point(196, 171)
        Me.MenuInv.Name = "MenuInv"
        Me.MenuInv.Size = New System.Drawing.Size(630, 40)
        Me.MenuInv.TabIndex = 13
        Me.MenuInv.Text = "MenuStrip3"
        '
        'MenuInvVer
        '
        Me.MenuInvVer.AutoSize = False
        Me.MenuInvVer.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuInvVer.Name = "MenuInvVer"
        Me.MenuInvVer.Size = New System.Drawing.Size(150, 40)
        Me.MenuInvVer.Text = "View"
        '
        'MenuInvMod
        '
        Me.MenuInvMod.AutoSize = False
        Me.MenuInvMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuInvMod.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuInvIn3301a})
        Me.MenuInvMod.Name = "MenuInvMod"
        Me.MenuInvMod.Size = New System.Drawing.Size(160, 40)
        Me.MenuInvMod.Text = "Work with Invoices"
        '
        'MenuInvIn3301a
        '
        Me.MenuInvIn3301a.Name = "MenuInvIn3301a"
        Me.MenuInvIn3301a.Size = New System.Drawing.Size(157, 22)
        Me.MenuInvIn3301a.Text = "New Invoices"
        '
        'MenuCus
        '
        Me.MenuCus.AutoSize = False
        Me.MenuCus.BackColor = System.Drawing.Color.Transparent
        Me.MenuCus.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuCus.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuCus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCusVer, Me.MenuCusWrk})
        Me.MenuCus.Location = New System.Drawing.Point(196, 71)
        Me.MenuCus.Name = "MenuCus"
        Me.MenuCus.Size = New System.Drawing.Size(630, 40)
        Me.MenuCus.TabIndex = 11
        Me.MenuCus.Text = "MenuStrip3"
        '
        'MenuCusVer
        '
        Me.MenuCusVer.AutoSize = False
        Me.MenuCusVer.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuCusVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCusVerCus, Me.MenuCusVerAtt, Me.MenuCusVerEmp})
        Me.MenuCusVer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuCusVer.Name = "MenuCusVer"
        Me.MenuCusVer.Size = New System.Drawing.Size(150, 40)
        Me.MenuCusVer.Text = "View"
        '
        'MenuCusVerCus
        '
        Me.MenuCusVerCus.Name = "MenuCusVerCus"
        Me.MenuCusVerCus.Size = New System.Drawing.Size(152, 22)
        Me.MenuCusVerCus.Text = "Customers"
        '
        'MenuCusVerAtt
        '
        Me.MenuCusVerAtt.Name = "MenuCusVerAtt"
        Me.MenuCusVerAtt.Size = New System.Drawing.Size(152, 22)
        Me.MenuCusVerAtt.Text = "Profesionals"
        '
        'MenuCusVerEmp
        '
        Me.MenuCusVerEmp.Name = "MenuCusVerEmp"
        Me.MenuCusVerEmp.Size = New System.Drawing.Size(152, 22)
        Me.MenuCusVerEmp.Text = "Employers"
        '
        'MenuCusWrk
        '
        Me.MenuCusWrk.AutoSize = False
        Me.MenuCusWrk.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuCusWrk.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCusGe1001, Me.MenuEvaluations})
        Me.MenuCusWrk.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuCusWrk.Name = "MenuCusWrk"
        Me.MenuCusWrk.Size = New System.Drawing.Size(160, 40)
        Me.MenuCusWrk.Text = "Work with Customers"
        '
        'MenuCusGe1001
        '
        Me.MenuCusGe1001.Name = "MenuCusGe1001"
        Me.MenuCusGe1001.Size = New System.Drawing.Size(282, 22)
        Me.MenuCusGe1001.Text = "Add/Mod Customers Information"
        '
        'MenuEvaluations
        '
        Me.MenuEvaluations.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCusGe1826a, Me.MenuCusGe1801a, Me.MenuCusPaFolder_a})
        Me.MenuEvaluations.Name = "MenuEvaluations"
        Me.MenuEvaluations.Size = New System.Drawing.Size(282, 22)
        Me.MenuEvaluations.Text = "Customers Initial Evaluation"
        '
        'MenuCusGe1826a
        '
        Me.MenuCusGe1826a.Name = "MenuCusGe1826a"
        Me.MenuCusGe1826a.Size = New System.Drawing.Size(335, 22)
        Me.MenuCusGe1826a.Text = "Add / Mod Initial Evaluation and Goals"
        '
        'MenuCusGe1801a
        '
        Me.MenuCusGe1801a.Name = "MenuCusGe1801a"
        Me.MenuCusGe1801a.Size = New System.Drawing.Size(335, 22)
        Me.MenuCusGe1801a.Text = "Therapies Titles for Documents and Goals"
        '
        'MenuCusPaFolder_a
        '
        Me.MenuCusPaFolder_a.Name = "MenuCusPaFolder_a"
        Me.MenuCusPaFolder_a.Size = New System.Drawing.Size(335, 22)
        Me.MenuCusPaFolder_a.Text = "View Folders"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label12.Location = New System.Drawing.Point(11, 270)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 41)
        Me.Label12.TabIndex = 145
        Me.Label12.Text = "PARAMETERS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AND OTHERS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label11.Location = New System.Drawing.Point(10, 220)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(175, 41)
        Me.Label11.TabIndex = 144
        Me.Label11.Text = "ACCOUNTS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RECEIVABLE"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label10.Location = New System.Drawing.Point(10, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(175, 41)
        Me.Label10.TabIndex = 143
        Me.Label10.Text = "INVOICES"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label9.Location = New System.Drawing.Point(10, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(175, 41)
        Me.Label9.TabIndex = 142
        Me.Label9.Text = "APPOINTMENTS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 41)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "CUSTOMERS AND EMPLOYERS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 41)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "MENU"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(732, 3)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(100, 40)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BntEnter
        '
        Me.BntEnter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BntEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BntEnter.FlatAppearance.BorderSize = 0
        Me.BntEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BntEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BntEnter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BntEnter.Location = New System.Drawing.Point(640, 18)
        Me.BntEnter.Name = "BntEnter"
        Me.BntEnter.Size = New System.Drawing.Size(100, 40)
        Me.BntEnter.TabIndex = 1
        Me.BntEnter.Text = "ENTER"
        Me.BntEnter.UseVisualStyleBackColor = False
        '
        'MenuCxC
        '
        Me.MenuCxC.AutoSize = False
        Me.MenuCxC.BackColor = System.Drawing.Color.Transparent
        Me.MenuCxC.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuCxC.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuCxC.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.WorkWithReceivableToolStripMenuItem, Me.MenuCxC_Cobranza})
        Me.MenuCxC.Location = New System.Drawing.Point(196, 221)
        Me.MenuCxC.Name = "MenuCxC"
        Me.MenuCxC.Size = New System.Drawing.Size(630, 40)
        Me.MenuCxC.TabIndex = 14
        Me.MenuCxC.Text = "MenuStrip1"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.AutoSize = False
        Me.ViewToolStripMenuItem.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CxC_BalancesDeCuentasPorCobrar, Me.ToolStripSeparator5, Me.CxC_Cobranza_Menu})
        Me.ViewToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(150, 40)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'CxC_BalancesDeCuentasPorCobrar
        '
        Me.CxC_BalancesDeCuentasPorCobrar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCxC_Cc1106a, Me.MenuCxC_Cc1106c, Me.ToolStripSeparator1, Me.MenuCxC_Cc1106b, Me.MenuCxC_Cc1107a, Me.MenuCxC_Cc1112a, Me.MenuCxC_Cc1112c})
        Me.CxC_BalancesDeCuentasPorCobrar.Name = "CxC_BalancesDeCuentasPorCobrar"
        Me.CxC_BalancesDeCuentasPorCobrar.Size = New System.Drawing.Size(271, 22)
        Me.CxC_BalancesDeCuentasPorCobrar.Text = "Balances de Cuentas por Cobrar"
        '
        'MenuCxC_Cc1106a
        '
        Me.MenuCxC_Cc1106a.Name = "MenuCxC_Cc1106a"
        Me.MenuCxC_Cc1106a.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1106a.Text = "Balance de Saldos a la Fecha (Resumen)"
        '
        'MenuCxC_Cc1106c
        '
        Me.MenuCxC_Cc1106c.Name = "MenuCxC_Cc1106c"
        Me.MenuCxC_Cc1106c.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1106c.Text = "Balance de Saldos a la Fecha (Detallado)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(322, 6)
        '
        'MenuCxC_Cc1106b
        '
        Me.MenuCxC_Cc1106b.Name = "MenuCxC_Cc1106b"
        Me.MenuCxC_Cc1106b.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1106b.Text = "Documentos de Cuentas por Cobrar"
        '
        'MenuCxC_Cc1107a
        '
        Me.MenuCxC_Cc1107a.Name = "MenuCxC_Cc1107a"
        Me.MenuCxC_Cc1107a.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1107a.Text = "Facturas Pendientes de Pago"
        '
        'MenuCxC_Cc1112a
        '
        Me.MenuCxC_Cc1112a.Name = "MenuCxC_Cc1112a"
        Me.MenuCxC_Cc1112a.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1112a.Text = "Estado de Cuenta por FACTURAS"
        '
        'MenuCxC_Cc1112c
        '
        Me.MenuCxC_Cc1112c.Name = "MenuCxC_Cc1112c"
        Me.MenuCxC_Cc1112c.Size = New System.Drawing.Size(325, 22)
        Me.MenuCxC_Cc1112c.Text = "Estado de Cuenta por SERVICIO"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(268, 6)
        '
        'CxC_Cobranza_Menu
        '
        Me.CxC_Cobranza_Menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCxC_Cc1206a, Me.MenuCxC_Cc1208a})
        Me.CxC_Cobranza_Menu.Name = "CxC_Cobranza_Menu"
        Me.CxC_Cobranza_Menu.Size = New System.Drawing.Size(271, 22)
        Me.CxC_Cobranza_Menu.Text = "Cobranza"
        '
        'MenuCxC_Cc1206a
        '
        Me.MenuCxC_Cc1206a.Name = "MenuCxC_Cc1206a"
        Me.MenuCxC_Cc1206a.Size = New System.Drawing.Size(213, 22)
        Me.MenuCxC_Cc1206a.Text = "Registros de Cobranza"
        '
        'MenuCxC_Cc1208a
        '
        Me.MenuCxC_Cc1208a.Name = "MenuCxC_Cc1208a"
        Me.MenuCxC_Cc1208a.Size = New System.Drawing.Size(213, 22)
        Me.MenuCxC_Cc1208a.Text = "Resumen de Cobranza"
        '
        'WorkWithReceivableToolStripMenuItem
        '
        Me.WorkWithReceivableToolStripMenuItem.AutoSize = False
        Me.WorkWithReceivableToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.WorkWithReceivableToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCxC_Cc1101a})
        Me.WorkWithReceivableToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WorkWithReceivableToolStripMenuItem.Name = "WorkWithReceivableToolStripMenuItem"
        Me.WorkWithReceivableToolStripMenuItem.Size = New System.Drawing.Size(160, 40)
        Me.WorkWithReceivableToolStripMenuItem.Text = "Documentos de CxC"
        '
        'MenuCxC_Cc1101a
        '
        Me.MenuCxC_Cc1101a.Name = "MenuCxC_Cc1101a"
        Me.MenuCxC_Cc1101a.Size = New System.Drawing.Size(200, 22)
        Me.MenuCxC_Cc1101a.Text = "Add New Document"
        '
        'MenuCxC_Cobranza
        '
        Me.MenuCxC_Cobranza.AutoSize = False
        Me.MenuCxC_Cobranza.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuCxC_Cobranza.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuCxC_Cc1201a})
        Me.MenuCxC_Cobranza.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuCxC_Cobranza.Name = "MenuCxC_Cobranza"
        Me.MenuCxC_Cobranza.Size = New System.Drawing.Size(150, 40)
        Me.MenuCxC_Cobranza.Text = "Cobranza"
        '
        'MenuCxC_Cc1201a
        '
        Me.MenuCxC_Cc1201a.Name = "MenuCxC_Cc1201a"
        Me.MenuCxC_Cc1201a.Size = New System.Drawing.Size(207, 22)
        Me.MenuCxC_Cc1201a.Text = "Registro de Cobranza"
        '
        'MenuPar
        '
        Me.MenuPar.AutoSize = False
        Me.MenuPar.BackColor = System.Drawing.Color.Transparent
        Me.MenuPar.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuPar.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuPar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuParVer, Me.MenuParMod})
        Me.MenuPar.Location = New System.Drawing.Point(196, 271)
        Me.MenuPar.Name = "MenuPar"
        Me.MenuPar.Size = New System.Drawing.Size(630, 40)
        Me.MenuPar.TabIndex = 19
        Me.MenuPar.Text = "MenuStrip2"
        '
        'MenuParVer
        '
        Me.MenuParVer.AutoSize = False
        Me.MenuParVer.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MenuParVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuParVerGe2006a, Me.MenuParVerIn0506a, Me.MenuParVerGe1806a, Me.MenuParVerPa0406a, Me.MenuParVerPa0101a})
        Me.MenuParVer.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuParVer.Name = "MenuParVer"
        Me.MenuParVer.Size = New System.Drawing.Size(150, 40)
        Me.MenuParVer.Text = "View"
        '
        'MenuParVerGe2006a
        '
        Me.MenuParVerGe2006a.Name = "MenuParVerGe2006a"
        Me.MenuParVerGe2006a.Size = New System.Drawing.Size(389, 22)
        Me.MenuParVerGe2006a.Text = "Transactions by App."
        '
        'MenuParVerIn0506a
        '
        Me.MenuParVerIn0506a.Name = "MenuParVerIn0506a"
        Me.MenuParVerIn0506a.Size = New System.Drawing.Size(389, 22)
        Me.MenuParVerIn0506a.Text = "Transactions by Accounts Receibables and Invoices"
        '
        'MenuParVerGe1806a
        '
        Me.MenuParVerGe1806a.Name = "MenuParVerGe1806a"
        Me.MenuParVerGe1806a.Size = New System.Drawing.Size(389, 22)
        Me.MenuParVerGe1806a.Text = "Therapies Documents"
        '
        'MenuParVerPa0406a
        '
        Me.MenuParVerPa0406a.Name = "MenuParVerPa0406a"
        Me.MenuParVerPa0406a.Size = New System.Drawing.Size(389, 22)
        Me.MenuParVerPa0406a.Text = "Users Connected"
        '
        'MenuParVerPa0101a
        '
        Me.MenuParVerPa0101a.Name = "MenuParVerPa0101a"
        Me.MenuParVerPa0101a.Size = New System.Drawing.Size(389, 22)
        Me.MenuParVerPa0101a.Text = "Systems Information"
        '
        'MenuParMod
        '
        Me.MenuParMod.AutoSize = False
        Me.MenuParMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuParMod.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuParModGe2001a, Me.MenuParModGe0301d, Me.MenuParModGe1991t, Me.MenuParModGe1991l, Me.MenuParIn0501a, Me.MenuParCc8201a})
        Me.MenuParMod.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuParMod.Name = "MenuParMod"
        Me.MenuParMod.Size = New System.Drawing.Size(160, 40)
        Me.MenuParMod.Text = "Add/Mod Parameters"
        '
        'MenuParModGe2001a
        '
        Me.MenuParModGe2001a.Name = "MenuParModGe2001a"
        Me.MenuParModGe2001a.Size = New System.Drawing.Size(295, 22)
        Me.MenuParModGe2001a.Text = "Transaction by Appointments"
        '
        'MenuParModGe0301d
        '
        Me.MenuParModGe0301d.Name = "MenuParModGe0301d"
        Me.MenuParModGe0301d.Size = New System.Drawing.Size(295, 22)
        Me.MenuParModGe0301d.Text = "Departments Organization"
        '
        'MenuParModGe1991t
        '
        Me.MenuParModGe1991t.Name = "MenuParModGe1991t"
        Me.MenuParModGe1991t.Size = New System.Drawing.Size(295, 22)
        Me.MenuParModGe1991t.Text = "Services"
        '
        'MenuParModGe1991l
        '
        Me.MenuParModGe1991l.Name = "MenuParModGe1991l"
        Me.MenuParModGe1991l.Size = New System.Drawing.Size(295, 22)
        Me.MenuParModGe1991l.Text = "Places where we service"
        '
        'MenuParIn0501a
        '
        Me.MenuParIn0501a.Name = "MenuParIn0501a"
        Me.MenuParIn0501a.Size = New System.Drawing.Size(295, 22)
        Me.MenuParIn0501a.Text = "Transaction by Accounts Receivable"
        '
        'MenuParCc8201a
        '
        Me.MenuParCc8201a.Name = "MenuParCc8201a"
        Me.MenuParCc8201a.Size = New System.Drawing.Size(295, 22)
        Me.MenuParCc8201a.Text = "Generacion de Asientos Contables"
        '
        'PictureLanmedex
        '
        Me.PictureLanmedex.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureLanmedex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureLanmedex.ErrorImage = Nothing
        Me.PictureLanmedex.Image = CType(resources.GetObject("PictureLanmedex.Image"), System.Drawing.Image)
        Me.PictureLanmedex.Location = New System.Drawing.Point(873, 425)
        Me.PictureLanmedex.Name = "PictureLanmedex"
        Me.PictureLanmedex.Size = New System.Drawing.Size(209, 61)
        Me.PictureLanmedex.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLanmedex.TabIndex = 128
        Me.PictureLanmedex.TabStop = False
        '
        'PicLogoCia
        '
        Me.PicLogoCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PicLogoCia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicLogoCia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicLogoCia.ErrorImage = Nothing
        Me.PicLogoCia.Location = New System.Drawing.Point(874, 261)
        Me.PicLogoCia.Name = "PicLogoCia"
        Me.PicLogoCia.Size = New System.Drawing.Size(209, 139)
        Me.PicLogoCia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogoCia.TabIndex = 127
        Me.PicLogoCia.TabStop = False
        '
        'BtnWeek
        '
        Me.BtnWeek.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWeek.FlatAppearance.BorderSize = 0
        Me.BtnWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWeek.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnWeek.Location = New System.Drawing.Point(641, 52)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.Size = New System.Drawing.Size(99, 43)
        Me.BtnWeek.TabIndex = 146
        Me.BtnWeek.Text = "Load Week"
        Me.BtnWeek.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnWeek)
        Me.Panel2.Controls.Add(Me.LblDiaT)
        Me.Panel2.Controls.Add(Me.LblDiaD)
        Me.Panel2.Controls.Add(Me.LblDiaH)
        Me.Panel2.Controls.Add(Me.DtpWeekFin)
        Me.Panel2.Controls.Add(Me.DtpWeekIni)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.DtpFechaHoy)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.LblTime)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.TxtAGENro)
        Me.Panel2.Controls.Add(Me.LblAgeNam)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TxtCIANro)
        Me.Panel2.Controls.Add(Me.LblCiaNam)
        Me.Panel2.Controls.Add(Me.LblTitulo)
        Me.Panel2.Location = New System.Drawing.Point(26, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1103, 108)
        Me.Panel2.TabIndex = 1
        '
        'LblDiaT
        '
        Me.LblDiaT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaT.Location = New System.Drawing.Point(1047, 50)
        Me.LblDiaT.Name = "LblDiaT"
        Me.LblDiaT.Size = New System.Drawing.Size(36, 22)
        Me.LblDiaT.TabIndex = 620
        Me.LblDiaT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDiaD
        '
        Me.LblDiaD.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaD.Location = New System.Drawing.Point(871, 50)
        Me.LblDiaD.Name = "LblDiaD"
        Me.LblDiaD.Size = New System.Drawing.Size(36, 22)
        Me.LblDiaD.TabIndex = 619
        Me.LblDiaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDiaH
        '
        Me.LblDiaH.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaH.Location = New System.Drawing.Point(871, 73)
        Me.LblDiaH.Name = "LblDiaH"
        Me.LblDiaH.Size = New System.Drawing.Size(36, 22)
        Me.LblDiaH.TabIndex = 618
        Me.LblDiaH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpWeekFin
        '
        Me.DtpWeekFin.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.DtpWeekFin.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.DtpWeekFin.CustomFormat = "MMM-dd-yyyy"
        Me.DtpWeekFin.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DtpWeekFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpWeekFin.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpWeekFin.Location = New System.Drawing.Point(745, 75)
        Me.DtpWeekFin.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.DtpWeekFin.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.DtpWeekFin.Name = "DtpWeekFin"
        Me.DtpWeekFin.Size = New System.Drawing.Size(124, 22)
        Me.DtpWeekFin.TabIndex = 567
        Me.DtpWeekFin.Value = New Date(2018, 8, 6, 0, 0, 0, 0)
        Me.DtpWeekFin.Visible = False
        '
        'DtpWeekIni
        '
        Me.DtpWeekIni.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.DtpWeekIni.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.DtpWeekIni.CustomFormat = "MMM-dd-yyyy"
        Me.DtpWeekIni.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DtpWeekIni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpWeekIni.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpWeekIni.Location = New System.Drawing.Point(745, 50)
        Me.DtpWeekIni.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.DtpWeekIni.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.DtpWeekIni.Name = "DtpWeekIni"
        Me.DtpWeekIni.Size = New System.Drawing.Size(124, 22)
        Me.DtpWeekIni.TabIndex = 565
        Me.DtpWeekIni.Value = New Date(2018, 8, 6, 0, 0, 0, 0)
        Me.DtpWeekIni.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(745, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 41)
        Me.Label7.TabIndex = 566
        Me.Label7.Text = "Week: Start to End"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpFechaHoy
        '
        Me.DtpFechaHoy.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.DtpFechaHoy.CalendarTitleBackColor = System.Drawing.SystemColors.Info
        Me.DtpFechaHoy.CustomFormat = "MMM-dd-yyyy"
        Me.DtpFechaHoy.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DtpFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaHoy.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFechaHoy.Location = New System.Drawing.Point(920, 50)
        Me.DtpFechaHoy.MaxDate = New Date(2030, 12, 31, 0, 0, 0, 0)
        Me.DtpFechaHoy.MinDate = New Date(2015, 1, 1, 0, 0, 0, 0)
        Me.DtpFechaHoy.Name = "DtpFechaHoy"
        Me.DtpFechaHoy.Size = New System.Drawing.Size(124, 22)
        Me.DtpFechaHoy.TabIndex = 3
        Me.DtpFechaHoy.Value = New Date(2023, 2, 26, 0, 0, 0, 0)
        Me.DtpFechaHoy.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(920, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(164, 41)
        Me.Label6.TabIndex = 564
        Me.Label6.Text = "Today's date"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTime
        '
        Me.LblTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTime.Location = New System.Drawing.Point(920, 75)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(164, 24)
        Me.LblTime.TabIndex = 135
        Me.LblTime.Text = "12:00"
        Me.LblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTime.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(26, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 25)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "02. Branch : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAGENro
        '
        Me.TxtAGENro.BackColor = System.Drawing.SystemColors.Info
        Me.TxtAGENro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAGENro.Location = New System.Drawing.Point(164, 77)
        Me.TxtAGENro.MaxLength = 2
        Me.TxtAGENro.Name = "TxtAGENro"
        Me.TxtAGENro.Size = New System.Drawing.Size(47, 20)
        Me.TxtAGENro.TabIndex = 106
        Me.TxtAGENro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeNam
        '
        Me.LblAgeNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(218, 79)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(374, 20)
        Me.LblAgeNam.TabIndex = 112
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(26, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 25)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "01. Business: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCIANro
        '
        Me.TxtCIANro.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCIANro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCIANro.Location = New System.Drawing.Point(164, 52)
        Me.TxtCIANro.MaxLength = 2
        Me.TxtCIANro.Name = "TxtCIANro"
        Me.TxtCIANro.Size = New System.Drawing.Size(47, 20)
        Me.TxtCIANro.TabIndex = 105
        Me.TxtCIANro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCiaNam
        '
        Me.LblCiaNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(218, 54)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(374, 20)
        Me.LblCiaNam.TabIndex = 109
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LblTitulo.Location = New System.Drawing.Point(25, 6)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(714, 41)
        Me.LblTitulo.TabIndex = 2
        Me.LblTitulo.Text = "Clinical Appointments and Services"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TxtMsg.Location = New System.Drawing.Point(55, 638)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1056, 20)
        Me.TxtMsg.TabIndex = 131
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MenuClinic
        '
        Me.AcceptButton = Me.BntEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1144, 681)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuCxC
        Me.Name = "MenuClinic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Therapists Appointments"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DGMemos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu.ResumeLayout(False)
        CType(Me.PicUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuApp.ResumeLayout(False)
        Me.MenuApp.PerformLayout()
        Me.MenuInv.ResumeLayout(False)
        Me.MenuInv.PerformLayout()
        Me.MenuCus.ResumeLayout(False)
        Me.MenuCus.PerformLayout()
        Me.MenuCxC.ResumeLayout(False)
        Me.MenuCxC.PerformLayout()
        Me.MenuPar.ResumeLayout(False)
        Me.MenuPar.PerformLayout()
        CType(Me.PictureLanmedex, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogoCia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LinkLabelLanmedex As LinkLabel
    Friend WithEvents PictureLanmedex As PictureBox
    Friend WithEvents LblTitulo As Label
    Friend WithEvents PicLogoCia As PictureBox
    Friend WithEvents TxtSistema As TextBox
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtAGENro As TextBox
    Friend WithEvents LblAgeNam As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCIANro As TextBox
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents DtpFechaHoy As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents PanelMenu As Panel
    Friend WithEvents LblTime As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents BntEnter As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents MenuCxC As MenuStrip
    Friend WithEvents MenuCus As MenuStrip
    Friend WithEvents MenuCusVer As ToolStripMenuItem
    Friend WithEvents MenuCusVerCus As ToolStripMenuItem
    Friend WithEvents MenuCusVerAtt As ToolStripMenuItem
    Friend WithEvents MenuCusVerEmp As ToolStripMenuItem
    Friend WithEvents MenuCusWrk As ToolStripMenuItem
    Friend WithEvents MenuPar As MenuStrip
    Friend WithEvents MenuApp As MenuStrip
    Friend WithEvents MenuInv As MenuStrip
    Friend WithEvents MenuInvVer As ToolStripMenuItem
    Friend WithEvents MenuInvMod As ToolStripMenuItem
    Friend WithEvents MenuAppVer As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1906c As ToolStripMenuItem
    Friend WithEvents MenuAppVerAtt As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1906a As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1906b1 As ToolStripMenuItem
    Friend WithEvents MenuAppWrk As ToolStripMenuItem
    Friend WithEvents MenuAppGe1901 As ToolStripMenuItem
    Friend WithEvents MenuAppGe1908d As ToolStripMenuItem
    Friend WithEvents MenuParVer As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1906d As ToolStripMenuItem
    Friend WithEvents MenuParVerGe2006a As ToolStripMenuItem
    Friend WithEvents MenuInvIn3301a As ToolStripMenuItem
    Friend WithEvents MenuParMod As ToolStripMenuItem
    Friend WithEvents MenuParModGe2001a As ToolStripMenuItem
    Friend WithEvents MenuParModGe0301d As ToolStripMenuItem
    Friend WithEvents MenuParModGe1991t As ToolStripMenuItem
    Friend WithEvents MenuParModGe1991l As ToolStripMenuItem
    Friend WithEvents MenuAppPay As ToolStripMenuItem
    Friend WithEvents MenuAppGe2901a As ToolStripMenuItem
    Friend WithEvents DtpWeekIni As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents DtpWeekFin As DateTimePicker
    Friend WithEvents MenuAppVerGe1909b As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1909c As ToolStripMenuItem
    Friend WithEvents LblDiaD As Label
    Friend WithEvents LblDiaH As Label
    Friend WithEvents LblDiaT As Label
    Friend WithEvents BtnWeek As Button
    Friend WithEvents DGMemos As DataGridView
    Friend WithEvents MenuAppGe3001a As ToolStripMenuItem
    Friend WithEvents MenuAppGe2921a As ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WorkWithReceivableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuAppGe1931a As ToolStripMenuItem
    Friend WithEvents CxC_BalancesDeCuentasPorCobrar As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1101a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1106b As ToolStripMenuItem
    Friend WithEvents MenuParIn0501a As ToolStripMenuItem
    Friend WithEvents MenuParVerIn0506a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cobranza As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1201a As ToolStripMenuItem
    Friend WithEvents CxC_Cobranza_Menu As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1206a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1208a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1106a As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents MenuAppGe2902a As ToolStripMenuItem
    Friend WithEvents LblInfo As Label
    Friend WithEvents MenuCxC_Cc1106c As ToolStripMenuItem
    Friend WithEvents MenuParCc8201a As ToolStripMenuItem
    Friend WithEvents PicUser As PictureBox
    Friend WithEvents MenuParVerGe1806a As ToolStripMenuItem
    Friend WithEvents MenuCusGe1001 As ToolStripMenuItem
    Friend WithEvents MenuEvaluations As ToolStripMenuItem
    Friend WithEvents MenuParVerPa0406a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1107a As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1906b2 As ToolStripMenuItem
    Friend WithEvents MenuAppVerGe1901k2 As ToolStripMenuItem
    Friend WithEvents LinkLabelEvdevia As LinkLabel
    Friend WithEvents MenuParVerPa0101a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1112a As ToolStripMenuItem
    Friend WithEvents MenuCxC_Cc1112c As ToolStripMenuItem
    Friend WithEvents MenuCusGe1826a As ToolStripMenuItem
    Friend WithEvents MenuCusGe1801a As ToolStripMenuItem
    Friend WithEvents MenuCusPaFolder_a As ToolStripMenuItem
End Class
