<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2001a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2001a))
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.TxtI20Min = New System.Windows.Forms.TextBox()
        Me.LblQueCosto = New System.Windows.Forms.Label()
        Me.TxtI20Pak = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtI20Fx2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CBI20Fx1 = New System.Windows.Forms.ComboBox()
        Me.TxtI20Fx1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblI12Nam = New System.Windows.Forms.Label()
        Me.LblI11Nam = New System.Windows.Forms.Label()
        Me.TxtI20Sln = New System.Windows.Forms.TextBox()
        Me.TxtI20Lin = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI20Ps1 = New System.Windows.Forms.TextBox()
        Me.CBI20Ps1 = New System.Windows.Forms.ComboBox()
        Me.LblI20Tdx = New System.Windows.Forms.Label()
        Me.CBI20Sit = New System.Windows.Forms.ComboBox()
        Me.TxtI20Sit = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtI20Nam = New System.Windows.Forms.TextBox()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.TxtI20Cia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtI20Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI20Cod = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtI20Ara = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtI20Maq = New System.Windows.Forms.TextBox()
        Me.TxtI20Fra = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtI20Vcm = New System.Windows.Forms.TextBox()
        Me.TxtI20Max = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtI20Tdm = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtI20Ps2 = New System.Windows.Forms.TextBox()
        Me.TxtI20Tm2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtI20Tm1 = New System.Windows.Forms.TextBox()
        Me.CBI20Tm1 = New System.Windows.Forms.ComboBox()
        Me.TxtI20Tm3 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtI20Tm4 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtI20Tda = New System.Windows.Forms.TextBox()
        Me.CBI20Tda = New System.Windows.Forms.ComboBox()
        Me.LblE10Nam = New System.Windows.Forms.Label()
        Me.TxtI20Prv = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtI20x01 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtI20x02 = New System.Windows.Forms.TextBox()
        Me.TxtI20x03 = New System.Windows.Forms.TextBox()
        Me.TxtI20x04 = New System.Windows.Forms.TextBox()
        Me.TxtI20x06 = New System.Windows.Forms.TextBox()
        Me.TxtI20x05 = New System.Windows.Forms.TextBox()
        Me.BtnCodFab = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(604, 45)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(80, 40)
        Me.BtnValidar.TabIndex = 0
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnInsertar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnInsertar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(677, 87)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInsertar.Size = New System.Drawing.Size(80, 40)
        Me.BtnInsertar.TabIndex = 93
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'TxtI20Min
        '
        Me.TxtI20Min.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Min.Location = New System.Drawing.Point(240, 364)
        Me.TxtI20Min.MaxLength = 9
        Me.TxtI20Min.Name = "TxtI20Min"
        Me.TxtI20Min.Size = New System.Drawing.Size(70, 20)
        Me.TxtI20Min.TabIndex = 31
        Me.TxtI20Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblQueCosto
        '
        Me.LblQueCosto.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblQueCosto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQueCosto.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblQueCosto.Location = New System.Drawing.Point(59, 364)
        Me.LblQueCosto.Name = "LblQueCosto"
        Me.LblQueCosto.Size = New System.Drawing.Size(180, 20)
        Me.LblQueCosto.TabIndex = 222
        Me.LblQueCosto.Text = "12- Cant. Minima Stock:"
        Me.LblQueCosto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Pak
        '
        Me.TxtI20Pak.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Pak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Pak.Location = New System.Drawing.Point(319, 342)
        Me.TxtI20Pak.MaxLength = 10
        Me.TxtI20Pak.Name = "TxtI20Pak"
        Me.TxtI20Pak.Size = New System.Drawing.Size(258, 20)
        Me.TxtI20Pak.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(60, 342)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(180, 20)
        Me.Label11.TabIndex = 221
        Me.Label11.Text = "11- Descripcion Empaque :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Fx2
        '
        Me.TxtI20Fx2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Fx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Fx2.Location = New System.Drawing.Point(668, 322)
        Me.TxtI20Fx2.MaxLength = 3
        Me.TxtI20Fx2.Name = "TxtI20Fx2"
        Me.TxtI20Fx2.Size = New System.Drawing.Size(75, 20)
        Me.TxtI20Fx2.TabIndex = 24
        Me.TxtI20Fx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(582, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 20)
        Me.Label10.TabIndex = 220
        Me.Label10.Text = "Fracciones: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBI20Fx1
        '
        Me.CBI20Fx1.BackColor = System.Drawing.SystemColors.Info
        Me.CBI20Fx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBI20Fx1.FormattingEnabled = True
        Me.CBI20Fx1.Items.AddRange(New Object() {"N - No tiene Fracciones (Debe Colocar 1)", "S - Si Tiene. Indique CUANTAS x Unidad -->"})
        Me.CBI20Fx1.Location = New System.Drawing.Point(319, 320)
        Me.CBI20Fx1.Name = "CBI20Fx1"
        Me.CBI20Fx1.Size = New System.Drawing.Size(258, 21)
        Me.CBI20Fx1.TabIndex = 23
        '
        'TxtI20Fx1
        '
        Me.TxtI20Fx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Fx1.Location = New System.Drawing.Point(273, 320)
        Me.TxtI20Fx1.Name = "TxtI20Fx1"
        Me.TxtI20Fx1.ReadOnly = True
        Me.TxtI20Fx1.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Fx1.TabIndex = 219
        Me.TxtI20Fx1.TabStop = False
        Me.TxtI20Fx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(60, 320)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(180, 20)
        Me.Label9.TabIndex = 218
        Me.Label9.Text = "10- Viene Fraccionado ? :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI12Nam
        '
        Me.LblI12Nam.AutoSize = True
        Me.LblI12Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI12Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblI12Nam.Location = New System.Drawing.Point(316, 244)
        Me.LblI12Nam.Name = "LblI12Nam"
        Me.LblI12Nam.Size = New System.Drawing.Size(76, 16)
        Me.LblI12Nam.TabIndex = 217
        Me.LblI12Nam.Text = "Sub Linea"
        Me.LblI12Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI11Nam
        '
        Me.LblI11Nam.AutoSize = True
        Me.LblI11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI11Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblI11Nam.Location = New System.Drawing.Point(316, 222)
        Me.LblI11Nam.Name = "LblI11Nam"
        Me.LblI11Nam.Size = New System.Drawing.Size(45, 16)
        Me.LblI11Nam.TabIndex = 216
        Me.LblI11Nam.Text = "Linea"
        Me.LblI11Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Sln
        '
        Me.TxtI20Sln.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Sln.Location = New System.Drawing.Point(273, 244)
        Me.TxtI20Sln.Name = "TxtI20Sln"
        Me.TxtI20Sln.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Sln.TabIndex = 16
        Me.TxtI20Sln.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Lin
        '
        Me.TxtI20Lin.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Lin.Location = New System.Drawing.Point(273, 222)
        Me.TxtI20Lin.Name = "TxtI20Lin"
        Me.TxtI20Lin.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Lin.TabIndex = 15
        Me.TxtI20Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(60, 244)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(180, 20)
        Me.Label6.TabIndex = 215
        Me.Label6.Text = "08- Sub_Linea :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(60, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 20)
        Me.Label5.TabIndex = 214
        Me.Label5.Text = "07- Linea :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Ps1
        '
        Me.TxtI20Ps1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Ps1.Location = New System.Drawing.Point(273, 402)
        Me.TxtI20Ps1.MaxLength = 1
        Me.TxtI20Ps1.Name = "TxtI20Ps1"
        Me.TxtI20Ps1.ReadOnly = True
        Me.TxtI20Ps1.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Ps1.TabIndex = 213
        Me.TxtI20Ps1.TabStop = False
        Me.TxtI20Ps1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBI20Ps1
        '
        Me.CBI20Ps1.AllowDrop = True
        Me.CBI20Ps1.BackColor = System.Drawing.SystemColors.Info
        Me.CBI20Ps1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBI20Ps1.FormattingEnabled = True
        Me.CBI20Ps1.Items.AddRange(New Object() {"0 - No Aplica", "1 - Kilos", "2 - Toneladas", "4 - Litros", "5 - Onzas", "6 - Galones"})
        Me.CBI20Ps1.Location = New System.Drawing.Point(319, 402)
        Me.CBI20Ps1.Name = "CBI20Ps1"
        Me.CBI20Ps1.Size = New System.Drawing.Size(258, 21)
        Me.CBI20Ps1.TabIndex = 41
        '
        'LblI20Tdx
        '
        Me.LblI20Tdx.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI20Tdx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Tdx.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI20Tdx.Location = New System.Drawing.Point(59, 468)
        Me.LblI20Tdx.Name = "LblI20Tdx"
        Me.LblI20Tdx.Size = New System.Drawing.Size(180, 20)
        Me.LblI20Tdx.TabIndex = 212
        Me.LblI20Tdx.Text = "15- Maquina donde Aplica : "
        Me.LblI20Tdx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBI20Sit
        '
        Me.CBI20Sit.BackColor = System.Drawing.SystemColors.Info
        Me.CBI20Sit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBI20Sit.FormattingEnabled = True
        Me.CBI20Sit.Items.AddRange(New Object() {"A - Activo", "R - Retirado", "S - Suspendido"})
        Me.CBI20Sit.Location = New System.Drawing.Point(320, 155)
        Me.CBI20Sit.Name = "CBI20Sit"
        Me.CBI20Sit.Size = New System.Drawing.Size(100, 21)
        Me.CBI20Sit.TabIndex = 7
        '
        'TxtI20Sit
        '
        Me.TxtI20Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Sit.Location = New System.Drawing.Point(273, 155)
        Me.TxtI20Sit.MaxLength = 1
        Me.TxtI20Sit.Name = "TxtI20Sit"
        Me.TxtI20Sit.ReadOnly = True
        Me.TxtI20Sit.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Sit.TabIndex = 211
        Me.TxtI20Sit.TabStop = False
        Me.TxtI20Sit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(59, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 210
        Me.Label1.Text = "04- Situacion : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Nam
        '
        Me.TxtI20Nam.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Nam.Location = New System.Drawing.Point(319, 133)
        Me.TxtI20Nam.MaxLength = 40
        Me.TxtI20Nam.Name = "TxtI20Nam"
        Me.TxtI20Nam.Size = New System.Drawing.Size(426, 20)
        Me.TxtI20Nam.TabIndex = 5
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.White
        Me.BtnEliminar.Location = New System.Drawing.Point(604, 86)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(80, 40)
        Me.BtnEliminar.TabIndex = 91
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(677, 45)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 1
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTipNam
        '
        Me.LblTipNam.AutoSize = True
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTipNam.Location = New System.Drawing.Point(321, 112)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(39, 16)
        Me.LblTipNam.TabIndex = 205
        Me.LblTipNam.Text = "Tipo"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(321, 90)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(34, 16)
        Me.LblCiaNam.TabIndex = 204
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Cia
        '
        Me.TxtI20Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cia.Location = New System.Drawing.Point(273, 90)
        Me.TxtI20Cia.MaxLength = 2
        Me.TxtI20Cia.Name = "TxtI20Cia"
        Me.TxtI20Cia.ReadOnly = True
        Me.TxtI20Cia.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Cia.TabIndex = 197
        Me.TxtI20Cia.TabStop = False
        Me.TxtI20Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(60, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 203
        Me.Label2.Text = "01- Compañia  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Tip
        '
        Me.TxtI20Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tip.Location = New System.Drawing.Point(273, 112)
        Me.TxtI20Tip.MaxLength = 2
        Me.TxtI20Tip.Name = "TxtI20Tip"
        Me.TxtI20Tip.ReadOnly = True
        Me.TxtI20Tip.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Tip.TabIndex = 195
        Me.TxtI20Tip.TabStop = False
        Me.TxtI20Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(60, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 20)
        Me.Label4.TabIndex = 202
        Me.Label4.Text = "02- Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Cod
        '
        Me.TxtI20Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cod.Location = New System.Drawing.Point(240, 133)
        Me.TxtI20Cod.MaxLength = 7
        Me.TxtI20Cod.Name = "TxtI20Cod"
        Me.TxtI20Cod.ReadOnly = True
        Me.TxtI20Cod.Size = New System.Drawing.Size(70, 20)
        Me.TxtI20Cod.TabIndex = 196
        Me.TxtI20Cod.TabStop = False
        Me.TxtI20Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(60, 134)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(180, 20)
        Me.Label27.TabIndex = 200
        Me.Label27.Text = "03- Codigo y Nombre :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.ForeColor = System.Drawing.Color.Black
        Me.LblFecha.Location = New System.Drawing.Point(426, 157)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(319, 20)
        Me.LblFecha.TabIndex = 227
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(60, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(535, 35)
        Me.Label7.TabIndex = 228
        Me.Label7.Text = "Mantenimiento: Ficha del Producto"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI20Ara
        '
        Me.TxtI20Ara.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Ara.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Ara.Location = New System.Drawing.Point(240, 178)
        Me.TxtI20Ara.MaxLength = 7
        Me.TxtI20Ara.Name = "TxtI20Ara"
        Me.TxtI20Ara.Size = New System.Drawing.Size(70, 20)
        Me.TxtI20Ara.TabIndex = 10
        Me.TxtI20Ara.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(60, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 20)
        Me.Label8.TabIndex = 230
        Me.Label8.Text = "05- Codigo Arancelario :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Maq
        '
        Me.TxtI20Maq.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Maq.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Maq.Location = New System.Drawing.Point(319, 468)
        Me.TxtI20Maq.MaxLength = 5
        Me.TxtI20Maq.Name = "TxtI20Maq"
        Me.TxtI20Maq.Size = New System.Drawing.Size(258, 20)
        Me.TxtI20Maq.TabIndex = 52
        '
        'TxtI20Fra
        '
        Me.TxtI20Fra.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Fra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Fra.Location = New System.Drawing.Point(607, 342)
        Me.TxtI20Fra.MaxLength = 10
        Me.TxtI20Fra.Name = "TxtI20Fra"
        Me.TxtI20Fra.Size = New System.Drawing.Size(136, 20)
        Me.TxtI20Fra.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(319, 182)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(359, 16)
        Me.Label12.TabIndex = 233
        Me.Label12.Text = "El Producto es Perecedero ? Se Vence ? : "
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI20Vcm
        '
        Me.TxtI20Vcm.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Vcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Vcm.Location = New System.Drawing.Point(706, 178)
        Me.TxtI20Vcm.MaxLength = 1
        Me.TxtI20Vcm.Name = "TxtI20Vcm"
        Me.TxtI20Vcm.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Vcm.TabIndex = 11
        Me.TxtI20Vcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Max
        '
        Me.TxtI20Max.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Max.Location = New System.Drawing.Point(608, 366)
        Me.TxtI20Max.MaxLength = 9
        Me.TxtI20Max.Name = "TxtI20Max"
        Me.TxtI20Max.Size = New System.Drawing.Size(135, 20)
        Me.TxtI20Max.TabIndex = 32
        Me.TxtI20Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(318, 366)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(259, 20)
        Me.Label13.TabIndex = 236
        Me.Label13.Text = "Cantidad Maxima Stock: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI20Tdm
        '
        Me.TxtI20Tdm.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Tdm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tdm.Location = New System.Drawing.Point(273, 468)
        Me.TxtI20Tdm.MaxLength = 2
        Me.TxtI20Tdm.Name = "TxtI20Tdm"
        Me.TxtI20Tdm.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Tdm.TabIndex = 51
        Me.TxtI20Tdm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(59, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(180, 20)
        Me.Label14.TabIndex = 238
        Me.Label14.Text = "13- Unidad de PESO: "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(605, 403)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 20)
        Me.Label15.TabIndex = 239
        Me.Label15.Text = "Peso: "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI20Ps2
        '
        Me.TxtI20Ps2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Ps2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Ps2.Location = New System.Drawing.Point(668, 402)
        Me.TxtI20Ps2.MaxLength = 9
        Me.TxtI20Ps2.Name = "TxtI20Ps2"
        Me.TxtI20Ps2.Size = New System.Drawing.Size(75, 20)
        Me.TxtI20Ps2.TabIndex = 42
        Me.TxtI20Ps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Tm2
        '
        Me.TxtI20Tm2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Tm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tm2.Location = New System.Drawing.Point(668, 426)
        Me.TxtI20Tm2.MaxLength = 9
        Me.TxtI20Tm2.Name = "TxtI20Tm2"
        Me.TxtI20Tm2.Size = New System.Drawing.Size(75, 20)
        Me.TxtI20Tm2.TabIndex = 46
        Me.TxtI20Tm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(605, 427)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 20)
        Me.Label16.TabIndex = 244
        Me.Label16.Text = "Alto: "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(59, 424)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(180, 20)
        Me.Label17.TabIndex = 243
        Me.Label17.Text = "14- Unidad de MEDIDA: "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Tm1
        '
        Me.TxtI20Tm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tm1.Location = New System.Drawing.Point(273, 426)
        Me.TxtI20Tm1.MaxLength = 1
        Me.TxtI20Tm1.Name = "TxtI20Tm1"
        Me.TxtI20Tm1.ReadOnly = True
        Me.TxtI20Tm1.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Tm1.TabIndex = 242
        Me.TxtI20Tm1.TabStop = False
        Me.TxtI20Tm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBI20Tm1
        '
        Me.CBI20Tm1.AllowDrop = True
        Me.CBI20Tm1.BackColor = System.Drawing.SystemColors.Info
        Me.CBI20Tm1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBI20Tm1.FormattingEnabled = True
        Me.CBI20Tm1.Items.AddRange(New Object() {"0 - No Aplica", "1 - Metros", "2 - Pulgadas"})
        Me.CBI20Tm1.Location = New System.Drawing.Point(319, 426)
        Me.CBI20Tm1.Name = "CBI20Tm1"
        Me.CBI20Tm1.Size = New System.Drawing.Size(258, 21)
        Me.CBI20Tm1.TabIndex = 45
        '
        'TxtI20Tm3
        '
        Me.TxtI20Tm3.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Tm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tm3.Location = New System.Drawing.Point(668, 446)
        Me.TxtI20Tm3.MaxLength = 9
        Me.TxtI20Tm3.Name = "TxtI20Tm3"
        Me.TxtI20Tm3.Size = New System.Drawing.Size(75, 20)
        Me.TxtI20Tm3.TabIndex = 47
        Me.TxtI20Tm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(605, 447)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 20)
        Me.Label18.TabIndex = 246
        Me.Label18.Text = "Ancho: "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI20Tm4
        '
        Me.TxtI20Tm4.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Tm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tm4.Location = New System.Drawing.Point(668, 466)
        Me.TxtI20Tm4.MaxLength = 9
        Me.TxtI20Tm4.Name = "TxtI20Tm4"
        Me.TxtI20Tm4.Size = New System.Drawing.Size(75, 20)
        Me.TxtI20Tm4.TabIndex = 48
        Me.TxtI20Tm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(605, 467)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 20)
        Me.Label19.TabIndex = 248
        Me.Label19.Text = "Largo: "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(60, 290)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 20)
        Me.Label3.TabIndex = 199
        Me.Label3.Text = "09- Clase de Producto :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Tda
        '
        Me.TxtI20Tda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tda.Location = New System.Drawing.Point(273, 291)
        Me.TxtI20Tda.Name = "TxtI20Tda"
        Me.TxtI20Tda.ReadOnly = True
        Me.TxtI20Tda.Size = New System.Drawing.Size(37, 20)
        Me.TxtI20Tda.TabIndex = 208
        Me.TxtI20Tda.TabStop = False
        Me.TxtI20Tda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBI20Tda
        '
        Me.CBI20Tda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBI20Tda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBI20Tda.FormattingEnabled = True
        Me.CBI20Tda.Items.AddRange(New Object() {"1 - Productos Terminados para la Venta Directa ", "2 - Combo o Juego de Productos y/o Servicios", "3 - Equipos Con SERIAL o Contrato de Venta", "4 - Repuesto", "5 - Semi-Terminado", "6 - Materia Prima", "7 - Producto Bruto", "9 - Servicios / Alquileres / Arrendamientos"})
        Me.CBI20Tda.Location = New System.Drawing.Point(318, 289)
        Me.CBI20Tda.Name = "CBI20Tda"
        Me.CBI20Tda.Size = New System.Drawing.Size(427, 24)
        Me.CBI20Tda.TabIndex = 21
        '
        'LblE10Nam
        '
        Me.LblE10Nam.AutoSize = True
        Me.LblE10Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE10Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblE10Nam.Location = New System.Drawing.Point(316, 200)
        Me.LblE10Nam.Name = "LblE10Nam"
        Me.LblE10Nam.Size = New System.Drawing.Size(80, 16)
        Me.LblE10Nam.TabIndex = 252
        Me.LblE10Nam.Text = "Proveedor"
        Me.LblE10Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Prv
        '
        Me.TxtI20Prv.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Prv.Location = New System.Drawing.Point(240, 200)
        Me.TxtI20Prv.MaxLength = 7
        Me.TxtI20Prv.Name = "TxtI20Prv"
        Me.TxtI20Prv.Size = New System.Drawing.Size(70, 20)
        Me.TxtI20Prv.TabIndex = 14
        Me.TxtI20Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(60, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 20)
        Me.Label21.TabIndex = 251
        Me.Label21.Text = "06- Proveedor Principal :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(59, 275)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(688, 6)
        Me.Label20.TabIndex = 253
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20x01
        '
        Me.TxtI20x01.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x01.Location = New System.Drawing.Point(177, 518)
        Me.TxtI20x01.MaxLength = 40
        Me.TxtI20x01.Name = "TxtI20x01"
        Me.TxtI20x01.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x01.TabIndex = 254
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label22.Location = New System.Drawing.Point(60, 497)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(681, 20)
        Me.Label22.TabIndex = 255
        Me.Label22.Text = "16- Descripcion Adicional. 40 Caracteres por Bloque, 80 por Linea, Total: 240 Cara" & _
            "ct."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20x02
        '
        Me.TxtI20x02.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x02.Location = New System.Drawing.Point(461, 519)
        Me.TxtI20x02.MaxLength = 40
        Me.TxtI20x02.Name = "TxtI20x02"
        Me.TxtI20x02.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x02.TabIndex = 256
        '
        'TxtI20x03
        '
        Me.TxtI20x03.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x03.Location = New System.Drawing.Point(177, 539)
        Me.TxtI20x03.MaxLength = 40
        Me.TxtI20x03.Name = "TxtI20x03"
        Me.TxtI20x03.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x03.TabIndex = 257
        '
        'TxtI20x04
        '
        Me.TxtI20x04.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x04.Location = New System.Drawing.Point(461, 539)
        Me.TxtI20x04.MaxLength = 40
        Me.TxtI20x04.Name = "TxtI20x04"
        Me.TxtI20x04.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x04.TabIndex = 258
        '
        'TxtI20x06
        '
        Me.TxtI20x06.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x06.Location = New System.Drawing.Point(460, 560)
        Me.TxtI20x06.MaxLength = 40
        Me.TxtI20x06.Name = "TxtI20x06"
        Me.TxtI20x06.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x06.TabIndex = 260
        '
        'TxtI20x05
        '
        Me.TxtI20x05.BackColor = System.Drawing.SystemColors.Window
        Me.TxtI20x05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtI20x05.Location = New System.Drawing.Point(176, 560)
        Me.TxtI20x05.MaxLength = 40
        Me.TxtI20x05.Name = "TxtI20x05"
        Me.TxtI20x05.Size = New System.Drawing.Size(280, 20)
        Me.TxtI20x05.TabIndex = 259
        '
        'BtnCodFab
        '
        Me.BtnCodFab.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnCodFab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCodFab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCodFab.Location = New System.Drawing.Point(647, 218)
        Me.BtnCodFab.Name = "BtnCodFab"
        Me.BtnCodFab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCodFab.Size = New System.Drawing.Size(100, 46)
        Me.BtnCodFab.TabIndex = 261
        Me.BtnCodFab.Text = "Codigo de Fabrica"
        Me.BtnCodFab.UseVisualStyleBackColor = False
        '
        'IN2001a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 598)
        Me.Controls.Add(Me.BtnCodFab)
        Me.Controls.Add(Me.TxtI20x06)
        Me.Controls.Add(Me.TxtI20x05)
        Me.Controls.Add(Me.TxtI20x04)
        Me.Controls.Add(Me.TxtI20x03)
        Me.Controls.Add(Me.TxtI20x02)
        Me.Controls.Add(Me.TxtI20x01)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LblE10Nam)
        Me.Controls.Add(Me.TxtI20Prv)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TxtI20Tm4)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtI20Tm3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtI20Tm2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TxtI20Tm1)
        Me.Controls.Add(Me.CBI20Tm1)
        Me.Controls.Add(Me.TxtI20Ps2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtI20Tdm)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtI20Max)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtI20Vcm)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtI20Fra)
        Me.Controls.Add(Me.TxtI20Maq)
        Me.Controls.Add(Me.TxtI20Ara)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.CBI20Tda)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.TxtI20Min)
        Me.Controls.Add(Me.LblQueCosto)
        Me.Controls.Add(Me.TxtI20Pak)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtI20Fx2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CBI20Fx1)
        Me.Controls.Add(Me.TxtI20Fx1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblI12Nam)
        Me.Controls.Add(Me.LblI11Nam)
        Me.Controls.Add(Me.TxtI20Sln)
        Me.Controls.Add(Me.TxtI20Lin)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtI20Ps1)
        Me.Controls.Add(Me.CBI20Ps1)
        Me.Controls.Add(Me.LblI20Tdx)
        Me.Controls.Add(Me.CBI20Sit)
        Me.Controls.Add(Me.TxtI20Sit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtI20Tda)
        Me.Controls.Add(Me.TxtI20Nam)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.TxtI20Cia)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtI20Tip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtI20Cod)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2001a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2001a"
        AddHandler Me.Load, AddressOf IN2001a_Load
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Public WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents TxtI20Min As System.Windows.Forms.TextBox
    Friend WithEvents LblQueCosto As System.Windows.Forms.Label
    Friend WithEvents TxtI20Pak As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Fx2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CBI20Fx1 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtI20Fx1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblI12Nam As System.Windows.Forms.Label
    Friend WithEvents LblI11Nam As System.Windows.Forms.Label
    Friend WithEvents TxtI20Sln As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Lin As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Ps1 As System.Windows.Forms.TextBox
    Friend WithEvents CBI20Ps1 As System.Windows.Forms.ComboBox
    Friend WithEvents LblI20Tdx As System.Windows.Forms.Label
    Friend WithEvents CBI20Sit As System.Windows.Forms.ComboBox
    Friend WithEvents TxtI20Sit As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Nam As System.Windows.Forms.TextBox
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents TxtI20Cia As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Tip As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Cod As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Ara As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Maq As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Fra As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Vcm As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Max As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Tdm As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Ps2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Tm2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Tm1 As System.Windows.Forms.TextBox
    Friend WithEvents CBI20Tm1 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtI20Tm3 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Tm4 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Tda As System.Windows.Forms.TextBox
    Friend WithEvents CBI20Tda As System.Windows.Forms.ComboBox
    Friend WithEvents LblE10Nam As System.Windows.Forms.Label
    Friend WithEvents TxtI20Prv As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtI20x01 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtI20x02 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20x03 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20x04 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20x06 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20x05 As System.Windows.Forms.TextBox
    Public WithEvents BtnCodFab As Button
End Class
