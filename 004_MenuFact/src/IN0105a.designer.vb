<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0105a
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try 
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents CmdSalir As System.Windows.Forms.Button
	Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
	
	' NOTE: The following procedure is required by the Windows Form Designer
	' It can be modified using the Windows Form Designer.
	' Do not modify it using the code editor.
	
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0105a))
        Me.CmdSalir = New System.Windows.Forms.Button()
        Me.txtI01NOM = New System.Windows.Forms.TextBox()
        Me.txtI01CIA = New System.Windows.Forms.TextBox()
        Me.TxtI01TLF = New System.Windows.Forms.TextBox()
        Me.TxtI01RIF = New System.Windows.Forms.TextBox()
        Me.txtI01NIT = New System.Windows.Forms.TextBox()
        Me.TxtI01USO = New System.Windows.Forms.TextBox()
        Me.TxtI01PMM = New System.Windows.Forms.TextBox()
        Me.TxtI01TIP = New System.Windows.Forms.TextBox()
        Me.TxtI01AGE = New System.Windows.Forms.TextBox()
        Me.TxtI01AAC = New System.Windows.Forms.TextBox()
        Me.TxtI01MMC = New System.Windows.Forms.TextBox()
        Me.TxtI01FinMes = New System.Windows.Forms.TextBox()
        Me.txtI01DIV = New System.Windows.Forms.TextBox()
        Me.TxtI01DI1 = New System.Windows.Forms.TextBox()
        Me.TxtI01EX1 = New System.Windows.Forms.TextBox()
        Me.TxtI01EX2 = New System.Windows.Forms.TextBox()
        Me.TxtI01EX9 = New System.Windows.Forms.TextBox()
        Me.TxtI01EX3 = New System.Windows.Forms.TextBox()
        Me.TxtI01EX7 = New System.Windows.Forms.TextBox()
        Me.TxtI01DI2 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CmdSalir
        '
        Me.CmdSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdSalir.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.CmdSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.CmdSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CmdSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CmdSalir.Location = New System.Drawing.Point(715, 42)
        Me.CmdSalir.Name = "CmdSalir"
        Me.CmdSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSalir.Size = New System.Drawing.Size(96, 40)
        Me.CmdSalir.TabIndex = 64
        Me.CmdSalir.UseVisualStyleBackColor = False
        '
        'txtI01NOM
        '
        Me.txtI01NOM.AcceptsReturn = True
        Me.txtI01NOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtI01NOM.BackColor = System.Drawing.Color.Bisque
        Me.txtI01NOM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtI01NOM.ForeColor = System.Drawing.Color.Navy
        Me.txtI01NOM.Location = New System.Drawing.Point(307, 105)
        Me.txtI01NOM.MaxLength = 0
        Me.txtI01NOM.Name = "txtI01NOM"
        Me.txtI01NOM.ReadOnly = True
        Me.txtI01NOM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtI01NOM.Size = New System.Drawing.Size(504, 20)
        Me.txtI01NOM.TabIndex = 3
        Me.txtI01NOM.Tag = "I01NOM"
        '
        'txtI01CIA
        '
        Me.txtI01CIA.AcceptsReturn = True
        Me.txtI01CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtI01CIA.BackColor = System.Drawing.Color.Bisque
        Me.txtI01CIA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtI01CIA.ForeColor = System.Drawing.Color.Navy
        Me.txtI01CIA.Location = New System.Drawing.Point(259, 105)
        Me.txtI01CIA.MaxLength = 0
        Me.txtI01CIA.Name = "txtI01CIA"
        Me.txtI01CIA.ReadOnly = True
        Me.txtI01CIA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtI01CIA.Size = New System.Drawing.Size(40, 20)
        Me.txtI01CIA.TabIndex = 2
        Me.txtI01CIA.Tag = "I01CIA"
        '
        'TxtI01TLF
        '
        Me.TxtI01TLF.AcceptsReturn = True
        Me.TxtI01TLF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01TLF.BackColor = System.Drawing.Color.Linen
        Me.TxtI01TLF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01TLF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01TLF.Location = New System.Drawing.Point(259, 193)
        Me.TxtI01TLF.MaxLength = 0
        Me.TxtI01TLF.Name = "TxtI01TLF"
        Me.TxtI01TLF.ReadOnly = True
        Me.TxtI01TLF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01TLF.Size = New System.Drawing.Size(552, 20)
        Me.TxtI01TLF.TabIndex = 36
        Me.TxtI01TLF.Tag = "I01TLF"
        '
        'TxtI01RIF
        '
        Me.TxtI01RIF.AcceptsReturn = True
        Me.TxtI01RIF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01RIF.BackColor = System.Drawing.Color.Linen
        Me.TxtI01RIF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01RIF.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01RIF.Location = New System.Drawing.Point(259, 217)
        Me.TxtI01RIF.MaxLength = 0
        Me.TxtI01RIF.Name = "TxtI01RIF"
        Me.TxtI01RIF.ReadOnly = True
        Me.TxtI01RIF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01RIF.Size = New System.Drawing.Size(240, 20)
        Me.TxtI01RIF.TabIndex = 16
        Me.TxtI01RIF.Tag = "I01RIF"
        '
        'txtI01NIT
        '
        Me.txtI01NIT.AcceptsReturn = True
        Me.txtI01NIT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtI01NIT.BackColor = System.Drawing.Color.Linen
        Me.txtI01NIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtI01NIT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtI01NIT.Location = New System.Drawing.Point(563, 217)
        Me.txtI01NIT.MaxLength = 0
        Me.txtI01NIT.Name = "txtI01NIT"
        Me.txtI01NIT.ReadOnly = True
        Me.txtI01NIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtI01NIT.Size = New System.Drawing.Size(248, 20)
        Me.txtI01NIT.TabIndex = 18
        Me.txtI01NIT.Tag = "I01NIT"
        '
        'TxtI01USO
        '
        Me.TxtI01USO.AcceptsReturn = True
        Me.TxtI01USO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01USO.BackColor = System.Drawing.Color.Linen
        Me.TxtI01USO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01USO.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01USO.Location = New System.Drawing.Point(259, 274)
        Me.TxtI01USO.MaxLength = 0
        Me.TxtI01USO.Name = "TxtI01USO"
        Me.TxtI01USO.ReadOnly = True
        Me.TxtI01USO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01USO.Size = New System.Drawing.Size(32, 20)
        Me.TxtI01USO.TabIndex = 29
        Me.TxtI01USO.Tag = "I01USO"
        '
        'TxtI01PMM
        '
        Me.TxtI01PMM.AcceptsReturn = True
        Me.TxtI01PMM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01PMM.BackColor = System.Drawing.Color.Linen
        Me.TxtI01PMM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01PMM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01PMM.Location = New System.Drawing.Point(259, 298)
        Me.TxtI01PMM.MaxLength = 0
        Me.TxtI01PMM.Name = "TxtI01PMM"
        Me.TxtI01PMM.ReadOnly = True
        Me.TxtI01PMM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01PMM.Size = New System.Drawing.Size(32, 20)
        Me.TxtI01PMM.TabIndex = 32
        Me.TxtI01PMM.Tag = "I01PMM"
        '
        'TxtI01TIP
        '
        Me.TxtI01TIP.AcceptsReturn = True
        Me.TxtI01TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01TIP.BackColor = System.Drawing.Color.Linen
        Me.TxtI01TIP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01TIP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01TIP.Location = New System.Drawing.Point(259, 322)
        Me.TxtI01TIP.MaxLength = 0
        Me.TxtI01TIP.Name = "TxtI01TIP"
        Me.TxtI01TIP.ReadOnly = True
        Me.TxtI01TIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01TIP.Size = New System.Drawing.Size(32, 20)
        Me.TxtI01TIP.TabIndex = 66
        Me.TxtI01TIP.Tag = "I01TIP"
        '
        'TxtI01AGE
        '
        Me.TxtI01AGE.AcceptsReturn = True
        Me.TxtI01AGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01AGE.BackColor = System.Drawing.Color.Linen
        Me.TxtI01AGE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01AGE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01AGE.Location = New System.Drawing.Point(259, 474)
        Me.TxtI01AGE.MaxLength = 0
        Me.TxtI01AGE.Name = "TxtI01AGE"
        Me.TxtI01AGE.ReadOnly = True
        Me.TxtI01AGE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01AGE.Size = New System.Drawing.Size(80, 20)
        Me.TxtI01AGE.TabIndex = 78
        Me.TxtI01AGE.Tag = "I01AGE"
        '
        'TxtI01AAC
        '
        Me.TxtI01AAC.AcceptsReturn = True
        Me.TxtI01AAC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01AAC.BackColor = System.Drawing.Color.Linen
        Me.TxtI01AAC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01AAC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01AAC.Location = New System.Drawing.Point(299, 394)
        Me.TxtI01AAC.MaxLength = 0
        Me.TxtI01AAC.Name = "TxtI01AAC"
        Me.TxtI01AAC.ReadOnly = True
        Me.TxtI01AAC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01AAC.Size = New System.Drawing.Size(72, 20)
        Me.TxtI01AAC.TabIndex = 68
        Me.TxtI01AAC.Tag = ""
        '
        'TxtI01MMC
        '
        Me.TxtI01MMC.AcceptsReturn = True
        Me.TxtI01MMC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01MMC.BackColor = System.Drawing.Color.Linen
        Me.TxtI01MMC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01MMC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01MMC.Location = New System.Drawing.Point(259, 394)
        Me.TxtI01MMC.MaxLength = 0
        Me.TxtI01MMC.Name = "TxtI01MMC"
        Me.TxtI01MMC.ReadOnly = True
        Me.TxtI01MMC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01MMC.Size = New System.Drawing.Size(32, 20)
        Me.TxtI01MMC.TabIndex = 82
        Me.TxtI01MMC.Tag = "I01MES2"
        '
        'TxtI01FinMes
        '
        Me.TxtI01FinMes.AcceptsReturn = True
        Me.TxtI01FinMes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01FinMes.BackColor = System.Drawing.Color.Linen
        Me.TxtI01FinMes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01FinMes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01FinMes.Location = New System.Drawing.Point(259, 370)
        Me.TxtI01FinMes.MaxLength = 0
        Me.TxtI01FinMes.Name = "TxtI01FinMes"
        Me.TxtI01FinMes.ReadOnly = True
        Me.TxtI01FinMes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01FinMes.Size = New System.Drawing.Size(114, 20)
        Me.TxtI01FinMes.TabIndex = 81
        Me.TxtI01FinMes.Tag = "I01MES1"
        '
        'txtI01DIV
        '
        Me.txtI01DIV.AcceptsReturn = True
        Me.txtI01DIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtI01DIV.BackColor = System.Drawing.Color.Linen
        Me.txtI01DIV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtI01DIV.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtI01DIV.Location = New System.Drawing.Point(739, 474)
        Me.txtI01DIV.MaxLength = 0
        Me.txtI01DIV.Name = "txtI01DIV"
        Me.txtI01DIV.ReadOnly = True
        Me.txtI01DIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtI01DIV.Size = New System.Drawing.Size(72, 20)
        Me.txtI01DIV.TabIndex = 80
        Me.txtI01DIV.Tag = "I01DIV"
        '
        'TxtI01DI1
        '
        Me.TxtI01DI1.AcceptsReturn = True
        Me.TxtI01DI1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01DI1.BackColor = System.Drawing.Color.Linen
        Me.TxtI01DI1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01DI1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01DI1.Location = New System.Drawing.Point(259, 145)
        Me.TxtI01DI1.MaxLength = 0
        Me.TxtI01DI1.Name = "TxtI01DI1"
        Me.TxtI01DI1.ReadOnly = True
        Me.TxtI01DI1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01DI1.Size = New System.Drawing.Size(552, 20)
        Me.TxtI01DI1.TabIndex = 5
        Me.TxtI01DI1.Tag = "I01DIR"
        '
        'TxtI01EX1
        '
        Me.TxtI01EX1.AcceptsReturn = True
        Me.TxtI01EX1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01EX1.BackColor = System.Drawing.Color.Linen
        Me.TxtI01EX1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01EX1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01EX1.Location = New System.Drawing.Point(259, 442)
        Me.TxtI01EX1.MaxLength = 0
        Me.TxtI01EX1.Name = "TxtI01EX1"
        Me.TxtI01EX1.ReadOnly = True
        Me.TxtI01EX1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01EX1.Size = New System.Drawing.Size(80, 20)
        Me.TxtI01EX1.TabIndex = 54
        Me.TxtI01EX1.Tag = "I01EX1"
        '
        'TxtI01EX2
        '
        Me.TxtI01EX2.AcceptsReturn = True
        Me.TxtI01EX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01EX2.BackColor = System.Drawing.Color.Linen
        Me.TxtI01EX2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01EX2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01EX2.Location = New System.Drawing.Point(379, 442)
        Me.TxtI01EX2.MaxLength = 0
        Me.TxtI01EX2.Name = "TxtI01EX2"
        Me.TxtI01EX2.ReadOnly = True
        Me.TxtI01EX2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01EX2.Size = New System.Drawing.Size(80, 20)
        Me.TxtI01EX2.TabIndex = 71
        Me.TxtI01EX2.Tag = "I01EX2"
        '
        'TxtI01EX9
        '
        Me.TxtI01EX9.AcceptsReturn = True
        Me.TxtI01EX9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01EX9.BackColor = System.Drawing.Color.Linen
        Me.TxtI01EX9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01EX9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01EX9.Location = New System.Drawing.Point(739, 442)
        Me.TxtI01EX9.MaxLength = 0
        Me.TxtI01EX9.Name = "TxtI01EX9"
        Me.TxtI01EX9.ReadOnly = True
        Me.TxtI01EX9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01EX9.Size = New System.Drawing.Size(72, 20)
        Me.TxtI01EX9.TabIndex = 73
        Me.TxtI01EX9.Tag = "I01EX9"
        '
        'TxtI01EX3
        '
        Me.TxtI01EX3.AcceptsReturn = True
        Me.TxtI01EX3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01EX3.BackColor = System.Drawing.Color.Linen
        Me.TxtI01EX3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01EX3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01EX3.Location = New System.Drawing.Point(499, 442)
        Me.TxtI01EX3.MaxLength = 0
        Me.TxtI01EX3.Name = "TxtI01EX3"
        Me.TxtI01EX3.ReadOnly = True
        Me.TxtI01EX3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01EX3.Size = New System.Drawing.Size(80, 20)
        Me.TxtI01EX3.TabIndex = 75
        Me.TxtI01EX3.Tag = "I01EX3"
        Me.TxtI01EX3.Text = "Agregar SQL"
        '
        'TxtI01EX7
        '
        Me.TxtI01EX7.AcceptsReturn = True
        Me.TxtI01EX7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01EX7.BackColor = System.Drawing.Color.Linen
        Me.TxtI01EX7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01EX7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01EX7.Location = New System.Drawing.Point(619, 442)
        Me.TxtI01EX7.MaxLength = 0
        Me.TxtI01EX7.Name = "TxtI01EX7"
        Me.TxtI01EX7.ReadOnly = True
        Me.TxtI01EX7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01EX7.Size = New System.Drawing.Size(80, 20)
        Me.TxtI01EX7.TabIndex = 83
        Me.TxtI01EX7.Tag = "I01EX7"
        '
        'TxtI01DI2
        '
        Me.TxtI01DI2.AcceptsReturn = True
        Me.TxtI01DI2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01DI2.BackColor = System.Drawing.Color.Linen
        Me.TxtI01DI2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtI01DI2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtI01DI2.Location = New System.Drawing.Point(259, 169)
        Me.TxtI01DI2.MaxLength = 0
        Me.TxtI01DI2.Name = "TxtI01DI2"
        Me.TxtI01DI2.ReadOnly = True
        Me.TxtI01DI2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtI01DI2.Size = New System.Drawing.Size(552, 20)
        Me.TxtI01DI2.TabIndex = 85
        Me.TxtI01DI2.Tag = "I01DIR"
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(83, 145)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(73, 16)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "Dirección"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(83, 274)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(151, 16)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "Status de Uso Actual"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(83, 298)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(123, 16)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Mes Inicio Fiscal"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(83, 322)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(124, 16)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Tipo de Negocio"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(83, 193)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(69, 16)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Telefono"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(307, 274)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(194, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "1: Fin de Día, 2: Fin de Mes"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(83, 370)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(150, 16)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "Facturación e Invent."
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(83, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(616, 40)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Consulta Registro de Compañias "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(83, 442)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(125, 16)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "Título Existencia "
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(379, 370)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(152, 16)
        Me.Label24.TabIndex = 59
        Me.Label24.Text = "Ultimo Cierre de Mes"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(83, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(64, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Nro. RIF"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(83, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(153, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Codigo de Compañía"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(515, 217)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(44, 16)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "N.I.T."
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(307, 298)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(277, 16)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "1er. Mes del Ejercicio Para la Empresa"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(83, 394)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(142, 16)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Cuentas Por Cobrar"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(379, 394)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(162, 16)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "Mes y Año en Proceso"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(243, 442)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(15, 16)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "1"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(715, 442)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(15, 16)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "9"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(355, 442)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(15, 16)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "2"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(475, 442)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(15, 16)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "3"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(83, 474)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(129, 16)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "Título Suc. ó Age."
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(604, 477)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(128, 16)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "Título de División"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(595, 442)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "7"
        '
        'IN0105a
        '
        Me.AcceptButton = Me.CmdSalir
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(880, 557)
        Me.Controls.Add(Me.TxtI01DI2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtI01EX7)
        Me.Controls.Add(Me.TxtI01MMC)
        Me.Controls.Add(Me.TxtI01FinMes)
        Me.Controls.Add(Me.txtI01DIV)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtI01AGE)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtI01EX3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtI01EX9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtI01EX2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtI01AAC)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtI01TIP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtI01NIT)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TxtI01EX1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TxtI01DI1)
        Me.Controls.Add(Me.TxtI01USO)
        Me.Controls.Add(Me.TxtI01PMM)
        Me.Controls.Add(Me.TxtI01TLF)
        Me.Controls.Add(Me.TxtI01RIF)
        Me.Controls.Add(Me.txtI01NOM)
        Me.Controls.Add(Me.txtI01CIA)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CmdSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "IN0105a"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "IN0105a - (OBTARIX) Facturacion e Inventario"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtI01NOM As System.Windows.Forms.TextBox
    Public WithEvents txtI01CIA As System.Windows.Forms.TextBox
    Public WithEvents TxtI01TLF As System.Windows.Forms.TextBox
    Public WithEvents TxtI01RIF As System.Windows.Forms.TextBox
    Public WithEvents txtI01NIT As System.Windows.Forms.TextBox
    Public WithEvents TxtI01USO As System.Windows.Forms.TextBox
    Public WithEvents TxtI01PMM As System.Windows.Forms.TextBox
    Public WithEvents TxtI01TIP As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents TxtI01AGE As System.Windows.Forms.TextBox
    Public WithEvents TxtI01AAC As System.Windows.Forms.TextBox
    Public WithEvents TxtI01MMC As System.Windows.Forms.TextBox
    Public WithEvents TxtI01FinMes As System.Windows.Forms.TextBox
    Public WithEvents txtI01DIV As System.Windows.Forms.TextBox
    Public WithEvents TxtI01DI1 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01EX1 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01EX2 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01EX9 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01EX3 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01EX7 As System.Windows.Forms.TextBox
    Public WithEvents TxtI01DI2 As System.Windows.Forms.TextBox
#End Region 
End Class
