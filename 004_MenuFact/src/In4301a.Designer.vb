<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4301a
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4301a))
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnContinuar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnIn4701d = New System.Windows.Forms.Button()
        Me.PanelItems = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblVtaNeta = New System.Windows.Forms.Label()
        Me.LblVtaIva = New System.Windows.Forms.Label()
        Me.LblVtaBruta = New System.Windows.Forms.Label()
        Me.TxtI21Nam = New System.Windows.Forms.TextBox()
        Me.DG44n = New System.Windows.Forms.DataGridView()
        Me.I44Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PvP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Inv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc2P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44SubD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44IMV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44IMVD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnTexto = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnDelete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnIn2206a = New System.Windows.Forms.Button()
        Me.TxtPVP = New System.Windows.Forms.TextBox()
        Me.TxtDc2 = New System.Windows.Forms.TextBox()
        Me.TxtI44Tip = New System.Windows.Forms.TextBox()
        Me.TxtI44Fab = New System.Windows.Forms.TextBox()
        Me.TxtI44Can = New System.Windows.Forms.TextBox()
        Me.BtnDetalle = New System.Windows.Forms.Button()
        Me.BtnCotizaExp = New System.Windows.Forms.Button()
        Me.BtnFacturar = New System.Windows.Forms.Button()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI35Tx4 = New System.Windows.Forms.TextBox()
        Me.TxtI35Tx2 = New System.Windows.Forms.TextBox()
        Me.TxtI35Tx3 = New System.Windows.Forms.TextBox()
        Me.TxtI35Tx1 = New System.Windows.Forms.TextBox()
        Me.TxtI35Odc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblDocNro = New System.Windows.Forms.Label()
        Me.TxtI43Dec = New System.Windows.Forms.TextBox()
        Me.LblVenNro = New System.Windows.Forms.Label()
        Me.LblCltNro = New System.Windows.Forms.Label()
        Me.LblTasa = New System.Windows.Forms.Label()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.LblFeh = New System.Windows.Forms.Label()
        Me.LblTrnNam = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.CBSinIva = New System.Windows.Forms.CheckBox()
        Me.CbFacUsd = New System.Windows.Forms.CheckBox()
        Me.PanelItems.SuspendLayout()
        CType(Me.DG44n, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.Gainsboro
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTitulo.Location = New System.Drawing.Point(8, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(533, 25)
        Me.LblTitulo.TabIndex = 3
        Me.LblTitulo.Text = "FACTURACION de PRODUCTOS Y SERVICIOS"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnContinuar
        '
        Me.BtnContinuar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnContinuar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnContinuar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnContinuar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContinuar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnContinuar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnContinuar.Location = New System.Drawing.Point(1073, 39)
        Me.BtnContinuar.Name = "BtnContinuar"
        Me.BtnContinuar.Size = New System.Drawing.Size(70, 40)
        Me.BtnContinuar.TabIndex = 22
        Me.BtnContinuar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnContinuar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(1152, 39)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 23
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnIn4701d
        '
        Me.BtnIn4701d.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn4701d.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnIn4701d.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn4701d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn4701d.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnIn4701d.Location = New System.Drawing.Point(996, 85)
        Me.BtnIn4701d.Name = "BtnIn4701d"
        Me.BtnIn4701d.Size = New System.Drawing.Size(147, 40)
        Me.BtnIn4701d.TabIndex = 31
        Me.BtnIn4701d.Text = "Importar Cotizacion"
        Me.BtnIn4701d.UseVisualStyleBackColor = False
        '
        'PanelItems
        '
        Me.PanelItems.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelItems.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelItems.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelItems.Controls.Add(Me.Label3)
        Me.PanelItems.Controls.Add(Me.LblVtaNeta)
        Me.PanelItems.Controls.Add(Me.LblVtaIva)
        Me.PanelItems.Controls.Add(Me.LblVtaBruta)
        Me.PanelItems.Controls.Add(Me.TxtI21Nam)
        Me.PanelItems.Controls.Add(Me.DG44n)
        Me.PanelItems.Controls.Add(Me.BtnIn2206a)
        Me.PanelItems.Controls.Add(Me.TxtPVP)
        Me.PanelItems.Controls.Add(Me.TxtDc2)
        Me.PanelItems.Controls.Add(Me.TxtI44Tip)
        Me.PanelItems.Controls.Add(Me.TxtI44Fab)
        Me.PanelItems.Controls.Add(Me.TxtI44Can)
        Me.PanelItems.Location = New System.Drawing.Point(18, 250)
        Me.PanelItems.Name = "PanelItems"
        Me.PanelItems.Size = New System.Drawing.Size(1212, 420)
        Me.PanelItems.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(624, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 21)
        Me.Label3.TabIndex = 172
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVtaNeta
        '
        Me.LblVtaNeta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVtaNeta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVtaNeta.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblVtaNeta.Location = New System.Drawing.Point(980, 8)
        Me.LblVtaNeta.Name = "LblVtaNeta"
        Me.LblVtaNeta.Size = New System.Drawing.Size(134, 21)
        Me.LblVtaNeta.TabIndex = 171
        Me.LblVtaNeta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVtaIva
        '
        Me.LblVtaIva.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVtaIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVtaIva.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblVtaIva.Location = New System.Drawing.Point(861, 8)
        Me.LblVtaIva.Name = "LblVtaIva"
        Me.LblVtaIva.Size = New System.Drawing.Size(118, 21)
        Me.LblVtaIva.TabIndex = 170
        Me.LblVtaIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVtaBruta
        '
        Me.LblVtaBruta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVtaBruta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVtaBruta.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblVtaBruta.Location = New System.Drawing.Point(726, 8)
        Me.LblVtaBruta.Name = "LblVtaBruta"
        Me.LblVtaBruta.Size = New System.Drawing.Size(134, 21)
        Me.LblVtaBruta.TabIndex = 169
        Me.LblVtaBruta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI21Nam
        '
        Me.TxtI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Nam.Location = New System.Drawing.Point(144, 8)
        Me.TxtI21Nam.MaxLength = 30
        Me.TxtI21Nam.Name = "TxtI21Nam"
        Me.TxtI21Nam.Size = New System.Drawing.Size(242, 21)
        Me.TxtI21Nam.TabIndex = 2
        Me.TxtI21Nam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DG44n
        '
        Me.DG44n.AllowUserToAddRows = False
        Me.DG44n.AllowUserToDeleteRows = False
        Me.DG44n.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DG44n.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG44n.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG44n.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG44n.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I44Seq, Me.I44Tip, Me.I44Cod, Me.I44Prv, Me.I44Fab, Me.I21Nam, Me.I44Can, Me.I44PvP, Me.I44PVU, Me.I44Inv, Me.I44Dc2P, Me.I44DctB, Me.I44DctD, Me.I44Sub, Me.I44SubD, Me.I44IMV, Me.I44IMVD, Me.I44Net, Me.I44NetD, Me.BtnTexto, Me.BtnDelete})
        Me.DG44n.GridColor = System.Drawing.Color.Gainsboro
        Me.DG44n.Location = New System.Drawing.Point(5, 33)
        Me.DG44n.Name = "DG44n"
        Me.DG44n.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG44n.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG44n.RowHeadersWidth = 21
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG44n.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DG44n.Size = New System.Drawing.Size(1200, 380)
        Me.DG44n.TabIndex = 163
        '
        'I44Seq
        '
        Me.I44Seq.DataPropertyName = "I44Seq"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Seq.DefaultCellStyle = DataGridViewCellStyle4
        Me.I44Seq.HeaderText = "Nro."
        Me.I44Seq.Name = "I44Seq"
        Me.I44Seq.ReadOnly = True
        Me.I44Seq.Visible = False
        Me.I44Seq.Width = 30
        '
        'I44Tip
        '
        Me.I44Tip.DataPropertyName = "I44Tip"
        Me.I44Tip.HeaderText = "Div"
        Me.I44Tip.Name = "I44Tip"
        Me.I44Tip.ReadOnly = True
        Me.I44Tip.Visible = False
        Me.I44Tip.Width = 30
        '
        'I44Cod
        '
        Me.I44Cod.DataPropertyName = "I44Cod"
        Me.I44Cod.HeaderText = "Codigo"
        Me.I44Cod.Name = "I44Cod"
        Me.I44Cod.ReadOnly = True
        Me.I44Cod.Visible = False
        Me.I44Cod.Width = 40
        '
        'I44Prv
        '
        Me.I44Prv.DataPropertyName = "I44Prv"
        Me.I44Prv.HeaderText = "Proveedor"
        Me.I44Prv.Name = "I44Prv"
        Me.I44Prv.ReadOnly = True
        Me.I44Prv.Visible = False
        Me.I44Prv.Width = 40
        '
        'I44Fab
        '
        Me.I44Fab.DataPropertyName = "I44Fab"
        Me.I44Fab.HeaderText = "Cod./Fabrica"
        Me.I44Fab.Name = "I44Fab"
        Me.I44Fab.ReadOnly = True
        Me.I44Fab.Width = 110
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.Width = 300
        '
        'I44Can
        '
        Me.I44Can.DataPropertyName = "I44Can"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Can.DefaultCellStyle = DataGridViewCellStyle5
        Me.I44Can.HeaderText = "Cant."
        Me.I44Can.Name = "I44Can"
        Me.I44Can.ReadOnly = True
        Me.I44Can.ToolTipText = "Cantidad en Unidades"
        Me.I44Can.Width = 60
        '
        'I44PvP
        '
        Me.I44PvP.DataPropertyName = "I44PvP"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.I44PvP.DefaultCellStyle = DataGridViewCellStyle6
        Me.I44PvP.HeaderText = "Bs. P.V.P."
        Me.I44PvP.Name = "I44PvP"
        Me.I44PvP.ReadOnly = True
        Me.I44PvP.ToolTipText = "Precio de Unitario"
        Me.I44PvP.Width = 110
        '
        'I44PVU
        '
        Me.I44PVU.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.I44PVU.DataPropertyName = "I44PVU"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I44PVU.DefaultCellStyle = DataGridViewCellStyle7
        Me.I44PVU.HeaderText = "USD P.V.P."
        Me.I44PVU.Name = "I44PVU"
        Me.I44PVU.ReadOnly = True
        Me.I44PVU.ToolTipText = "Precio de Unitario"
        Me.I44PVU.Visible = False
        Me.I44PVU.Width = 110
        '
        'I44Inv
        '
        Me.I44Inv.DataPropertyName = "I44Inv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Inv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I44Inv.HeaderText = "*"
        Me.I44Inv.Name = "I44Inv"
        Me.I44Inv.ReadOnly = True
        Me.I44Inv.ToolTipText = "Indicador de PVP"
        Me.I44Inv.Width = 15
        '
        'I44Dc2P
        '
        Me.I44Dc2P.DataPropertyName = "I44Dc2P"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        Me.I44Dc2P.DefaultCellStyle = DataGridViewCellStyle9
        Me.I44Dc2P.HeaderText = "% Dct."
        Me.I44Dc2P.Name = "I44Dc2P"
        Me.I44Dc2P.ReadOnly = True
        Me.I44Dc2P.Visible = False
        Me.I44Dc2P.Width = 40
        '
        'I44DctB
        '
        Me.I44DctB.DataPropertyName = "I44DctB"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.I44DctB.DefaultCellStyle = DataGridViewCellStyle10
        Me.I44DctB.HeaderText = "Bs. Dscto."
        Me.I44DctB.Name = "I44DctB"
        Me.I44DctB.ReadOnly = True
        Me.I44DctB.ToolTipText = "Descuento en Bs."
        Me.I44DctB.Width = 110
        '
        'I44DctD
        '
        Me.I44DctD.DataPropertyName = "I44DctD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I44DctD.DefaultCellStyle = DataGridViewCellStyle11
        Me.I44DctD.HeaderText = "USD Dscto."
        Me.I44DctD.Name = "I44DctD"
        Me.I44DctD.ReadOnly = True
        Me.I44DctD.ToolTipText = "Descuento en Bs."
        Me.I44DctD.Visible = False
        Me.I44DctD.Width = 110
        '
        'I44Sub
        '
        Me.I44Sub.DataPropertyName = "I44Sub"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.I44Sub.DefaultCellStyle = DataGridViewCellStyle12
        Me.I44Sub.HeaderText = "Bs. Venta Bruta"
        Me.I44Sub.Name = "I44Sub"
        Me.I44Sub.ReadOnly = True
        Me.I44Sub.ToolTipText = "Venta Bruta en Bs."
        Me.I44Sub.Width = 130
        '
        'I44SubD
        '
        Me.I44SubD.DataPropertyName = "I44SubD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I44SubD.DefaultCellStyle = DataGridViewCellStyle13
        Me.I44SubD.HeaderText = "USD Venta Bruta"
        Me.I44SubD.Name = "I44SubD"
        Me.I44SubD.ReadOnly = True
        Me.I44SubD.ToolTipText = "Venta Bruta en USD"
        Me.I44SubD.Visible = False
        Me.I44SubD.Width = 130
        '
        'I44IMV
        '
        Me.I44IMV.DataPropertyName = "I44IMV"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I44IMV.DefaultCellStyle = DataGridViewCellStyle14
        Me.I44IMV.HeaderText = "Bs. I.V.A."
        Me.I44IMV.Name = "I44IMV"
        Me.I44IMV.ReadOnly = True
        Me.I44IMV.ToolTipText = "Monto del IVA en Bs"
        Me.I44IMV.Width = 120
        '
        'I44IMVD
        '
        Me.I44IMVD.DataPropertyName = "I44IMVD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I44IMVD.DefaultCellStyle = DataGridViewCellStyle15
        Me.I44IMVD.HeaderText = "USD I.V.A."
        Me.I44IMVD.Name = "I44IMVD"
        Me.I44IMVD.ReadOnly = True
        Me.I44IMVD.Visible = False
        Me.I44IMVD.Width = 120
        '
        'I44Net
        '
        Me.I44Net.DataPropertyName = "I44Net"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I44Net.DefaultCellStyle = DataGridViewCellStyle16
        Me.I44Net.HeaderText = "Bs. Venta Neta"
        Me.I44Net.Name = "I44Net"
        Me.I44Net.ReadOnly = True
        Me.I44Net.ToolTipText = "Monto Neto en Bs."
        Me.I44Net.Width = 135
        '
        'I44NetD
        '
        Me.I44NetD.DataPropertyName = "I44NetD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I44NetD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I44NetD.HeaderText = "USD Venta Neta"
        Me.I44NetD.Name = "I44NetD"
        Me.I44NetD.ReadOnly = True
        Me.I44NetD.ToolTipText = "Monto Neto en USD"
        Me.I44NetD.Visible = False
        Me.I44NetD.Width = 135
        '
        'BtnTexto
        '
        Me.BtnTexto.DataPropertyName = "BtnTexto"
        Me.BtnTexto.HeaderText = ""
        Me.BtnTexto.Name = "BtnTexto"
        Me.BtnTexto.ReadOnly = True
        Me.BtnTexto.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnTexto.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnTexto.Text = "Texto"
        Me.BtnTexto.UseColumnTextForButtonValue = True
        Me.BtnTexto.Width = 40
        '
        'BtnDelete
        '
        Me.BtnDelete.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnDelete.DataPropertyName = "BtnDelete"
        Me.BtnDelete.HeaderText = ""
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.ReadOnly = True
        Me.BtnDelete.Text = "Elim."
        Me.BtnDelete.UseColumnTextForButtonValue = True
        '
        'BtnIn2206a
        '
        Me.BtnIn2206a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIn2206a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2206a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn2206a.Location = New System.Drawing.Point(391, 6)
        Me.BtnIn2206a.Name = "BtnIn2206a"
        Me.BtnIn2206a.Size = New System.Drawing.Size(42, 26)
        Me.BtnIn2206a.TabIndex = 3
        Me.BtnIn2206a.Text = "VER"
        Me.BtnIn2206a.UseVisualStyleBackColor = False
        '
        'TxtPVP
        '
        Me.TxtPVP.BackColor = System.Drawing.SystemColors.Window
        Me.TxtPVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPVP.Location = New System.Drawing.Point(497, 8)
        Me.TxtPVP.MaxLength = 15
        Me.TxtPVP.Name = "TxtPVP"
        Me.TxtPVP.Size = New System.Drawing.Size(107, 21)
        Me.TxtPVP.TabIndex = 7
        Me.TxtPVP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDc2
        '
        Me.TxtDc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDc2.Location = New System.Drawing.Point(650, 8)
        Me.TxtDc2.MaxLength = 6
        Me.TxtDc2.Name = "TxtDc2"
        Me.TxtDc2.Size = New System.Drawing.Size(59, 21)
        Me.TxtDc2.TabIndex = 9
        Me.TxtDc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Tip
        '
        Me.TxtI44Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Tip.Location = New System.Drawing.Point(7, 8)
        Me.TxtI44Tip.MaxLength = 2
        Me.TxtI44Tip.Name = "TxtI44Tip"
        Me.TxtI44Tip.Size = New System.Drawing.Size(21, 20)
        Me.TxtI44Tip.TabIndex = 141
        Me.TxtI44Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Fab
        '
        Me.TxtI44Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Fab.Location = New System.Drawing.Point(29, 8)
        Me.TxtI44Fab.MaxLength = 13
        Me.TxtI44Fab.Name = "TxtI44Fab"
        Me.TxtI44Fab.Size = New System.Drawing.Size(109, 20)
        Me.TxtI44Fab.TabIndex = 1
        Me.TxtI44Fab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Can
        '
        Me.TxtI44Can.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Can.Location = New System.Drawing.Point(439, 8)
        Me.TxtI44Can.MaxLength = 6
        Me.TxtI44Can.Name = "TxtI44Can"
        Me.TxtI44Can.Size = New System.Drawing.Size(50, 21)
        Me.TxtI44Can.TabIndex = 5
        Me.TxtI44Can.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnDetalle
        '
        Me.BtnDetalle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDetalle.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnDetalle.BackgroundImage = My.Resources.Resources.Search
        Me.BtnDetalle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDetalle.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDetalle.Location = New System.Drawing.Point(996, 39)
        Me.BtnDetalle.Name = "BtnDetalle"
        Me.BtnDetalle.Size = New System.Drawing.Size(70, 40)
        Me.BtnDetalle.TabIndex = 21
        Me.BtnDetalle.UseVisualStyleBackColor = False
        '
        'BtnCotizaExp
        '
        Me.BtnCotizaExp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCotizaExp.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCotizaExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCotizaExp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCotizaExp.Location = New System.Drawing.Point(996, 129)
        Me.BtnCotizaExp.Name = "BtnCotizaExp"
        Me.BtnCotizaExp.Size = New System.Drawing.Size(147, 37)
        Me.BtnCotizaExp.TabIndex = 33
        Me.BtnCotizaExp.Text = "&Enviar a Cotizacion"
        Me.BtnCotizaExp.UseVisualStyleBackColor = False
        '
        'BtnFacturar
        '
        Me.BtnFacturar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnFacturar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnFacturar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnFacturar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFacturar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnFacturar.Location = New System.Drawing.Point(1155, 86)
        Me.BtnFacturar.Name = "BtnFacturar"
        Me.BtnFacturar.Size = New System.Drawing.Size(70, 40)
        Me.BtnFacturar.TabIndex = 25
        Me.BtnFacturar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnFacturar.UseVisualStyleBackColor = False
        '
        'PanelMenu
        '
        Me.PanelMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelMenu.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelMenu.Controls.Add(Me.Label5)
        Me.PanelMenu.Controls.Add(Me.TxtI35Tx4)
        Me.PanelMenu.Controls.Add(Me.TxtI35Tx2)
        Me.PanelMenu.Controls.Add(Me.TxtI35Tx3)
        Me.PanelMenu.Controls.Add(Me.TxtI35Tx1)
        Me.PanelMenu.Controls.Add(Me.TxtI35Odc)
        Me.PanelMenu.Controls.Add(Me.Label6)
        Me.PanelMenu.Controls.Add(Me.LblDocNro)
        Me.PanelMenu.Controls.Add(Me.TxtI43Dec)
        Me.PanelMenu.Controls.Add(Me.LblVenNro)
        Me.PanelMenu.Controls.Add(Me.LblCltNro)
        Me.PanelMenu.Controls.Add(Me.LblTasa)
        Me.PanelMenu.Controls.Add(Me.LblDiv)
        Me.PanelMenu.Controls.Add(Me.LblFeh)
        Me.PanelMenu.Controls.Add(Me.LblTrnNam)
        Me.PanelMenu.Controls.Add(Me.Label4)
        Me.PanelMenu.Controls.Add(Me.LblVenNam)
        Me.PanelMenu.Controls.Add(Me.Label2)
        Me.PanelMenu.Controls.Add(Me.LblCltNam)
        Me.PanelMenu.Controls.Add(Me.Label1)
        Me.PanelMenu.Controls.Add(Me.LblAge)
        Me.PanelMenu.Controls.Add(Me.LblCia)
        Me.PanelMenu.Controls.Add(Me.LblTitulo)
        Me.PanelMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelMenu.Location = New System.Drawing.Point(30, 37)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(920, 185)
        Me.PanelMenu.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(8, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 19)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "Notas Adicionales: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI35Tx4
        '
        Me.TxtI35Tx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI35Tx4.Location = New System.Drawing.Point(550, 155)
        Me.TxtI35Tx4.MaxLength = 40
        Me.TxtI35Tx4.Name = "TxtI35Tx4"
        Me.TxtI35Tx4.ReadOnly = True
        Me.TxtI35Tx4.Size = New System.Drawing.Size(350, 20)
        Me.TxtI35Tx4.TabIndex = 6
        Me.TxtI35Tx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI35Tx2
        '
        Me.TxtI35Tx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI35Tx2.Location = New System.Drawing.Point(550, 130)
        Me.TxtI35Tx2.MaxLength = 40
        Me.TxtI35Tx2.Name = "TxtI35Tx2"
        Me.TxtI35Tx2.Size = New System.Drawing.Size(350, 20)
        Me.TxtI35Tx2.TabIndex = 4
        '
        'TxtI35Tx3
        '
        Me.TxtI35Tx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI35Tx3.Location = New System.Drawing.Point(198, 155)
        Me.TxtI35Tx3.MaxLength = 40
        Me.TxtI35Tx3.Name = "TxtI35Tx3"
        Me.TxtI35Tx3.Size = New System.Drawing.Size(350, 20)
        Me.TxtI35Tx3.TabIndex = 5
        '
        'TxtI35Tx1
        '
        Me.TxtI35Tx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI35Tx1.Location = New System.Drawing.Point(198, 130)
        Me.TxtI35Tx1.MaxLength = 40
        Me.TxtI35Tx1.Name = "TxtI35Tx1"
        Me.TxtI35Tx1.Size = New System.Drawing.Size(350, 20)
        Me.TxtI35Tx1.TabIndex = 3
        '
        'TxtI35Odc
        '
        Me.TxtI35Odc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI35Odc.Location = New System.Drawing.Point(197, 105)
        Me.TxtI35Odc.MaxLength = 20
        Me.TxtI35Odc.Name = "TxtI35Odc"
        Me.TxtI35Odc.Size = New System.Drawing.Size(351, 20)
        Me.TxtI35Odc.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(741, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 19)
        Me.Label6.TabIndex = 174
        Me.Label6.Text = "Dias de Credito: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDocNro
        '
        Me.LblDocNro.BackColor = System.Drawing.Color.Gainsboro
        Me.LblDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocNro.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDocNro.Location = New System.Drawing.Point(550, 80)
        Me.LblDocNro.Name = "LblDocNro"
        Me.LblDocNro.Size = New System.Drawing.Size(185, 19)
        Me.LblDocNro.TabIndex = 173
        Me.LblDocNro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI43Dec
        '
        Me.TxtI43Dec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI43Dec.Location = New System.Drawing.Point(879, 80)
        Me.TxtI43Dec.MaxLength = 2
        Me.TxtI43Dec.Name = "TxtI43Dec"
        Me.TxtI43Dec.Size = New System.Drawing.Size(31, 20)
        Me.TxtI43Dec.TabIndex = 1
        Me.TxtI43Dec.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblVenNro
        '
        Me.LblVenNro.BackColor = System.Drawing.Color.Gainsboro
        Me.LblVenNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LblVenNro.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNro.Location = New System.Drawing.Point(122, 60)
        Me.LblVenNro.Name = "LblVenNro"
        Me.LblVenNro.Size = New System.Drawing.Size(68, 19)
        Me.LblVenNro.TabIndex = 170
        Me.LblVenNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCltNro
        '
        Me.LblCltNro.BackColor = System.Drawing.Color.Gainsboro
        Me.LblCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LblCltNro.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNro.Location = New System.Drawing.Point(122, 80)
        Me.LblCltNro.Name = "LblCltNro"
        Me.LblCltNro.Size = New System.Drawing.Size(68, 19)
        Me.LblCltNro.TabIndex = 169
        Me.LblCltNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTasa
        '
        Me.LblTasa.BackColor = System.Drawing.Color.Gainsboro
        Me.LblTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblTasa.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTasa.Location = New System.Drawing.Point(740, 10)
        Me.LblTasa.Name = "LblTasa"
        Me.LblTasa.Size = New System.Drawing.Size(170, 25)
        Me.LblTasa.TabIndex = 167
        Me.LblTasa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDiv
        '
        Me.LblDiv.BackColor = System.Drawing.Color.Gainsboro
        Me.LblDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDiv.Location = New System.Drawing.Point(740, 40)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(170, 19)
        Me.LblDiv.TabIndex = 166
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblFeh
        '
        Me.LblFeh.BackColor = System.Drawing.Color.Gainsboro
        Me.LblFeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblFeh.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblFeh.Location = New System.Drawing.Point(550, 10)
        Me.LblFeh.Name = "LblFeh"
        Me.LblFeh.Size = New System.Drawing.Size(185, 25)
        Me.LblFeh.TabIndex = 165
        Me.LblFeh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTrnNam
        '
        Me.LblTrnNam.BackColor = System.Drawing.Color.Gainsboro
        Me.LblTrnNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(550, 60)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(360, 19)
        Me.LblTrnNam.TabIndex = 164
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Gainsboro
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(8, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 19)
        Me.Label4.TabIndex = 163
        Me.Label4.Text = "Orden de Compra: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVenNam
        '
        Me.LblVenNam.BackColor = System.Drawing.Color.Gainsboro
        Me.LblVenNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(191, 60)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(350, 19)
        Me.LblVenNam.TabIndex = 162
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(8, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 19)
        Me.Label2.TabIndex = 161
        Me.Label2.Text = "Vendedor: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.Gainsboro
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNam.Location = New System.Drawing.Point(191, 80)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(350, 19)
        Me.LblCltNam.TabIndex = 160
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(8, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 19)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "Cliente: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAge
        '
        Me.LblAge.BackColor = System.Drawing.Color.Gainsboro
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAge.Location = New System.Drawing.Point(550, 40)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(185, 19)
        Me.LblAge.TabIndex = 158
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.Color.Gainsboro
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCia.Location = New System.Drawing.Point(8, 40)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(533, 19)
        Me.LblCia.TabIndex = 157
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(30, 226)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(1200, 22)
        Me.LblMsg.TabIndex = 168
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CBUsd.Location = New System.Drawing.Point(40, 14)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(129, 19)
        Me.CBUsd.TabIndex = 169
        Me.CBUsd.Text = "Entrada en USD"
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'CBSinIva
        '
        Me.CBSinIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBSinIva.Enabled = False
        Me.CBSinIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBSinIva.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CBSinIva.Location = New System.Drawing.Point(404, 14)
        Me.CBSinIva.Name = "CBSinIva"
        Me.CBSinIva.Size = New System.Drawing.Size(205, 19)
        Me.CBSinIva.TabIndex = 170
        Me.CBSinIva.Text = "Factura SIN IVA Segun Trn."
        Me.CBSinIva.UseVisualStyleBackColor = True
        '
        'CbFacUsd
        '
        Me.CbFacUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbFacUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbFacUsd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CbFacUsd.Location = New System.Drawing.Point(192, 14)
        Me.CbFacUsd.Name = "CbFacUsd"
        Me.CbFacUsd.Size = New System.Drawing.Size(187, 19)
        Me.CbFacUsd.TabIndex = 171
        Me.CbFacUsd.Text = "Imprimir Factura en USD"
        Me.CbFacUsd.UseVisualStyleBackColor = True
        '
        'In4301a
        '
        Me.AcceptButton = Me.BtnContinuar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1250, 697)
        Me.Controls.Add(Me.CbFacUsd)
        Me.Controls.Add(Me.CBSinIva)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnDetalle)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.PanelItems)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnFacturar)
        Me.Controls.Add(Me.BtnContinuar)
        Me.Controls.Add(Me.BtnIn4701d)
        Me.Controls.Add(Me.BtnCotizaExp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4301a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4301a (Lanmedex Software)"
        Me.PanelItems.ResumeLayout(False)
        Me.PanelItems.PerformLayout()
        CType(Me.DG44n, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMenu.ResumeLayout(False)
        Me.PanelMenu.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblTitulo As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnContinuar As Button
    Friend WithEvents PanelItems As Panel
    Friend WithEvents BtnIn4701d As Button
    Friend WithEvents TxtPVP As TextBox
    Friend WithEvents BtnFacturar As Button
    Friend WithEvents TxtDc2 As TextBox
    Friend WithEvents TxtI44Tip As TextBox
    Friend WithEvents TxtI44Fab As TextBox
    Friend WithEvents TxtI44Can As TextBox
    Friend WithEvents BtnCotizaExp As Button
    Friend WithEvents PanelMenu As Panel
    Friend WithEvents BtnIn2206a As Button
    Friend WithEvents DG44n As DataGridView
    Friend WithEvents BtnDetalle As Button
    Friend WithEvents TxtI21Nam As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LblAge As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents LblVenNam As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblCltNam As Label
    Friend WithEvents LblTrnNam As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LblFeh As Label
    Friend WithEvents LblTasa As Label
    Friend WithEvents LblDiv As Label
    Friend WithEvents LblMsg As Label
    Friend WithEvents LblVtaNeta As Label
    Friend WithEvents LblVtaIva As Label
    Friend WithEvents LblVtaBruta As Label
    Friend WithEvents LblCltNro As Label
    Friend WithEvents LblVenNro As Label
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents I44Seq As DataGridViewTextBoxColumn
    Friend WithEvents I44Tip As DataGridViewTextBoxColumn
    Friend WithEvents I44Cod As DataGridViewTextBoxColumn
    Friend WithEvents I44Prv As DataGridViewTextBoxColumn
    Friend WithEvents I44Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I44Can As DataGridViewTextBoxColumn
    Friend WithEvents I44PvP As DataGridViewTextBoxColumn
    Friend WithEvents I44PVU As DataGridViewTextBoxColumn
    Friend WithEvents I44Inv As DataGridViewTextBoxColumn
    Friend WithEvents I44Dc2P As DataGridViewTextBoxColumn
    Friend WithEvents I44DctB As DataGridViewTextBoxColumn
    Friend WithEvents I44DctD As DataGridViewTextBoxColumn
    Friend WithEvents I44Sub As DataGridViewTextBoxColumn
    Friend WithEvents I44SubD As DataGridViewTextBoxColumn
    Friend WithEvents I44IMV As DataGridViewTextBoxColumn
    Friend WithEvents I44IMVD As DataGridViewTextBoxColumn
    Friend WithEvents I44Net As DataGridViewTextBoxColumn
    Friend WithEvents I44NetD As DataGridViewTextBoxColumn
    Friend WithEvents BtnTexto As DataGridViewButtonColumn
    Friend WithEvents BtnDelete As DataGridViewButtonColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtI43Dec As TextBox
    Friend WithEvents TxtI35Odc As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LblDocNro As Label
    Friend WithEvents TxtI35Tx1 As TextBox
    Friend WithEvents TxtI35Tx4 As TextBox
    Friend WithEvents TxtI35Tx2 As TextBox
    Friend WithEvents TxtI35Tx3 As TextBox
    Friend WithEvents CBSinIva As CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CbFacUsd As CheckBox
End Class
