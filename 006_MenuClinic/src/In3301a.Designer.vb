<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3301a
    Inherits System.Windows.Forms.Form

    'Form esta sobreescribiendo a Dispose para limpiar la lista de componentes.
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnIn4301p = New System.Windows.Forms.Button()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnCliente = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.BtnIn4358 = New System.Windows.Forms.Button()
        Me.BtnFactura = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnCotizacion = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuDeConsultasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2206a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4306a = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtCrd = New System.Windows.Forms.TextBox()
        Me.TxtPvP = New System.Windows.Forms.TextBox()
        Me.ComboTrnV = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtG11Nam = New System.Windows.Forms.TextBox()
        Me.TxtG11Cod = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtInicioMes = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.TxtAGENro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCIANro = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.DtpI33FEH = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.MenuIn2001a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn0501a = New System.Windows.Forms.ToolStripMenuItem()
        Me.CUSTOMERSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnIn4301p)
        Me.Panel2.Controls.Add(Me.BtnRefresh)
        Me.Panel2.Controls.Add(Me.BtnCliente)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.BtnIn4358)
        Me.Panel2.Controls.Add(Me.BtnFactura)
        Me.Panel2.Controls.Add(Me.BtnSalir)
        Me.Panel2.Controls.Add(Me.BtnCotizacion)
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Location = New System.Drawing.Point(78, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 335)
        Me.Panel2.TabIndex = 109
        '
        'BtnIn4301p
        '
        Me.BtnIn4301p.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn4301p.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnIn4301p.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn4301p.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn4301p.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn4301p.Location = New System.Drawing.Point(15, 80)
        Me.BtnIn4301p.Name = "BtnIn4301p"
        Me.BtnIn4301p.Size = New System.Drawing.Size(140, 35)
        Me.BtnIn4301p.TabIndex = 117
        Me.BtnIn4301p.Text = "Modificar Factura"
        Me.BtnIn4301p.UseVisualStyleBackColor = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(15, 279)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(71, 35)
        Me.BtnRefresh.TabIndex = 116
        Me.BtnRefresh.Text = "Enter"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnCliente
        '
        Me.BtnCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCliente.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCliente.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCliente.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCliente.Location = New System.Drawing.Point(15, 201)
        Me.BtnCliente.Name = "BtnCliente"
        Me.BtnCliente.Size = New System.Drawing.Size(140, 35)
        Me.BtnCliente.TabIndex = 13
        Me.BtnCliente.Text = "Cliente Nuevo"
        Me.BtnCliente.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button2.Location = New System.Drawing.Point(15, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(140, 35)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "DISPONIBLE"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'BtnIn4358
        '
        Me.BtnIn4358.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn4358.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnIn4358.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn4358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn4358.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn4358.Location = New System.Drawing.Point(15, 118)
        Me.BtnIn4358.Name = "BtnIn4358"
        Me.BtnIn4358.Size = New System.Drawing.Size(140, 35)
        Me.BtnIn4358.TabIndex = 2
        Me.BtnIn4358.Text = "DISPONIBLE"
        Me.BtnIn4358.UseVisualStyleBackColor = False
        '
        'BtnFactura
        '
        Me.BtnFactura.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnFactura.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnFactura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFactura.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFactura.Location = New System.Drawing.Point(15, 43)
        Me.BtnFactura.Name = "BtnFactura"
        Me.BtnFactura.Size = New System.Drawing.Size(140, 35)
        Me.BtnFactura.TabIndex = 0
        Me.BtnFactura.Text = "Factura Nueva"
        Me.BtnFactura.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(92, 279)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(64, 35)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnCotizacion
        '
        Me.BtnCotizacion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCotizacion.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCotizacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCotizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCotizacion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCotizacion.Location = New System.Drawing.Point(15, 238)
        Me.BtnCotizacion.Name = "BtnCotizacion"
        Me.BtnCotizacion.Size = New System.Drawing.Size(140, 35)
        Me.BtnCotizacion.TabIndex = 1
        Me.BtnCotizacion.Text = "Cotizaciones"
        Me.BtnCotizacion.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuDeConsultasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(169, 25)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuDeConsultasToolStripMenuItem
        '
        Me.MenuDeConsultasToolStripMenuItem.AutoSize = False
        Me.MenuDeConsultasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn2206a, Me.MenuIn4306a, Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem, Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem})
        Me.MenuDeConsultasToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuDeConsultasToolStripMenuItem.Name = "MenuDeConsultasToolStripMenuItem"
        Me.MenuDeConsultasToolStripMenuItem.Size = New System.Drawing.Size(130, 21)
        Me.MenuDeConsultasToolStripMenuItem.Text = "MENU"
        Me.MenuDeConsultasToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'MenuIn2206a
        '
        Me.MenuIn2206a.Name = "MenuIn2206a"
        Me.MenuIn2206a.Size = New System.Drawing.Size(314, 22)
        Me.MenuIn2206a.Text = "Ver Existencia"
        '
        'MenuIn4306a
        '
        Me.MenuIn4306a.Name = "MenuIn4306a"
        Me.MenuIn4306a.Size = New System.Drawing.Size(314, 22)
        Me.MenuIn4306a.Text = "Ver Facturas del Dia"
        '
        'SolicitarMercanciaAOtraAgenciaToolStripMenuItem
        '
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Name = "SolicitarMercanciaAOtraAgenciaToolStripMenuItem"
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Text = "Solicitar Mercancia a otra Agencia"
        '
        'SepararMercanciaASolicitudDelClienteToolStripMenuItem
        '
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Name = "SepararMercanciaASolicitudDelClienteToolStripMenuItem"
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Text = "Separar Mercancia a solicitud del Cliente"
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.Color.Lavender
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(77, 432)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(824, 20)
        Me.TxtMsg.TabIndex = 112
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(253, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(466, 86)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "Facturacion de Productos y Servicios"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtCrd)
        Me.Panel1.Controls.Add(Me.TxtPvP)
        Me.Panel1.Controls.Add(Me.ComboTrnV)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TxtG11Nam)
        Me.Panel1.Controls.Add(Me.TxtG11Cod)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtInicioMes)
        Me.Panel1.Controls.Add(Me.LblAgeNam)
        Me.Panel1.Controls.Add(Me.TxtAGENro)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtCIANro)
        Me.Panel1.Controls.Add(Me.LblCiaNam)
        Me.Panel1.Controls.Add(Me.DtpI33FEH)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(253, 184)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 246)
        Me.Panel1.TabIndex = 110
        '
        'TxtCrd
        '
        Me.TxtCrd.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtCrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrd.Location = New System.Drawing.Point(336, 163)
        Me.TxtCrd.Name = "TxtCrd"
        Me.TxtCrd.ReadOnly = True
        Me.TxtCrd.Size = New System.Drawing.Size(180, 20)
        Me.TxtCrd.TabIndex = 118
        Me.TxtCrd.TabStop = False
        '
        'TxtPvP
        '
        Me.TxtPvP.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtPvP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPvP.Location = New System.Drawing.Point(154, 163)
        Me.TxtPvP.Name = "TxtPvP"
        Me.TxtPvP.ReadOnly = True
        Me.TxtPvP.Size = New System.Drawing.Size(180, 20)
        Me.TxtPvP.TabIndex = 117
        Me.TxtPvP.TabStop = False
        '
        'ComboTrnV
        '
        Me.ComboTrnV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrnV.FormattingEnabled = True
        Me.ComboTrnV.Location = New System.Drawing.Point(154, 139)
        Me.ComboTrnV.Name = "ComboTrnV"
        Me.ComboTrnV.Size = New System.Drawing.Size(362, 21)
        Me.ComboTrnV.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(9, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 23)
        Me.Label9.TabIndex = 116
        Me.Label9.Text = "07. Tipo de Operacion:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG11Nam
        '
        Me.TxtG11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Nam.Location = New System.Drawing.Point(268, 114)
        Me.TxtG11Nam.MaxLength = 40
        Me.TxtG11Nam.Name = "TxtG11Nam"
        Me.TxtG11Nam.Size = New System.Drawing.Size(364, 20)
        Me.TxtG11Nam.TabIndex = 3
        '
        'TxtG11Cod
        '
        Me.TxtG11Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Cod.Location = New System.Drawing.Point(154, 114)
        Me.TxtG11Cod.MaxLength = 7
        Me.TxtG11Cod.Name = "TxtG11Cod"
        Me.TxtG11Cod.Size = New System.Drawing.Size(108, 20)
        Me.TxtG11Cod.TabIndex = 2
        Me.TxtG11Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "06. Cliente :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 23)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "01. Compañia : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtInicioMes
        '
        Me.TxtInicioMes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtInicioMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInicioMes.Location = New System.Drawing.Point(267, 64)
        Me.TxtInicioMes.Name = "TxtInicioMes"
        Me.TxtInicioMes.ReadOnly = True
        Me.TxtInicioMes.Size = New System.Drawing.Size(365, 20)
        Me.TxtInicioMes.TabIndex = 99
        Me.TxtInicioMes.TabStop = False
        '
        'LblAgeNam
        '
        Me.LblAgeNam.AutoSize = True
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(205, 40)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(38, 16)
        Me.LblAgeNam.TabIndex = 83
        Me.LblAgeNam.Text = "Suc."
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAGENro
        '
        Me.TxtAGENro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAGENro.Location = New System.Drawing.Point(154, 39)
        Me.TxtAGENro.Name = "TxtAGENro"
        Me.TxtAGENro.ReadOnly = True
        Me.TxtAGENro.Size = New System.Drawing.Size(47, 20)
        Me.TxtAGENro.TabIndex = 99
        Me.TxtAGENro.TabStop = False
        Me.TxtAGENro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 23)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "02. Agencia o Sucursal: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCIANro
        '
        Me.TxtCIANro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCIANro.Location = New System.Drawing.Point(154, 14)
        Me.TxtCIANro.Name = "TxtCIANro"
        Me.TxtCIANro.ReadOnly = True
        Me.TxtCIANro.Size = New System.Drawing.Size(47, 20)
        Me.TxtCIANro.TabIndex = 99
        Me.TxtCIANro.TabStop = False
        Me.TxtCIANro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(205, 15)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(35, 16)
        Me.LblCiaNam.TabIndex = 82
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DtpI33FEH
        '
        Me.DtpI33FEH.CustomFormat = "dd-MMM-yyyy"
        Me.DtpI33FEH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpI33FEH.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpI33FEH.Location = New System.Drawing.Point(154, 64)
        Me.DtpI33FEH.MaxDate = New Date(2014, 12, 31, 0, 0, 0, 0)
        Me.DtpI33FEH.MinDate = New Date(2012, 1, 1, 23, 59, 0, 0)
        Me.DtpI33FEH.Name = "DtpI33FEH"
        Me.DtpI33FEH.Size = New System.Drawing.Size(108, 20)
        Me.DtpI33FEH.TabIndex = 5
        Me.DtpI33FEH.Value = New Date(2012, 11, 1, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 23)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "04. Fecha : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn2001a, Me.MenuIn0501a, Me.CUSTOMERSToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(978, 24)
        Me.MenuStrip2.TabIndex = 114
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'MenuIn2001a
        '
        Me.MenuIn2001a.Name = "MenuIn2001a"
        Me.MenuIn2001a.Size = New System.Drawing.Size(79, 20)
        Me.MenuIn2001a.Text = "PRODUCTS"
        '
        'MenuIn0501a
        '
        Me.MenuIn0501a.Name = "MenuIn0501a"
        Me.MenuIn0501a.Size = New System.Drawing.Size(106, 20)
        Me.MenuIn0501a.Text = "TRANSACTIONS"
        '
        'CUSTOMERSToolStripMenuItem
        '
        Me.CUSTOMERSToolStripMenuItem.Name = "CUSTOMERSToolStripMenuItem"
        Me.CUSTOMERSToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.CUSTOMERSToolStripMenuItem.Text = "CUSTOMERS"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(725, 95)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 86)
        Me.PictureBox1.TabIndex = 113
        Me.PictureBox1.TabStop = False
        '
        'In3301a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(978, 547)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.MainMenuStrip = Me.MenuStrip2
        Me.Name = "In3301a"
        Me.Text = "In3301a"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnIn4301p As System.Windows.Forms.Button
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents BtnCliente As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BtnIn4358 As System.Windows.Forms.Button
    Friend WithEvents BtnFactura As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnCotizacion As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuDeConsultasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2206a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn4306a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolicitarMercanciaAOtraAgenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepararMercanciaASolicitudDelClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtCrd As System.Windows.Forms.TextBox
    Friend WithEvents TxtPvP As System.Windows.Forms.TextBox
    Friend WithEvents ComboTrnV As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Nam As System.Windows.Forms.TextBox
    Friend WithEvents TxtG11Cod As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtInicioMes As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents TxtAGENro As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCIANro As System.Windows.Forms.TextBox
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents DtpI33FEH As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuIn2001a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn0501a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CUSTOMERSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
