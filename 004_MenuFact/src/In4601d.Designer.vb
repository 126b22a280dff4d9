<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4601d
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
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4601d))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtI45DocS = New System.Windows.Forms.TextBox()
        Me.DateTimeHoy = New System.Windows.Forms.DateTimePicker()
        Me.TxtI45TxtB = New System.Windows.Forms.TextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnAge = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblAgeSal = New System.Windows.Forms.Label()
        Me.TxtI45AgeS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtI45FehS = New System.Windows.Forms.TextBox()
        Me.TxtI45Via = New System.Windows.Forms.TextBox()
        Me.TxtI45TxtA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtI45AgeD = New System.Windows.Forms.TextBox()
        Me.LblAgeDst = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtAgeS = New System.Windows.Forms.TextBox()
        Me.TxtDocS = New System.Windows.Forms.TextBox()
        Me.TxtAgeD = New System.Windows.Forms.TextBox()
        Me.ComboSta = New System.Windows.Forms.ComboBox()
        Me.DG45a = New System.Windows.Forms.DataGridView()
        Me.I45AgeS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45DocS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45FehS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Via = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45AgeD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Sta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDoc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG45a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.TxtI45DocS)
        Me.GroupBox1.Controls.Add(Me.DateTimeHoy)
        Me.GroupBox1.Controls.Add(Me.TxtI45TxtB)
        Me.GroupBox1.Controls.Add(Me.BtnAdd)
        Me.GroupBox1.Controls.Add(Me.BtnAge)
        Me.GroupBox1.Controls.Add(Me.LblMsg)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.LblCia)
        Me.GroupBox1.Controls.Add(Me.LblAgeSal)
        Me.GroupBox1.Controls.Add(Me.TxtI45AgeS)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.TxtI45FehS)
        Me.GroupBox1.Controls.Add(Me.TxtI45Via)
        Me.GroupBox1.Controls.Add(Me.TxtI45TxtA)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtI45AgeD)
        Me.GroupBox1.Controls.Add(Me.LblAgeDst)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(52, 95)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(875, 220)
        Me.GroupBox1.TabIndex = 144
        Me.GroupBox1.TabStop = False
        '
        'TxtI45DocS
        '
        Me.TxtI45DocS.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TxtI45DocS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45DocS.Location = New System.Drawing.Point(627, 91)
        Me.TxtI45DocS.MaxLength = 2
        Me.TxtI45DocS.Name = "TxtI45DocS"
        Me.TxtI45DocS.ReadOnly = True
        Me.TxtI45DocS.Size = New System.Drawing.Size(92, 20)
        Me.TxtI45DocS.TabIndex = 135
        Me.TxtI45DocS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTimeHoy
        '
        Me.DateTimeHoy.CustomFormat = "MMM-dd-yyyy"
        Me.DateTimeHoy.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeHoy.Location = New System.Drawing.Point(285, 91)
        Me.DateTimeHoy.Name = "DateTimeHoy"
        Me.DateTimeHoy.Size = New System.Drawing.Size(109, 20)
        Me.DateTimeHoy.TabIndex = 31
        '
        'TxtI45TxtB
        '
        Me.TxtI45TxtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45TxtB.Location = New System.Drawing.Point(187, 165)
        Me.TxtI45TxtB.MaxLength = 80
        Me.TxtI45TxtB.Name = "TxtI45TxtB"
        Me.TxtI45TxtB.Size = New System.Drawing.Size(532, 20)
        Me.TxtI45TxtB.TabIndex = 6
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.Color.Teal
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAdd.Location = New System.Drawing.Point(731, 114)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(129, 50)
        Me.BtnAdd.TabIndex = 9
        Me.BtnAdd.Text = "Crear Envio de Materiales"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnAge
        '
        Me.BtnAge.BackColor = System.Drawing.SystemColors.MenuText
        Me.BtnAge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAge.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAge.Location = New System.Drawing.Point(731, 68)
        Me.BtnAge.Name = "BtnAge"
        Me.BtnAge.Size = New System.Drawing.Size(128, 26)
        Me.BtnAge.TabIndex = 3
        Me.BtnAge.Text = "Agencia"
        Me.BtnAge.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(19, 189)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(840, 22)
        Me.LblMsg.TabIndex = 134
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(20, 114)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(163, 25)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "04. Nombre Transporte :"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(19, 8)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(840, 25)
        Me.LblCia.TabIndex = 108
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeSal
        '
        Me.LblAgeSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeSal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeSal.Location = New System.Drawing.Point(281, 42)
        Me.LblAgeSal.Name = "LblAgeSal"
        Me.LblAgeSal.Size = New System.Drawing.Size(300, 20)
        Me.LblAgeSal.TabIndex = 111
        Me.LblAgeSal.Text = "Suc."
        Me.LblAgeSal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI45AgeS
        '
        Me.TxtI45AgeS.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TxtI45AgeS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45AgeS.Location = New System.Drawing.Point(187, 41)
        Me.TxtI45AgeS.MaxLength = 2
        Me.TxtI45AgeS.Name = "TxtI45AgeS"
        Me.TxtI45AgeS.Size = New System.Drawing.Size(92, 20)
        Me.TxtI45AgeS.TabIndex = 1
        Me.TxtI45AgeS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(20, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 25)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "01. Agencia que Envia  : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(20, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 25)
        Me.Label8.TabIndex = 120
        Me.Label8.Text = "03. Fecha de Salida :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI45FehS
        '
        Me.TxtI45FehS.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TxtI45FehS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45FehS.Location = New System.Drawing.Point(187, 91)
        Me.TxtI45FehS.MaxLength = 7
        Me.TxtI45FehS.Name = "TxtI45FehS"
        Me.TxtI45FehS.ReadOnly = True
        Me.TxtI45FehS.Size = New System.Drawing.Size(92, 20)
        Me.TxtI45FehS.TabIndex = 2
        Me.TxtI45FehS.TabStop = False
        Me.TxtI45FehS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Via
        '
        Me.TxtI45Via.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45Via.Location = New System.Drawing.Point(187, 118)
        Me.TxtI45Via.MaxLength = 50
        Me.TxtI45Via.Name = "TxtI45Via"
        Me.TxtI45Via.Size = New System.Drawing.Size(532, 20)
        Me.TxtI45Via.TabIndex = 4
        '
        'TxtI45TxtA
        '
        Me.TxtI45TxtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45TxtA.Location = New System.Drawing.Point(187, 142)
        Me.TxtI45TxtA.MaxLength = 80
        Me.TxtI45TxtA.Name = "TxtI45TxtA"
        Me.TxtI45TxtA.Size = New System.Drawing.Size(532, 20)
        Me.TxtI45TxtA.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(20, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 25)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "02. Agencia de Destino :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(20, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 44)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "05.   Notas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        Memo Adicional."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI45AgeD
        '
        Me.TxtI45AgeD.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.TxtI45AgeD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI45AgeD.Location = New System.Drawing.Point(187, 66)
        Me.TxtI45AgeD.MaxLength = 2
        Me.TxtI45AgeD.Name = "TxtI45AgeD"
        Me.TxtI45AgeD.Size = New System.Drawing.Size(92, 20)
        Me.TxtI45AgeD.TabIndex = 2
        Me.TxtI45AgeD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeDst
        '
        Me.LblAgeDst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeDst.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeDst.Location = New System.Drawing.Point(281, 68)
        Me.LblAgeDst.Name = "LblAgeDst"
        Me.LblAgeDst.Size = New System.Drawing.Size(300, 20)
        Me.LblAgeDst.TabIndex = 115
        Me.LblAgeDst.Text = "Age."
        Me.LblAgeDst.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Logo_Cia_21
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(52, 47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(81, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 148
        Me.PictureBox1.TabStop = False
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(783, 48)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 45)
        Me.BtnEnter.TabIndex = 28
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(857, 48)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 45)
        Me.BtnSalir.TabIndex = 29
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(139, 47)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(632, 45)
        Me.LblTit.TabIndex = 145
        Me.LblTit.Text = "PREPARACION Y SEGUIMIENTO DE ENVIO DE MERCANCIA"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeS
        '
        Me.TxtAgeS.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAgeS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeS.Location = New System.Drawing.Point(74, 323)
        Me.TxtAgeS.MaxLength = 2
        Me.TxtAgeS.Name = "TxtAgeS"
        Me.TxtAgeS.Size = New System.Drawing.Size(34, 20)
        Me.TxtAgeS.TabIndex = 11
        Me.TxtAgeS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDocS
        '
        Me.TxtDocS.BackColor = System.Drawing.SystemColors.Window
        Me.TxtDocS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocS.Location = New System.Drawing.Point(113, 323)
        Me.TxtDocS.MaxLength = 7
        Me.TxtDocS.Name = "TxtDocS"
        Me.TxtDocS.Size = New System.Drawing.Size(64, 20)
        Me.TxtDocS.TabIndex = 12
        Me.TxtDocS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAgeD
        '
        Me.TxtAgeD.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAgeD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeD.Location = New System.Drawing.Point(659, 323)
        Me.TxtAgeD.MaxLength = 2
        Me.TxtAgeD.Name = "TxtAgeD"
        Me.TxtAgeD.Size = New System.Drawing.Size(34, 20)
        Me.TxtAgeD.TabIndex = 13
        Me.TxtAgeD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboSta
        '
        Me.ComboSta.FormattingEnabled = True
        Me.ComboSta.Items.AddRange(New Object() {"A: Abierto", "B: Viajando", "C: Llego Ok", "D: Llego Mal", "R: Nunca Llego", "T: Todos", "V: Ver los Mios"})
        Me.ComboSta.Location = New System.Drawing.Point(705, 320)
        Me.ComboSta.Name = "ComboSta"
        Me.ComboSta.Size = New System.Drawing.Size(148, 21)
        Me.ComboSta.TabIndex = 149
        '
        'DG45a
        '
        Me.DG45a.AllowUserToAddRows = False
        Me.DG45a.AllowUserToDeleteRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG45a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.DG45a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG45a.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DG45a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG45a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DG45a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG45a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45AgeS, Me.I45DocS, Me.I45FehS, Me.I45Via, Me.I45Itm, Me.I45AgeD, Me.I45Sta, Me.BtnDoc, Me.BtnEli, Me.BtnMod})
        Me.DG45a.Location = New System.Drawing.Point(52, 347)
        Me.DG45a.Name = "DG45a"
        Me.DG45a.ReadOnly = True
        Me.DG45a.RowHeadersWidth = 21
        Me.DG45a.Size = New System.Drawing.Size(876, 270)
        Me.DG45a.TabIndex = 154
        '
        'I45AgeS
        '
        Me.I45AgeS.DataPropertyName = "I45AgeS"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45AgeS.DefaultCellStyle = DataGridViewCellStyle33
        Me.I45AgeS.HeaderText = "Age."
        Me.I45AgeS.Name = "I45AgeS"
        Me.I45AgeS.ReadOnly = True
        Me.I45AgeS.ToolTipText = "Agencia de Salida"
        Me.I45AgeS.Width = 35
        '
        'I45DocS
        '
        Me.I45DocS.DataPropertyName = "I45DocS"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45DocS.DefaultCellStyle = DataGridViewCellStyle34
        Me.I45DocS.HeaderText = "Documento"
        Me.I45DocS.Name = "I45DocS"
        Me.I45DocS.ReadOnly = True
        Me.I45DocS.ToolTipText = "Documento de Salida"
        Me.I45DocS.Width = 70
        '
        'I45FehS
        '
        Me.I45FehS.DataPropertyName = "I45FehS"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45FehS.DefaultCellStyle = DataGridViewCellStyle35
        Me.I45FehS.HeaderText = "Fecha"
        Me.I45FehS.Name = "I45FehS"
        Me.I45FehS.ReadOnly = True
        Me.I45FehS.ToolTipText = "Fecha de Salida"
        Me.I45FehS.Width = 70
        '
        'I45Via
        '
        Me.I45Via.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I45Via.DataPropertyName = "I45Via"
        Me.I45Via.HeaderText = "Nombre del Transportista"
        Me.I45Via.Name = "I45Via"
        Me.I45Via.ReadOnly = True
        '
        'I45Itm
        '
        Me.I45Itm.DataPropertyName = "I45Itm"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Itm.DefaultCellStyle = DataGridViewCellStyle36
        Me.I45Itm.HeaderText = "Reg."
        Me.I45Itm.Name = "I45Itm"
        Me.I45Itm.ReadOnly = True
        Me.I45Itm.ToolTipText = "Cantidad de Items en la Orden"
        Me.I45Itm.Width = 35
        '
        'I45AgeD
        '
        Me.I45AgeD.DataPropertyName = "I45AgeD"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45AgeD.DefaultCellStyle = DataGridViewCellStyle37
        Me.I45AgeD.HeaderText = "Age-Dst"
        Me.I45AgeD.Name = "I45AgeD"
        Me.I45AgeD.ReadOnly = True
        Me.I45AgeD.ToolTipText = "Agencia de Destino"
        Me.I45AgeD.Width = 50
        '
        'I45Sta
        '
        Me.I45Sta.DataPropertyName = "I45Sta"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I45Sta.DefaultCellStyle = DataGridViewCellStyle38
        Me.I45Sta.HeaderText = "Status"
        Me.I45Sta.Name = "I45Sta"
        Me.I45Sta.ReadOnly = True
        Me.I45Sta.ToolTipText = "Situacion del Doc."
        Me.I45Sta.Width = 120
        '
        'BtnDoc
        '
        Me.BtnDoc.DataPropertyName = "BtnDoc"
        Me.BtnDoc.HeaderText = ""
        Me.BtnDoc.Name = "BtnDoc"
        Me.BtnDoc.ReadOnly = True
        Me.BtnDoc.Text = "Doc."
        Me.BtnDoc.ToolTipText = "Ver e Imprimir Documento"
        Me.BtnDoc.UseColumnTextForButtonValue = True
        Me.BtnDoc.Width = 35
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 35
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 35
        '
        'In4601d
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(980, 637)
        Me.Controls.Add(Me.DG45a)
        Me.Controls.Add(Me.ComboSta)
        Me.Controls.Add(Me.TxtAgeD)
        Me.Controls.Add(Me.TxtDocS)
        Me.Controls.Add(Me.TxtAgeS)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4601d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4601d"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG45a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtI45TxtB As System.Windows.Forms.TextBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnAge As System.Windows.Forms.Button
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblAgeSal As System.Windows.Forms.Label
    Friend WithEvents TxtI45AgeS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtI45FehS As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Via As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45TxtA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtI45AgeD As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeDst As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents DateTimeHoy As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtAgeS As System.Windows.Forms.TextBox
    Friend WithEvents TxtDocS As System.Windows.Forms.TextBox
    Friend WithEvents TxtAgeD As System.Windows.Forms.TextBox
    Friend WithEvents ComboSta As System.Windows.Forms.ComboBox
    Friend WithEvents DG45a As System.Windows.Forms.DataGridView
    Friend WithEvents TxtI45DocS As System.Windows.Forms.TextBox
    Friend WithEvents I45AgeS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45DocS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45FehS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45Via As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45Itm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45AgeD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45Sta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDoc As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
