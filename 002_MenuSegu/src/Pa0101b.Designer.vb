<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0101b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0101b))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblP01Break = New System.Windows.Forms.Label()
        Me.TxtP01Break = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.LblP01FehMod = New System.Windows.Forms.Label()
        Me.TxtP01St2 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TxtP01St1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtP01ALogo = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TxtP01EHost = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TxtP01EPuert = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TxtP01EPassw = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtP01EDomi2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtP01EMail2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtP01EDomi1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtP01EMail1 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtP01LNomO = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtP01LNomD = New System.Windows.Forms.TextBox()
        Me.TxtP01LAfiO = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtP01LAfiD = New System.Windows.Forms.TextBox()
        Me.TxtP01LCajO = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtP01LCajD = New System.Windows.Forms.TextBox()
        Me.TxtP01LCxPO = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtP01LCxPD = New System.Windows.Forms.TextBox()
        Me.TxtP01LCxCO = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtP01LCxCD = New System.Windows.Forms.TextBox()
        Me.TxtP01LInvO = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtP01LInvD = New System.Windows.Forms.TextBox()
        Me.TxtP01LConO = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtP01LConD = New System.Windows.Forms.TextBox()
        Me.TxtP01LUtiO = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtP01LUtiD = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtP01IpBaseL = New System.Windows.Forms.TextBox()
        Me.TxtP01IpLocal = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtP01IpRemot = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtP01Passw = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtP01AUser = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtP01QMotorN = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtP01BDatos = New System.Windows.Forms.TextBox()
        Me.TxtP01RMotor = New System.Windows.Forms.TextBox()
        Me.TxtP01QMotor = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtP01Version = New System.Windows.Forms.TextBox()
        Me.TxtP01aNam = New System.Windows.Forms.TextBox()
        Me.TxtP01aSys = New System.Windows.Forms.TextBox()
        Me.LblSys = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.LblMsgErr = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblP01Break)
        Me.Panel1.Controls.Add(Me.TxtP01Break)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.LblP01FehMod)
        Me.Panel1.Controls.Add(Me.TxtP01St2)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.TxtP01St1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtP01ALogo)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.TxtP01EHost)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.TxtP01EPuert)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.TxtP01EPassw)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.TxtP01EDomi2)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.TxtP01EMail2)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.TxtP01EDomi1)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.TxtP01EMail1)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TxtP01LNomO)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.TxtP01LNomD)
        Me.Panel1.Controls.Add(Me.TxtP01LAfiO)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.TxtP01LAfiD)
        Me.Panel1.Controls.Add(Me.TxtP01LCajO)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.TxtP01LCajD)
        Me.Panel1.Controls.Add(Me.TxtP01LCxPO)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TxtP01LCxPD)
        Me.Panel1.Controls.Add(Me.TxtP01LCxCO)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TxtP01LCxCD)
        Me.Panel1.Controls.Add(Me.TxtP01LInvO)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.TxtP01LInvD)
        Me.Panel1.Controls.Add(Me.TxtP01LConO)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TxtP01LConD)
        Me.Panel1.Controls.Add(Me.TxtP01LUtiO)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TxtP01LUtiD)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TxtP01IpBaseL)
        Me.Panel1.Controls.Add(Me.TxtP01IpLocal)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TxtP01IpRemot)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TxtP01Passw)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxtP01AUser)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtP01QMotorN)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxtP01BDatos)
        Me.Panel1.Controls.Add(Me.TxtP01RMotor)
        Me.Panel1.Controls.Add(Me.TxtP01QMotor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtP01Version)
        Me.Panel1.Controls.Add(Me.TxtP01aNam)
        Me.Panel1.Controls.Add(Me.TxtP01aSys)
        Me.Panel1.Controls.Add(Me.LblSys)
        Me.Panel1.Location = New System.Drawing.Point(31, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1019, 515)
        Me.Panel1.TabIndex = 0
        '
        'LblP01Break
        '
        Me.LblP01Break.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblP01Break.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblP01Break.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblP01Break.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblP01Break.Location = New System.Drawing.Point(262, 478)
        Me.LblP01Break.Name = "LblP01Break"
        Me.LblP01Break.Size = New System.Drawing.Size(708, 24)
        Me.LblP01Break.TabIndex = 1085
        Me.LblP01Break.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01Break
        '
        Me.TxtP01Break.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01Break.Location = New System.Drawing.Point(129, 478)
        Me.TxtP01Break.MaxLength = 2
        Me.TxtP01Break.Name = "TxtP01Break"
        Me.TxtP01Break.Size = New System.Drawing.Size(114, 22)
        Me.TxtP01Break.TabIndex = 1084
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(14, 477)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 24)
        Me.Label39.TabIndex = 1083
        Me.Label39.Text = "Break: "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblP01FehMod
        '
        Me.LblP01FehMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblP01FehMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblP01FehMod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblP01FehMod.Location = New System.Drawing.Point(849, 446)
        Me.LblP01FehMod.Name = "LblP01FehMod"
        Me.LblP01FehMod.Size = New System.Drawing.Size(121, 24)
        Me.LblP01FehMod.TabIndex = 1082
        Me.LblP01FehMod.Text = "FECHA"
        Me.LblP01FehMod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP01St2
        '
        Me.TxtP01St2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01St2.Location = New System.Drawing.Point(377, 446)
        Me.TxtP01St2.MaxLength = 2
        Me.TxtP01St2.Name = "TxtP01St2"
        Me.TxtP01St2.Size = New System.Drawing.Size(114, 22)
        Me.TxtP01St2.TabIndex = 1081
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(262, 445)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 24)
        Me.Label38.TabIndex = 1080
        Me.Label38.Text = "Free:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01St1
        '
        Me.TxtP01St1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01St1.Location = New System.Drawing.Point(130, 445)
        Me.TxtP01St1.MaxLength = 2
        Me.TxtP01St1.Name = "TxtP01St1"
        Me.TxtP01St1.Size = New System.Drawing.Size(114, 22)
        Me.TxtP01St1.TabIndex = 1079
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 444)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 1078
        Me.Label2.Text = "Cost ? :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01ALogo
        '
        Me.TxtP01ALogo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01ALogo.Location = New System.Drawing.Point(130, 419)
        Me.TxtP01ALogo.MaxLength = 50
        Me.TxtP01ALogo.Name = "TxtP01ALogo"
        Me.TxtP01ALogo.Size = New System.Drawing.Size(840, 22)
        Me.TxtP01ALogo.TabIndex = 1077
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(15, 418)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(110, 24)
        Me.Label37.TabIndex = 1076
        Me.Label37.Text = "Logo: "
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(622, 384)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(52, 24)
        Me.Label34.TabIndex = 1075
        Me.Label34.Text = "Host:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01EHost
        '
        Me.TxtP01EHost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EHost.Location = New System.Drawing.Point(678, 385)
        Me.TxtP01EHost.MaxLength = 50
        Me.TxtP01EHost.Name = "TxtP01EHost"
        Me.TxtP01EHost.Size = New System.Drawing.Size(292, 22)
        Me.TxtP01EHost.TabIndex = 1074
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(15, 383)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(109, 24)
        Me.Label35.TabIndex = 1073
        Me.Label35.Text = "Password: "
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP01EPuert
        '
        Me.TxtP01EPuert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EPuert.Location = New System.Drawing.Point(555, 384)
        Me.TxtP01EPuert.MaxLength = 10
        Me.TxtP01EPuert.Name = "TxtP01EPuert"
        Me.TxtP01EPuert.Size = New System.Drawing.Size(62, 22)
        Me.TxtP01EPuert.TabIndex = 1072
        Me.TxtP01EPuert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(465, 383)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(84, 24)
        Me.Label36.TabIndex = 1071
        Me.Label36.Text = "Puerto:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01EPassw
        '
        Me.TxtP01EPassw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EPassw.Location = New System.Drawing.Point(130, 384)
        Me.TxtP01EPassw.MaxLength = 30
        Me.TxtP01EPassw.Name = "TxtP01EPassw"
        Me.TxtP01EPassw.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01EPassw.TabIndex = 1070
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(80, 358)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(44, 24)
        Me.Label31.TabIndex = 1069
        Me.Label31.Text = "2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(15, 358)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 24)
        Me.Label32.TabIndex = 1068
        Me.Label32.Text = "E-Mail"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP01EDomi2
        '
        Me.TxtP01EDomi2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EDomi2.Location = New System.Drawing.Point(555, 359)
        Me.TxtP01EDomi2.MaxLength = 30
        Me.TxtP01EDomi2.Name = "TxtP01EDomi2"
        Me.TxtP01EDomi2.Size = New System.Drawing.Size(415, 22)
        Me.TxtP01EDomi2.TabIndex = 1067
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(465, 358)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 24)
        Me.Label33.TabIndex = 1066
        Me.Label33.Text = "Dominio"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01EMail2
        '
        Me.TxtP01EMail2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EMail2.Location = New System.Drawing.Point(130, 359)
        Me.TxtP01EMail2.MaxLength = 30
        Me.TxtP01EMail2.Name = "TxtP01EMail2"
        Me.TxtP01EMail2.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01EMail2.TabIndex = 1065
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(80, 333)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(44, 24)
        Me.Label28.TabIndex = 1064
        Me.Label28.Text = "1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(15, 333)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 24)
        Me.Label29.TabIndex = 1063
        Me.Label29.Text = "E-Mail"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP01EDomi1
        '
        Me.TxtP01EDomi1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EDomi1.Location = New System.Drawing.Point(555, 334)
        Me.TxtP01EDomi1.MaxLength = 30
        Me.TxtP01EDomi1.Name = "TxtP01EDomi1"
        Me.TxtP01EDomi1.Size = New System.Drawing.Size(415, 22)
        Me.TxtP01EDomi1.TabIndex = 1062
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(465, 333)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 24)
        Me.Label30.TabIndex = 1061
        Me.Label30.Text = "Dominio"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01EMail1
        '
        Me.TxtP01EMail1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01EMail1.Location = New System.Drawing.Point(130, 334)
        Me.TxtP01EMail1.MaxLength = 30
        Me.TxtP01EMail1.Name = "TxtP01EMail1"
        Me.TxtP01EMail1.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01EMail1.TabIndex = 1060
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(80, 300)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 24)
        Me.Label27.TabIndex = 1059
        Me.Label27.Text = "NOM."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(80, 275)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 24)
        Me.Label26.TabIndex = 1058
        Me.Label26.Text = "AFI."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(80, 250)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(44, 24)
        Me.Label24.TabIndex = 1057
        Me.Label24.Text = "CAJ."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(80, 225)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 24)
        Me.Label22.TabIndex = 1056
        Me.Label22.Text = "CxP."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(80, 200)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 24)
        Me.Label16.TabIndex = 1055
        Me.Label16.Text = "CxC."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(80, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 24)
        Me.Label20.TabIndex = 1054
        Me.Label20.Text = "CON."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(80, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 24)
        Me.Label12.TabIndex = 1053
        Me.Label12.Text = "UTI."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(15, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 24)
        Me.Label14.TabIndex = 1052
        Me.Label14.Text = "Lib. Data "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(80, 175)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 24)
        Me.Label18.TabIndex = 1051
        Me.Label18.Text = "INV."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtP01LNomO
        '
        Me.TxtP01LNomO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LNomO.Location = New System.Drawing.Point(555, 300)
        Me.TxtP01LNomO.MaxLength = 30
        Me.TxtP01LNomO.Name = "TxtP01LNomO"
        Me.TxtP01LNomO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LNomO.TabIndex = 1048
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(465, 299)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 24)
        Me.Label19.TabIndex = 1047
        Me.Label19.Text = "Objetos: "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LNomD
        '
        Me.TxtP01LNomD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LNomD.Location = New System.Drawing.Point(130, 300)
        Me.TxtP01LNomD.MaxLength = 30
        Me.TxtP01LNomD.Name = "TxtP01LNomD"
        Me.TxtP01LNomD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LNomD.TabIndex = 1046
        '
        'TxtP01LAfiO
        '
        Me.TxtP01LAfiO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LAfiO.Location = New System.Drawing.Point(555, 275)
        Me.TxtP01LAfiO.MaxLength = 30
        Me.TxtP01LAfiO.Name = "TxtP01LAfiO"
        Me.TxtP01LAfiO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LAfiO.TabIndex = 1044
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(465, 274)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 24)
        Me.Label21.TabIndex = 1043
        Me.Label21.Text = "Objetos: "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LAfiD
        '
        Me.TxtP01LAfiD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LAfiD.Location = New System.Drawing.Point(130, 275)
        Me.TxtP01LAfiD.MaxLength = 30
        Me.TxtP01LAfiD.Name = "TxtP01LAfiD"
        Me.TxtP01LAfiD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LAfiD.TabIndex = 1042
        '
        'TxtP01LCajO
        '
        Me.TxtP01LCajO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCajO.Location = New System.Drawing.Point(555, 250)
        Me.TxtP01LCajO.MaxLength = 30
        Me.TxtP01LCajO.Name = "TxtP01LCajO"
        Me.TxtP01LCajO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LCajO.TabIndex = 1040
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(465, 249)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 24)
        Me.Label23.TabIndex = 1039
        Me.Label23.Text = "Objetos: "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LCajD
        '
        Me.TxtP01LCajD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCajD.Location = New System.Drawing.Point(130, 250)
        Me.TxtP01LCajD.MaxLength = 30
        Me.TxtP01LCajD.Name = "TxtP01LCajD"
        Me.TxtP01LCajD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LCajD.TabIndex = 1038
        '
        'TxtP01LCxPO
        '
        Me.TxtP01LCxPO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCxPO.Location = New System.Drawing.Point(555, 225)
        Me.TxtP01LCxPO.MaxLength = 30
        Me.TxtP01LCxPO.Name = "TxtP01LCxPO"
        Me.TxtP01LCxPO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LCxPO.TabIndex = 1036
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(465, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 24)
        Me.Label25.TabIndex = 1035
        Me.Label25.Text = "Objetos: "
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LCxPD
        '
        Me.TxtP01LCxPD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCxPD.Location = New System.Drawing.Point(130, 225)
        Me.TxtP01LCxPD.MaxLength = 30
        Me.TxtP01LCxPD.Name = "TxtP01LCxPD"
        Me.TxtP01LCxPD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LCxPD.TabIndex = 1034
        '
        'TxtP01LCxCO
        '
        Me.TxtP01LCxCO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCxCO.Location = New System.Drawing.Point(555, 200)
        Me.TxtP01LCxCO.MaxLength = 30
        Me.TxtP01LCxCO.Name = "TxtP01LCxCO"
        Me.TxtP01LCxCO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LCxCO.TabIndex = 1032
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(465, 199)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 24)
        Me.Label17.TabIndex = 1031
        Me.Label17.Text = "Objetos: "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LCxCD
        '
        Me.TxtP01LCxCD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LCxCD.Location = New System.Drawing.Point(130, 200)
        Me.TxtP01LCxCD.MaxLength = 30
        Me.TxtP01LCxCD.Name = "TxtP01LCxCD"
        Me.TxtP01LCxCD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LCxCD.TabIndex = 1030
        '
        'TxtP01LInvO
        '
        Me.TxtP01LInvO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LInvO.Location = New System.Drawing.Point(555, 175)
        Me.TxtP01LInvO.MaxLength = 30
        Me.TxtP01LInvO.Name = "TxtP01LInvO"
        Me.TxtP01LInvO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LInvO.TabIndex = 1028
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(465, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 24)
        Me.Label15.TabIndex = 1027
        Me.Label15.Text = "Objetos: "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LInvD
        '
        Me.TxtP01LInvD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LInvD.Location = New System.Drawing.Point(130, 175)
        Me.TxtP01LInvD.MaxLength = 30
        Me.TxtP01LInvD.Name = "TxtP01LInvD"
        Me.TxtP01LInvD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LInvD.TabIndex = 1026
        '
        'TxtP01LConO
        '
        Me.TxtP01LConO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LConO.Location = New System.Drawing.Point(555, 150)
        Me.TxtP01LConO.MaxLength = 30
        Me.TxtP01LConO.Name = "TxtP01LConO"
        Me.TxtP01LConO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LConO.TabIndex = 1024
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(465, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 24)
        Me.Label13.TabIndex = 1023
        Me.Label13.Text = "Objetos: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LConD
        '
        Me.TxtP01LConD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LConD.Location = New System.Drawing.Point(130, 150)
        Me.TxtP01LConD.MaxLength = 30
        Me.TxtP01LConD.Name = "TxtP01LConD"
        Me.TxtP01LConD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LConD.TabIndex = 1022
        '
        'TxtP01LUtiO
        '
        Me.TxtP01LUtiO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LUtiO.Location = New System.Drawing.Point(555, 125)
        Me.TxtP01LUtiO.MaxLength = 30
        Me.TxtP01LUtiO.Name = "TxtP01LUtiO"
        Me.TxtP01LUtiO.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01LUtiO.TabIndex = 1020
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(465, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 24)
        Me.Label11.TabIndex = 1019
        Me.Label11.Text = "Objetos: "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01LUtiD
        '
        Me.TxtP01LUtiD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01LUtiD.Location = New System.Drawing.Point(130, 125)
        Me.TxtP01LUtiD.MaxLength = 30
        Me.TxtP01LUtiD.Name = "TxtP01LUtiD"
        Me.TxtP01LUtiD.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01LUtiD.TabIndex = 1018
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(727, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(52, 24)
        Me.Label10.TabIndex = 1016
        Me.Label10.Text = "Base:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01IpBaseL
        '
        Me.TxtP01IpBaseL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01IpBaseL.Location = New System.Drawing.Point(783, 89)
        Me.TxtP01IpBaseL.MaxLength = 30
        Me.TxtP01IpBaseL.Name = "TxtP01IpBaseL"
        Me.TxtP01IpBaseL.Size = New System.Drawing.Size(187, 22)
        Me.TxtP01IpBaseL.TabIndex = 1015
        '
        'TxtP01IpLocal
        '
        Me.TxtP01IpLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01IpLocal.Location = New System.Drawing.Point(555, 89)
        Me.TxtP01IpLocal.MaxLength = 20
        Me.TxtP01IpLocal.Name = "TxtP01IpLocal"
        Me.TxtP01IpLocal.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01IpLocal.TabIndex = 1014
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(465, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 24)
        Me.Label8.TabIndex = 1013
        Me.Label8.Text = "Local: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01IpRemot
        '
        Me.TxtP01IpRemot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01IpRemot.Location = New System.Drawing.Point(130, 89)
        Me.TxtP01IpRemot.MaxLength = 20
        Me.TxtP01IpRemot.Name = "TxtP01IpRemot"
        Me.TxtP01IpRemot.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01IpRemot.TabIndex = 1012
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(15, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 24)
        Me.Label9.TabIndex = 1011
        Me.Label9.Text = "Remoto: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01Passw
        '
        Me.TxtP01Passw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01Passw.Location = New System.Drawing.Point(555, 64)
        Me.TxtP01Passw.MaxLength = 20
        Me.TxtP01Passw.Name = "TxtP01Passw"
        Me.TxtP01Passw.Size = New System.Drawing.Size(160, 22)
        Me.TxtP01Passw.TabIndex = 1010
        Me.TxtP01Passw.UseSystemPasswordChar = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(465, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 24)
        Me.Label7.TabIndex = 1009
        Me.Label7.Text = "Passw.: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01AUser
        '
        Me.TxtP01AUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01AUser.Location = New System.Drawing.Point(130, 64)
        Me.TxtP01AUser.MaxLength = 20
        Me.TxtP01AUser.Name = "TxtP01AUser"
        Me.TxtP01AUser.Size = New System.Drawing.Size(330, 22)
        Me.TxtP01AUser.TabIndex = 1008
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 1007
        Me.Label6.Text = "Usuario: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01QMotorN
        '
        Me.TxtP01QMotorN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01QMotorN.Location = New System.Drawing.Point(153, 39)
        Me.TxtP01QMotorN.MaxLength = 10
        Me.TxtP01QMotorN.Name = "TxtP01QMotorN"
        Me.TxtP01QMotorN.Size = New System.Drawing.Size(56, 22)
        Me.TxtP01QMotorN.TabIndex = 1006
        Me.TxtP01QMotorN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(727, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 24)
        Me.Label5.TabIndex = 1005
        Me.Label5.Text = "B/D.: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01BDatos
        '
        Me.TxtP01BDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01BDatos.Location = New System.Drawing.Point(783, 39)
        Me.TxtP01BDatos.MaxLength = 30
        Me.TxtP01BDatos.Name = "TxtP01BDatos"
        Me.TxtP01BDatos.Size = New System.Drawing.Size(187, 22)
        Me.TxtP01BDatos.TabIndex = 1004
        '
        'TxtP01RMotor
        '
        Me.TxtP01RMotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01RMotor.Location = New System.Drawing.Point(211, 39)
        Me.TxtP01RMotor.MaxLength = 30
        Me.TxtP01RMotor.Name = "TxtP01RMotor"
        Me.TxtP01RMotor.Size = New System.Drawing.Size(504, 22)
        Me.TxtP01RMotor.TabIndex = 1003
        '
        'TxtP01QMotor
        '
        Me.TxtP01QMotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01QMotor.Location = New System.Drawing.Point(130, 39)
        Me.TxtP01QMotor.MaxLength = 1
        Me.TxtP01QMotor.Name = "TxtP01QMotor"
        Me.TxtP01QMotor.Size = New System.Drawing.Size(20, 22)
        Me.TxtP01QMotor.TabIndex = 1002
        Me.TxtP01QMotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 1001
        Me.Label4.Text = "Motor B.D.: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(727, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 24)
        Me.Label3.TabIndex = 1000
        Me.Label3.Text = "Ver.: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtP01Version
        '
        Me.TxtP01Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01Version.Location = New System.Drawing.Point(783, 15)
        Me.TxtP01Version.MaxLength = 10
        Me.TxtP01Version.Name = "TxtP01Version"
        Me.TxtP01Version.Size = New System.Drawing.Size(187, 22)
        Me.TxtP01Version.TabIndex = 2
        Me.TxtP01Version.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtP01aNam
        '
        Me.TxtP01aNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01aNam.Location = New System.Drawing.Point(211, 15)
        Me.TxtP01aNam.MaxLength = 50
        Me.TxtP01aNam.Name = "TxtP01aNam"
        Me.TxtP01aNam.Size = New System.Drawing.Size(504, 22)
        Me.TxtP01aNam.TabIndex = 1
        '
        'TxtP01aSys
        '
        Me.TxtP01aSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtP01aSys.Location = New System.Drawing.Point(130, 15)
        Me.TxtP01aSys.MaxLength = 6
        Me.TxtP01aSys.Name = "TxtP01aSys"
        Me.TxtP01aSys.ReadOnly = True
        Me.TxtP01aSys.Size = New System.Drawing.Size(79, 22)
        Me.TxtP01aSys.TabIndex = 999
        Me.TxtP01aSys.TabStop = False
        Me.TxtP01aSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSys
        '
        Me.LblSys.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSys.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblSys.Location = New System.Drawing.Point(14, 13)
        Me.LblSys.Name = "LblSys"
        Me.LblSys.Size = New System.Drawing.Size(110, 24)
        Me.LblSys.TabIndex = 0
        Me.LblSys.Text = "Sistema: "
        Me.LblSys.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(28, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(660, 40)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "SISTEMAS INTEGRADOS DE LANMEDEX SOFTWARE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(907, 25)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(63, 40)
        Me.BtnEnter.TabIndex = 44
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Location = New System.Drawing.Point(987, 24)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(63, 40)
        Me.BtnExit.TabIndex = 43
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.Location = New System.Drawing.Point(822, 25)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(66, 40)
        Me.BtnGrabar.TabIndex = 45
        Me.BtnGrabar.UseVisualStyleBackColor = True
        '
        'LblMsgErr
        '
        Me.LblMsgErr.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsgErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsgErr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsgErr.Location = New System.Drawing.Point(28, 596)
        Me.LblMsgErr.Name = "LblMsgErr"
        Me.LblMsgErr.Size = New System.Drawing.Size(1022, 22)
        Me.LblMsgErr.TabIndex = 46
        Me.LblMsgErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pa0101b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 641)
        Me.Controls.Add(Me.LblMsgErr)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0101b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0101b"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtP01aNam As TextBox
    Friend WithEvents TxtP01aSys As TextBox
    Friend WithEvents LblSys As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents TxtP01IpBaseL As TextBox
    Friend WithEvents TxtP01IpLocal As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtP01IpRemot As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtP01Passw As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtP01AUser As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtP01QMotorN As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtP01BDatos As TextBox
    Friend WithEvents TxtP01RMotor As TextBox
    Friend WithEvents TxtP01QMotor As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtP01Version As TextBox
    Friend WithEvents TxtP01LUtiO As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TxtP01LUtiD As TextBox
    Friend WithEvents TxtP01LNomO As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TxtP01LNomD As TextBox
    Friend WithEvents TxtP01LAfiO As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents TxtP01LAfiD As TextBox
    Friend WithEvents TxtP01LCajO As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents TxtP01LCajD As TextBox
    Friend WithEvents TxtP01LCxPO As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents TxtP01LCxPD As TextBox
    Friend WithEvents TxtP01LCxCO As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TxtP01LCxCD As TextBox
    Friend WithEvents TxtP01LInvO As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TxtP01LInvD As TextBox
    Friend WithEvents TxtP01LConO As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TxtP01LConD As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents TxtP01EHost As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TxtP01EPuert As TextBox
    Friend WithEvents Label36 As Label
    Friend WithEvents TxtP01EPassw As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents TxtP01EDomi2 As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents TxtP01EMail2 As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents TxtP01EDomi1 As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents TxtP01EMail1 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents TxtP01ALogo As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents BtnGrabar As Button
    Friend WithEvents LblMsgErr As Label
    Friend WithEvents LblP01FehMod As Label
    Friend WithEvents TxtP01St2 As TextBox
    Friend WithEvents Label38 As Label
    Friend WithEvents TxtP01St1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtP01Break As TextBox
    Friend WithEvents Label39 As Label
    Friend WithEvents LblP01Break As Label
End Class
