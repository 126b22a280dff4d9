<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuFactura
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.LblTrn = New System.Windows.Forms.Label()
        Me.TxtCIANro = New System.Windows.Forms.TextBox()
        Me.TxtAGENro = New System.Windows.Forms.TextBox()
        Me.TxtDIVNro = New System.Windows.Forms.TextBox()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.LblDivNam = New System.Windows.Forms.Label()
        Me.BntEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.LblMenus = New System.Windows.Forms.Label()
        Me.LblProgramas = New System.Windows.Forms.Label()
        Me.BtnClientes = New System.Windows.Forms.Button()
        Me.BtnConsulta = New System.Windows.Forms.Button()
        Me.BtnConsultaClt = New System.Windows.Forms.Button()
        Me.BtnEspeciales = New System.Windows.Forms.Button()
        Me.BtnParametros = New System.Windows.Forms.Button()
        Me.BtnProductos = New System.Windows.Forms.Button()
        Me.BtnIn4301a = New System.Windows.Forms.Button()
        Me.BtnIN4321G = New System.Windows.Forms.Button()
        Me.BtnRptIn4309b = New System.Windows.Forms.Button()
        Me.BtnIn4306a = New System.Windows.Forms.Button()
        Me.BtnIN4305b = New System.Windows.Forms.Button()
        Me.BtnIN4706a = New System.Windows.Forms.Button()
        Me.BtnIN2206b = New System.Windows.Forms.Button()
        Me.BtnIN3207a = New System.Windows.Forms.Button()
        Me.BtnIn4206a = New System.Windows.Forms.Button()
        Me.BtnIn3407a = New System.Windows.Forms.Button()
        Me.BtnCC0401a = New System.Windows.Forms.Button()
        Me.BtnOc2206a = New System.Windows.Forms.Button()
        Me.BtnPd0106a = New System.Windows.Forms.Button()
        Me.BtnPd0406a = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.LblSistema = New System.Windows.Forms.Label()
        Me.PanelMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.SteelBlue
        Me.LblTitulo.ForeColor = System.Drawing.Color.White
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.LblTitulo.Size = New System.Drawing.Size(900, 40)
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Text = "FACTURACION, INVENTARIO Y CUENTAS POR COBRAR"
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.TabIndex = 0
        '
        'LblCia
        '
        Me.LblCia.Location = New System.Drawing.Point(20, 60)
        Me.LblCia.Size = New System.Drawing.Size(88, 20)
        Me.LblCia.Text = "Compañía:"
        Me.LblCia.Name = "LblCia"
        Me.LblCia.TabIndex = 1
        '
        'LblAge
        '
        Me.LblAge.Location = New System.Drawing.Point(20, 88)
        Me.LblAge.Size = New System.Drawing.Size(88, 20)
        Me.LblAge.Text = "Agencia:"
        Me.LblAge.Name = "LblAge"
        Me.LblAge.TabIndex = 2
        '
        'LblDiv
        '
        Me.LblDiv.Location = New System.Drawing.Point(20, 116)
        Me.LblDiv.Size = New System.Drawing.Size(88, 20)
        Me.LblDiv.Text = "División:"
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.TabIndex = 3
        '
        'LblClt
        '
        Me.LblClt.Location = New System.Drawing.Point(470, 60)
        Me.LblClt.Size = New System.Drawing.Size(88, 20)
        Me.LblClt.Text = "Cliente:"
        Me.LblClt.Name = "LblClt"
        Me.LblClt.TabIndex = 4
        '
        'LblDoc
        '
        Me.LblDoc.Location = New System.Drawing.Point(470, 88)
        Me.LblDoc.Size = New System.Drawing.Size(88, 20)
        Me.LblDoc.Text = "Documento:"
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.TabIndex = 5
        '
        'LblTrn
        '
        Me.LblTrn.Location = New System.Drawing.Point(470, 116)
        Me.LblTrn.Size = New System.Drawing.Size(88, 20)
        Me.LblTrn.Text = "Transacción:"
        Me.LblTrn.Name = "LblTrn"
        Me.LblTrn.TabIndex = 6
        '
        'TxtCIANro
        '
        Me.TxtCIANro.Location = New System.Drawing.Point(110, 58)
        Me.TxtCIANro.MaxLength = 2
        Me.TxtCIANro.Size = New System.Drawing.Size(45, 20)
        Me.TxtCIANro.Name = "TxtCIANro"
        Me.TxtCIANro.TabIndex = 7
        '
        'TxtAGENro
        '
        Me.TxtAGENro.Location = New System.Drawing.Point(110, 86)
        Me.TxtAGENro.MaxLength = 3
        Me.TxtAGENro.Size = New System.Drawing.Size(45, 20)
        Me.TxtAGENro.Name = "TxtAGENro"
        Me.TxtAGENro.TabIndex = 8
        '
        'TxtDIVNro
        '
        Me.TxtDIVNro.Location = New System.Drawing.Point(110, 114)
        Me.TxtDIVNro.MaxLength = 3
        Me.TxtDIVNro.Size = New System.Drawing.Size(45, 20)
        Me.TxtDIVNro.Name = "TxtDIVNro"
        Me.TxtDIVNro.TabIndex = 9
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Location = New System.Drawing.Point(560, 58)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Size = New System.Drawing.Size(90, 20)
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.TabIndex = 10
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Location = New System.Drawing.Point(560, 86)
        Me.TxtDocNro.MaxLength = 9
        Me.TxtDocNro.Size = New System.Drawing.Size(90, 20)
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.TabIndex = 11
        '
        'TxtTrnNro
        '
        Me.TxtTrnNro.Location = New System.Drawing.Point(560, 114)
        Me.TxtTrnNro.MaxLength = 3
        Me.TxtTrnNro.Size = New System.Drawing.Size(45, 20)
        Me.TxtTrnNro.Name = "TxtTrnNro"
        Me.TxtTrnNro.TabIndex = 12
        '
        'LblCiaNam
        '
        Me.LblCiaNam.ForeColor = System.Drawing.Color.Navy
        Me.LblCiaNam.Location = New System.Drawing.Point(160, 60)
        Me.LblCiaNam.Size = New System.Drawing.Size(290, 20)
        Me.LblCiaNam.Text = ""
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.TabIndex = 13
        '
        'LblAgeNam
        '
        Me.LblAgeNam.ForeColor = System.Drawing.Color.Navy
        Me.LblAgeNam.Location = New System.Drawing.Point(160, 88)
        Me.LblAgeNam.Size = New System.Drawing.Size(290, 20)
        Me.LblAgeNam.Text = ""
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.TabIndex = 14
        '
        'LblDivNam
        '
        Me.LblDivNam.ForeColor = System.Drawing.Color.Navy
        Me.LblDivNam.Location = New System.Drawing.Point(160, 116)
        Me.LblDivNam.Size = New System.Drawing.Size(290, 20)
        Me.LblDivNam.Text = ""
        Me.LblDivNam.Name = "LblDivNam"
        Me.LblDivNam.TabIndex = 15
        '
        'BntEnter
        '
        Me.BntEnter.Location = New System.Drawing.Point(700, 112)
        Me.BntEnter.Size = New System.Drawing.Size(90, 26)
        Me.BntEnter.Text = "ENTER"
        Me.BntEnter.UseVisualStyleBackColor = True
        Me.BntEnter.Name = "BntEnter"
        Me.BntEnter.TabIndex = 16
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(796, 112)
        Me.BtnExit.Size = New System.Drawing.Size(90, 26)
        Me.BtnExit.Text = "Salir"
        Me.BtnExit.UseVisualStyleBackColor = True
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.TabIndex = 17
        '
        'PanelMenu
        '
        Me.PanelMenu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMenu.Location = New System.Drawing.Point(10, 148)
        Me.PanelMenu.Size = New System.Drawing.Size(878, 400)
        Me.PanelMenu.Visible = False
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.TabIndex = 18
        '
        'LblMenus
        '
        Me.LblMenus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMenus.Location = New System.Drawing.Point(10, 8)
        Me.LblMenus.Size = New System.Drawing.Size(280, 20)
        Me.LblMenus.Text = "MENUS"
        Me.LblMenus.Name = "LblMenus"
        Me.LblMenus.TabIndex = 19
        '
        'LblProgramas
        '
        Me.LblProgramas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblProgramas.Location = New System.Drawing.Point(300, 8)
        Me.LblProgramas.Size = New System.Drawing.Size(280, 20)
        Me.LblProgramas.Text = "PROGRAMAS"
        Me.LblProgramas.Name = "LblProgramas"
        Me.LblProgramas.TabIndex = 20
        '
        'BtnClientes
        '
        Me.BtnClientes.Location = New System.Drawing.Point(10, 32)
        Me.BtnClientes.Size = New System.Drawing.Size(280, 38)
        Me.BtnClientes.Text = "Clientes y Cuentas por Cobrar"
        Me.BtnClientes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnClientes.UseVisualStyleBackColor = True
        Me.BtnClientes.Name = "BtnClientes"
        Me.BtnClientes.TabIndex = 21
        '
        'BtnConsulta
        '
        Me.BtnConsulta.Location = New System.Drawing.Point(10, 76)
        Me.BtnConsulta.Size = New System.Drawing.Size(280, 38)
        Me.BtnConsulta.Text = "Consultas de Inventario"
        Me.BtnConsulta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConsulta.UseVisualStyleBackColor = True
        Me.BtnConsulta.Name = "BtnConsulta"
        Me.BtnConsulta.TabIndex = 22
        '
        'BtnConsultaClt
        '
        Me.BtnConsultaClt.Location = New System.Drawing.Point(10, 120)
        Me.BtnConsultaClt.Size = New System.Drawing.Size(280, 38)
        Me.BtnConsultaClt.Text = "Consulta: Clientes y CxC"
        Me.BtnConsultaClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnConsultaClt.UseVisualStyleBackColor = True
        Me.BtnConsultaClt.Name = "BtnConsultaClt"
        Me.BtnConsultaClt.TabIndex = 23
        '
        'BtnEspeciales
        '
        Me.BtnEspeciales.Location = New System.Drawing.Point(10, 164)
        Me.BtnEspeciales.Size = New System.Drawing.Size(280, 38)
        Me.BtnEspeciales.Text = "Procesos Especiales"
        Me.BtnEspeciales.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnEspeciales.UseVisualStyleBackColor = True
        Me.BtnEspeciales.Name = "BtnEspeciales"
        Me.BtnEspeciales.TabIndex = 24
        '
        'BtnParametros
        '
        Me.BtnParametros.Location = New System.Drawing.Point(10, 208)
        Me.BtnParametros.Size = New System.Drawing.Size(280, 38)
        Me.BtnParametros.Text = "Parámetros del Sistema"
        Me.BtnParametros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnParametros.UseVisualStyleBackColor = True
        Me.BtnParametros.Name = "BtnParametros"
        Me.BtnParametros.TabIndex = 25
        '
        'BtnProductos
        '
        Me.BtnProductos.Location = New System.Drawing.Point(10, 252)
        Me.BtnProductos.Size = New System.Drawing.Size(280, 38)
        Me.BtnProductos.Text = "Productos: Control de Inventario"
        Me.BtnProductos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnProductos.UseVisualStyleBackColor = True
        Me.BtnProductos.Name = "BtnProductos"
        Me.BtnProductos.TabIndex = 26
        '
        'BtnIn4301a
        '
        Me.BtnIn4301a.Location = New System.Drawing.Point(300, 32)
        Me.BtnIn4301a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIn4301a.Text = "Facturación (Productos y Servicios)"
        Me.BtnIn4301a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn4301a.UseVisualStyleBackColor = True
        Me.BtnIn4301a.Name = "BtnIn4301a"
        Me.BtnIn4301a.TabIndex = 27
        '
        'BtnIN4321G
        '
        Me.BtnIN4321G.Location = New System.Drawing.Point(300, 76)
        Me.BtnIN4321G.Size = New System.Drawing.Size(280, 38)
        Me.BtnIN4321G.Text = "Imprimir Factura en Caja"
        Me.BtnIN4321G.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIN4321G.UseVisualStyleBackColor = True
        Me.BtnIN4321G.Name = "BtnIN4321G"
        Me.BtnIN4321G.TabIndex = 28
        '
        'BtnRptIn4309b
        '
        Me.BtnRptIn4309b.Location = New System.Drawing.Point(300, 120)
        Me.BtnRptIn4309b.Size = New System.Drawing.Size(280, 38)
        Me.BtnRptIn4309b.Text = "Ver / Imprimir Documento de Venta"
        Me.BtnRptIn4309b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRptIn4309b.UseVisualStyleBackColor = True
        Me.BtnRptIn4309b.Name = "BtnRptIn4309b"
        Me.BtnRptIn4309b.TabIndex = 29
        '
        'BtnIn4306a
        '
        Me.BtnIn4306a.Location = New System.Drawing.Point(300, 164)
        Me.BtnIn4306a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIn4306a.Text = "Documentos de Venta del Día"
        Me.BtnIn4306a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn4306a.UseVisualStyleBackColor = True
        Me.BtnIn4306a.Name = "BtnIn4306a"
        Me.BtnIn4306a.TabIndex = 30
        '
        'BtnIN4305b
        '
        Me.BtnIN4305b.Location = New System.Drawing.Point(300, 208)
        Me.BtnIN4305b.Size = New System.Drawing.Size(280, 38)
        Me.BtnIN4305b.Text = "Recolecta de Material del Documento"
        Me.BtnIN4305b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIN4305b.UseVisualStyleBackColor = True
        Me.BtnIN4305b.Name = "BtnIN4305b"
        Me.BtnIN4305b.TabIndex = 31
        '
        'BtnIN4706a
        '
        Me.BtnIN4706a.Location = New System.Drawing.Point(300, 252)
        Me.BtnIN4706a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIN4706a.Text = "Cotizaciones"
        Me.BtnIN4706a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIN4706a.UseVisualStyleBackColor = True
        Me.BtnIN4706a.Name = "BtnIN4706a"
        Me.BtnIN4706a.TabIndex = 32
        '
        'BtnIN2206b
        '
        Me.BtnIN2206b.Location = New System.Drawing.Point(300, 296)
        Me.BtnIN2206b.Size = New System.Drawing.Size(280, 38)
        Me.BtnIN2206b.Text = "Buscar Producto para la Venta"
        Me.BtnIN2206b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIN2206b.UseVisualStyleBackColor = True
        Me.BtnIN2206b.Name = "BtnIN2206b"
        Me.BtnIN2206b.TabIndex = 33
        '
        'BtnIN3207a
        '
        Me.BtnIN3207a.Location = New System.Drawing.Point(300, 340)
        Me.BtnIN3207a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIN3207a.Text = "Mercancía Separada al Cliente"
        Me.BtnIN3207a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIN3207a.UseVisualStyleBackColor = True
        Me.BtnIN3207a.Name = "BtnIN3207a"
        Me.BtnIN3207a.TabIndex = 34
        '
        'BtnIn4206a
        '
        Me.BtnIn4206a.Location = New System.Drawing.Point(585, 32)
        Me.BtnIn4206a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIn4206a.Text = "Movimientos Internos de Productos"
        Me.BtnIn4206a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn4206a.UseVisualStyleBackColor = True
        Me.BtnIn4206a.Name = "BtnIn4206a"
        Me.BtnIn4206a.TabIndex = 35
        '
        'BtnIn3407a
        '
        Me.BtnIn3407a.Location = New System.Drawing.Point(585, 76)
        Me.BtnIn3407a.Size = New System.Drawing.Size(280, 38)
        Me.BtnIn3407a.Text = "Ventas por Cliente"
        Me.BtnIn3407a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn3407a.UseVisualStyleBackColor = True
        Me.BtnIn3407a.Name = "BtnIn3407a"
        Me.BtnIn3407a.TabIndex = 36
        '
        'BtnCC0401a
        '
        Me.BtnCC0401a.Location = New System.Drawing.Point(585, 120)
        Me.BtnCC0401a.Size = New System.Drawing.Size(280, 38)
        Me.BtnCC0401a.Text = "Datos del Cliente en la Compañía"
        Me.BtnCC0401a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCC0401a.UseVisualStyleBackColor = True
        Me.BtnCC0401a.Name = "BtnCC0401a"
        Me.BtnCC0401a.TabIndex = 37
        '
        'BtnOc2206a
        '
        Me.BtnOc2206a.Location = New System.Drawing.Point(585, 164)
        Me.BtnOc2206a.Size = New System.Drawing.Size(280, 38)
        Me.BtnOc2206a.Text = "Sugerencia de Compras"
        Me.BtnOc2206a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOc2206a.UseVisualStyleBackColor = True
        Me.BtnOc2206a.Name = "BtnOc2206a"
        Me.BtnOc2206a.TabIndex = 38
        '
        'BtnPd0106a
        '
        Me.BtnPd0106a.Location = New System.Drawing.Point(585, 208)
        Me.BtnPd0106a.Size = New System.Drawing.Size(280, 38)
        Me.BtnPd0106a.Text = "Tipos de Papel de Seguridad"
        Me.BtnPd0106a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPd0106a.UseVisualStyleBackColor = True
        Me.BtnPd0106a.Name = "BtnPd0106a"
        Me.BtnPd0106a.TabIndex = 39
        '
        'BtnPd0406a
        '
        Me.BtnPd0406a.Location = New System.Drawing.Point(585, 252)
        Me.BtnPd0406a.Size = New System.Drawing.Size(280, 38)
        Me.BtnPd0406a.Text = "Cajas y sus Impresoras"
        Me.BtnPd0406a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPd0406a.UseVisualStyleBackColor = True
        Me.BtnPd0406a.Name = "BtnPd0406a"
        Me.BtnPd0406a.TabIndex = 40
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.SteelBlue
        Me.TxtMsg.ForeColor = System.Drawing.Color.White
        Me.TxtMsg.Location = New System.Drawing.Point(10, 556)
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(878, 20)
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.TabIndex = 41
        '
        'LblSistema
        '
        Me.LblSistema.Location = New System.Drawing.Point(10, 582)
        Me.LblSistema.Size = New System.Drawing.Size(878, 34)
        Me.LblSistema.Text = ""
        Me.LblSistema.Name = "LblSistema"
        Me.LblSistema.TabIndex = 42
        Me.PanelMenu.Controls.Add(Me.LblMenus)
        Me.PanelMenu.Controls.Add(Me.LblProgramas)
        Me.PanelMenu.Controls.Add(Me.BtnClientes)
        Me.PanelMenu.Controls.Add(Me.BtnConsulta)
        Me.PanelMenu.Controls.Add(Me.BtnConsultaClt)
        Me.PanelMenu.Controls.Add(Me.BtnEspeciales)
        Me.PanelMenu.Controls.Add(Me.BtnParametros)
        Me.PanelMenu.Controls.Add(Me.BtnProductos)
        Me.PanelMenu.Controls.Add(Me.BtnIn4301a)
        Me.PanelMenu.Controls.Add(Me.BtnIN4321G)
        Me.PanelMenu.Controls.Add(Me.BtnRptIn4309b)
        Me.PanelMenu.Controls.Add(Me.BtnIn4306a)
        Me.PanelMenu.Controls.Add(Me.BtnIN4305b)
        Me.PanelMenu.Controls.Add(Me.BtnIN4706a)
        Me.PanelMenu.Controls.Add(Me.BtnIN2206b)
        Me.PanelMenu.Controls.Add(Me.BtnIN3207a)
        Me.PanelMenu.Controls.Add(Me.BtnIn4206a)
        Me.PanelMenu.Controls.Add(Me.BtnIn3407a)
        Me.PanelMenu.Controls.Add(Me.BtnCC0401a)
        Me.PanelMenu.Controls.Add(Me.BtnOc2206a)
        Me.PanelMenu.Controls.Add(Me.BtnPd0106a)
        Me.PanelMenu.Controls.Add(Me.BtnPd0406a)
        '
        'MenuFactura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 620)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblAge)
        Me.Controls.Add(Me.LblDiv)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.LblTrn)
        Me.Controls.Add(Me.TxtCIANro)
        Me.Controls.Add(Me.TxtAGENro)
        Me.Controls.Add(Me.TxtDIVNro)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.TxtDocNro)
        Me.Controls.Add(Me.TxtTrnNro)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.LblDivNam)
        Me.Controls.Add(Me.BntEnter)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.LblSistema)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "MenuFactura"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MenuFactura"
        Me.PanelMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblAge As System.Windows.Forms.Label
    Friend WithEvents LblDiv As System.Windows.Forms.Label
    Friend WithEvents LblClt As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents LblTrn As System.Windows.Forms.Label
    Friend WithEvents TxtCIANro As System.Windows.Forms.TextBox
    Friend WithEvents TxtAGENro As System.Windows.Forms.TextBox
    Friend WithEvents TxtDIVNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtCltNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtDocNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtTrnNro As System.Windows.Forms.TextBox
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents LblDivNam As System.Windows.Forms.Label
    Friend WithEvents BntEnter As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents PanelMenu As System.Windows.Forms.Panel
    Friend WithEvents LblMenus As System.Windows.Forms.Label
    Friend WithEvents LblProgramas As System.Windows.Forms.Label
    Friend WithEvents BtnClientes As System.Windows.Forms.Button
    Friend WithEvents BtnConsulta As System.Windows.Forms.Button
    Friend WithEvents BtnConsultaClt As System.Windows.Forms.Button
    Friend WithEvents BtnEspeciales As System.Windows.Forms.Button
    Friend WithEvents BtnParametros As System.Windows.Forms.Button
    Friend WithEvents BtnProductos As System.Windows.Forms.Button
    Friend WithEvents BtnIn4301a As System.Windows.Forms.Button
    Friend WithEvents BtnIN4321G As System.Windows.Forms.Button
    Friend WithEvents BtnRptIn4309b As System.Windows.Forms.Button
    Friend WithEvents BtnIn4306a As System.Windows.Forms.Button
    Friend WithEvents BtnIN4305b As System.Windows.Forms.Button
    Friend WithEvents BtnIN4706a As System.Windows.Forms.Button
    Friend WithEvents BtnIN2206b As System.Windows.Forms.Button
    Friend WithEvents BtnIN3207a As System.Windows.Forms.Button
    Friend WithEvents BtnIn4206a As System.Windows.Forms.Button
    Friend WithEvents BtnIn3407a As System.Windows.Forms.Button
    Friend WithEvents BtnCC0401a As System.Windows.Forms.Button
    Friend WithEvents BtnOc2206a As System.Windows.Forms.Button
    Friend WithEvents BtnPd0106a As System.Windows.Forms.Button
    Friend WithEvents BtnPd0406a As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents LblSistema As System.Windows.Forms.Label

End Class
