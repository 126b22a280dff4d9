<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OcMenu1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OcMenu1))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnModCompra = New System.Windows.Forms.Button()
        Me.BtnProducto = New System.Windows.Forms.Button()
        Me.BtnMaxMin = New System.Windows.Forms.Button()
        Me.BtnLiquidacion = New System.Windows.Forms.Button()
        Me.BtnNewCompra = New System.Windows.Forms.Button()
        Me.BtnCotizacion = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuDeConsultasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2206a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4306a = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnVerCompra = New System.Windows.Forms.Button()
        Me.CbTrnNam = New System.Windows.Forms.ComboBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.TxtTrnNro = New System.Windows.Forms.TextBox()
        Me.CBDivNam = New System.Windows.Forms.ComboBox()
        Me.TxtDivNro = New System.Windows.Forms.TextBox()
        Me.BtnTrn = New System.Windows.Forms.Button()
        Me.CBCltNam = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnProveedor = New System.Windows.Forms.Button()
        Me.CBVenNam = New System.Windows.Forms.ComboBox()
        Me.BtnVen = New System.Windows.Forms.Button()
        Me.BtnDiv = New System.Windows.Forms.Button()
        Me.TxtCrd = New System.Windows.Forms.TextBox()
        Me.TxtPvP = New System.Windows.Forms.TextBox()
        Me.RadioPvpUs = New System.Windows.Forms.RadioButton()
        Me.RadioPvpBs = New System.Windows.Forms.RadioButton()
        Me.TxtCltCod = New System.Windows.Forms.TextBox()
        Me.TxtVenNro = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.PictureCia = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureCia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnModCompra)
        Me.Panel2.Controls.Add(Me.BtnProducto)
        Me.Panel2.Controls.Add(Me.BtnMaxMin)
        Me.Panel2.Controls.Add(Me.BtnLiquidacion)
        Me.Panel2.Controls.Add(Me.BtnNewCompra)
        Me.Panel2.Controls.Add(Me.BtnCotizacion)
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(46, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 358)
        Me.Panel2.TabIndex = 109
        '
        'BtnModCompra
        '
        Me.BtnModCompra.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnModCompra.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnModCompra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModCompra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModCompra.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModCompra.Location = New System.Drawing.Point(15, 90)
        Me.BtnModCompra.Name = "BtnModCompra"
        Me.BtnModCompra.Size = New System.Drawing.Size(140, 45)
        Me.BtnModCompra.TabIndex = 117
        Me.BtnModCompra.Text = "Modificar Compra"
        Me.BtnModCompra.UseVisualStyleBackColor = False
        '
        'BtnProducto
        '
        Me.BtnProducto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnProducto.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnProducto.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnProducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProducto.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnProducto.Location = New System.Drawing.Point(15, 240)
        Me.BtnProducto.Name = "BtnProducto"
        Me.BtnProducto.Size = New System.Drawing.Size(140, 45)
        Me.BtnProducto.TabIndex = 13
        Me.BtnProducto.Text = "Producto Nuevo"
        Me.BtnProducto.UseVisualStyleBackColor = False
        '
        'BtnMaxMin
        '
        Me.BtnMaxMin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMaxMin.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnMaxMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMaxMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMaxMin.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMaxMin.Location = New System.Drawing.Point(15, 190)
        Me.BtnMaxMin.Name = "BtnMaxMin"
        Me.BtnMaxMin.Size = New System.Drawing.Size(140, 45)
        Me.BtnMaxMin.TabIndex = 3
        Me.BtnMaxMin.Text = "Calculo: Maximos y Minimos"
        Me.BtnMaxMin.UseVisualStyleBackColor = False
        '
        'BtnLiquidacion
        '
        Me.BtnLiquidacion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnLiquidacion.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnLiquidacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLiquidacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLiquidacion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnLiquidacion.Location = New System.Drawing.Point(15, 140)
        Me.BtnLiquidacion.Name = "BtnLiquidacion"
        Me.BtnLiquidacion.Size = New System.Drawing.Size(140, 45)
        Me.BtnLiquidacion.TabIndex = 2
        Me.BtnLiquidacion.Text = "Liquidacion de Compra"
        Me.BtnLiquidacion.UseVisualStyleBackColor = False
        '
        'BtnNewCompra
        '
        Me.BtnNewCompra.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnNewCompra.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnNewCompra.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnNewCompra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewCompra.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewCompra.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNewCompra.Location = New System.Drawing.Point(15, 40)
        Me.BtnNewCompra.Name = "BtnNewCompra"
        Me.BtnNewCompra.Size = New System.Drawing.Size(140, 45)
        Me.BtnNewCompra.TabIndex = 0
        Me.BtnNewCompra.Text = "Compra Nueva"
        Me.BtnNewCompra.UseVisualStyleBackColor = False
        '
        'BtnCotizacion
        '
        Me.BtnCotizacion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCotizacion.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCotizacion.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCotizacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCotizacion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCotizacion.Location = New System.Drawing.Point(15, 290)
        Me.BtnCotizacion.Name = "BtnCotizacion"
        Me.BtnCotizacion.Size = New System.Drawing.Size(140, 45)
        Me.BtnCotizacion.TabIndex = 1
        Me.BtnCotizacion.Text = "Solicitar Cotizaciones"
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
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(45, 402)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(894, 20)
        Me.TxtMsg.TabIndex = 112
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.Silver
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Navy
        Me.LblTitulo.Location = New System.Drawing.Point(221, 38)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(541, 86)
        Me.LblTitulo.TabIndex = 111
        Me.LblTitulo.Text = "Modulo de Compras Nacionales e Internacionales"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtnVerCompra)
        Me.Panel1.Controls.Add(Me.CbTrnNam)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.TxtTrnNro)
        Me.Panel1.Controls.Add(Me.CBDivNam)
        Me.Panel1.Controls.Add(Me.TxtDivNro)
        Me.Panel1.Controls.Add(Me.BtnTrn)
        Me.Panel1.Controls.Add(Me.CBCltNam)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.BtnProveedor)
        Me.Panel1.Controls.Add(Me.CBVenNam)
        Me.Panel1.Controls.Add(Me.BtnVen)
        Me.Panel1.Controls.Add(Me.BtnDiv)
        Me.Panel1.Controls.Add(Me.TxtCrd)
        Me.Panel1.Controls.Add(Me.TxtPvP)
        Me.Panel1.Controls.Add(Me.RadioPvpUs)
        Me.Panel1.Controls.Add(Me.RadioPvpBs)
        Me.Panel1.Controls.Add(Me.TxtCltCod)
        Me.Panel1.Controls.Add(Me.TxtVenNro)
        Me.Panel1.Controls.Add(Me.LblAgeNam)
        Me.Panel1.Controls.Add(Me.LblCiaNam)
        Me.Panel1.Location = New System.Drawing.Point(221, 127)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(718, 269)
        Me.Panel1.TabIndex = 110
        '
        'BtnVerCompra
        '
        Me.BtnVerCompra.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCompra.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnVerCompra.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnVerCompra.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCompra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCompra.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCompra.Location = New System.Drawing.Point(146, 214)
        Me.BtnVerCompra.Name = "BtnVerCompra"
        Me.BtnVerCompra.Size = New System.Drawing.Size(100, 40)
        Me.BtnVerCompra.TabIndex = 123
        Me.BtnVerCompra.Text = "Ver Documentos Pendientes"
        Me.BtnVerCompra.UseVisualStyleBackColor = False
        '
        'CbTrnNam
        '
        Me.CbTrnNam.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CbTrnNam.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CbTrnNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbTrnNam.FormattingEnabled = True
        Me.CbTrnNam.Location = New System.Drawing.Point(146, 123)
        Me.CbTrnNam.Name = "CbTrnNam"
        Me.CbTrnNam.Size = New System.Drawing.Size(432, 24)
        Me.CbTrnNam.TabIndex = 110
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(258, 214)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(100, 40)
        Me.BtnRefresh.TabIndex = 116
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'TxtTrnNro
        '
        Me.TxtTrnNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro.Location = New System.Drawing.Point(585, 124)
        Me.TxtTrnNro.MaxLength = 3
        Me.TxtTrnNro.Name = "TxtTrnNro"
        Me.TxtTrnNro.Size = New System.Drawing.Size(88, 22)
        Me.TxtTrnNro.TabIndex = 1
        Me.TxtTrnNro.TabStop = False
        Me.TxtTrnNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBDivNam
        '
        Me.CBDivNam.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CBDivNam.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CBDivNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBDivNam.FormattingEnabled = True
        Me.CBDivNam.Location = New System.Drawing.Point(146, 63)
        Me.CBDivNam.Name = "CBDivNam"
        Me.CBDivNam.Size = New System.Drawing.Size(432, 24)
        Me.CBDivNam.TabIndex = 102
        '
        'TxtDivNro
        '
        Me.TxtDivNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDivNro.Location = New System.Drawing.Point(585, 64)
        Me.TxtDivNro.MaxLength = 2
        Me.TxtDivNro.Name = "TxtDivNro"
        Me.TxtDivNro.ReadOnly = True
        Me.TxtDivNro.Size = New System.Drawing.Size(88, 22)
        Me.TxtDivNro.TabIndex = 103
        Me.TxtDivNro.TabStop = False
        Me.TxtDivNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnTrn
        '
        Me.BtnTrn.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTrn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnTrn.Location = New System.Drawing.Point(10, 120)
        Me.BtnTrn.Name = "BtnTrn"
        Me.BtnTrn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTrn.Size = New System.Drawing.Size(130, 30)
        Me.BtnTrn.TabIndex = 109
        Me.BtnTrn.Text = "Transaccion :"
        Me.BtnTrn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnTrn.UseVisualStyleBackColor = False
        '
        'CBCltNam
        '
        Me.CBCltNam.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CBCltNam.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CBCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCltNam.FormattingEnabled = True
        Me.CBCltNam.Location = New System.Drawing.Point(146, 153)
        Me.CBCltNam.Name = "CBCltNam"
        Me.CBCltNam.Size = New System.Drawing.Size(432, 24)
        Me.CBCltNam.TabIndex = 114
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(366, 214)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 40)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnProveedor
        '
        Me.BtnProveedor.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnProveedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProveedor.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnProveedor.Location = New System.Drawing.Point(10, 150)
        Me.BtnProveedor.Name = "BtnProveedor"
        Me.BtnProveedor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnProveedor.Size = New System.Drawing.Size(130, 30)
        Me.BtnProveedor.TabIndex = 113
        Me.BtnProveedor.Text = "Proveedor: "
        Me.BtnProveedor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnProveedor.UseVisualStyleBackColor = False
        '
        'CBVenNam
        '
        Me.CBVenNam.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CBVenNam.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.CBVenNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBVenNam.FormattingEnabled = True
        Me.CBVenNam.Location = New System.Drawing.Point(146, 93)
        Me.CBVenNam.Name = "CBVenNam"
        Me.CBVenNam.Size = New System.Drawing.Size(432, 24)
        Me.CBVenNam.TabIndex = 106
        '
        'BtnVen
        '
        Me.BtnVen.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVen.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVen.Location = New System.Drawing.Point(10, 90)
        Me.BtnVen.Name = "BtnVen"
        Me.BtnVen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnVen.Size = New System.Drawing.Size(130, 30)
        Me.BtnVen.TabIndex = 105
        Me.BtnVen.Text = "Comprador: "
        Me.BtnVen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnVen.UseVisualStyleBackColor = False
        '
        'BtnDiv
        '
        Me.BtnDiv.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDiv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDiv.Location = New System.Drawing.Point(10, 60)
        Me.BtnDiv.Name = "BtnDiv"
        Me.BtnDiv.Size = New System.Drawing.Size(130, 30)
        Me.BtnDiv.TabIndex = 101
        Me.BtnDiv.Text = "División :"
        Me.BtnDiv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnDiv.UseVisualStyleBackColor = False
        '
        'TxtCrd
        '
        Me.TxtCrd.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtCrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrd.Location = New System.Drawing.Point(364, 182)
        Me.TxtCrd.Name = "TxtCrd"
        Me.TxtCrd.ReadOnly = True
        Me.TxtCrd.Size = New System.Drawing.Size(210, 20)
        Me.TxtCrd.TabIndex = 118
        Me.TxtCrd.TabStop = False
        Me.TxtCrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPvP
        '
        Me.TxtPvP.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtPvP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPvP.Location = New System.Drawing.Point(148, 182)
        Me.TxtPvP.Name = "TxtPvP"
        Me.TxtPvP.ReadOnly = True
        Me.TxtPvP.Size = New System.Drawing.Size(210, 20)
        Me.TxtPvP.TabIndex = 117
        Me.TxtPvP.TabStop = False
        Me.TxtPvP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioPvpUs
        '
        Me.RadioPvpUs.AutoSize = True
        Me.RadioPvpUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioPvpUs.Location = New System.Drawing.Point(588, 30)
        Me.RadioPvpUs.Name = "RadioPvpUs"
        Me.RadioPvpUs.Size = New System.Drawing.Size(77, 17)
        Me.RadioPvpUs.TabIndex = 122
        Me.RadioPvpUs.Text = "PVP US$"
        Me.RadioPvpUs.UseVisualStyleBackColor = True
        '
        'RadioPvpBs
        '
        Me.RadioPvpBs.AutoSize = True
        Me.RadioPvpBs.Checked = True
        Me.RadioPvpBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioPvpBs.Location = New System.Drawing.Point(588, 10)
        Me.RadioPvpBs.Name = "RadioPvpBs"
        Me.RadioPvpBs.Size = New System.Drawing.Size(105, 17)
        Me.RadioPvpBs.TabIndex = 121
        Me.RadioPvpBs.TabStop = True
        Me.RadioPvpBs.Text = "PVP Bolivares"
        Me.RadioPvpBs.UseVisualStyleBackColor = True
        '
        'TxtCltCod
        '
        Me.TxtCltCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltCod.Location = New System.Drawing.Point(585, 154)
        Me.TxtCltCod.MaxLength = 7
        Me.TxtCltCod.Name = "TxtCltCod"
        Me.TxtCltCod.Size = New System.Drawing.Size(88, 22)
        Me.TxtCltCod.TabIndex = 2
        Me.TxtCltCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtVenNro
        '
        Me.TxtVenNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVenNro.Location = New System.Drawing.Point(585, 94)
        Me.TxtVenNro.MaxLength = 5
        Me.TxtVenNro.Name = "TxtVenNro"
        Me.TxtVenNro.ReadOnly = True
        Me.TxtVenNro.Size = New System.Drawing.Size(88, 22)
        Me.TxtVenNro.TabIndex = 107
        Me.TxtVenNro.TabStop = False
        Me.TxtVenNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeNam
        '
        Me.LblAgeNam.AutoSize = True
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(9, 26)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(37, 16)
        Me.LblAgeNam.TabIndex = 83
        Me.LblAgeNam.Text = "Suc."
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(9, 10)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(34, 16)
        Me.LblCiaNam.TabIndex = 82
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureCia
        '
        Me.PictureCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureCia.BackColor = System.Drawing.Color.Silver
        Me.PictureCia.BackgroundImage = My.Resources.Resources.logoCia
        Me.PictureCia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureCia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureCia.Location = New System.Drawing.Point(767, 38)
        Me.PictureCia.Name = "PictureCia"
        Me.PictureCia.Size = New System.Drawing.Size(172, 86)
        Me.PictureCia.TabIndex = 114
        Me.PictureCia.TabStop = False
        '
        'OcMenu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 461)
        Me.Controls.Add(Me.PictureCia)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "OcMenu1"
        Me.Text = "OcMenu1"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureCia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnModCompra As System.Windows.Forms.Button
    Friend WithEvents BtnProducto As System.Windows.Forms.Button
    Friend WithEvents BtnMaxMin As System.Windows.Forms.Button
    Friend WithEvents BtnLiquidacion As System.Windows.Forms.Button
    Friend WithEvents BtnNewCompra As System.Windows.Forms.Button
    Friend WithEvents BtnCotizacion As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuDeConsultasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2206a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn4306a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolicitarMercanciaAOtraAgenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepararMercanciaASolicitudDelClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnVerCompra As System.Windows.Forms.Button
    Friend WithEvents CbTrnNam As System.Windows.Forms.ComboBox
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents TxtTrnNro As System.Windows.Forms.TextBox
    Friend WithEvents CBDivNam As System.Windows.Forms.ComboBox
    Friend WithEvents TxtDivNro As System.Windows.Forms.TextBox
    Friend WithEvents BtnTrn As System.Windows.Forms.Button
    Friend WithEvents CBCltNam As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnProveedor As System.Windows.Forms.Button
    Friend WithEvents CBVenNam As System.Windows.Forms.ComboBox
    Friend WithEvents BtnVen As System.Windows.Forms.Button
    Friend WithEvents BtnDiv As System.Windows.Forms.Button
    Friend WithEvents TxtCrd As System.Windows.Forms.TextBox
    Friend WithEvents TxtPvP As System.Windows.Forms.TextBox
    Friend WithEvents RadioPvpUs As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPvpBs As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCltCod As System.Windows.Forms.TextBox
    Friend WithEvents TxtVenNro As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents PictureCia As System.Windows.Forms.PictureBox
End Class
