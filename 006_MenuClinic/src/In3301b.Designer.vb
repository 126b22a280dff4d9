<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3301b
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelMenu = New System.Windows.Forms.Panel()
        Me.TxtIde = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnCotizaExp = New System.Windows.Forms.Button()
        Me.BtnContinuar = New System.Windows.Forms.Button()
        Me.BtnFacturar = New System.Windows.Forms.Button()
        Me.PanelItems = New System.Windows.Forms.Panel()
        Me.DG44n = New System.Windows.Forms.DataGridView()
        Me.I44Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PvP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc1P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.W44Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44IMV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44ImvP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnTexto = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnDelete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnIn2206a = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnSeparada = New System.Windows.Forms.Button()
        Me.TxtI43Doc = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnIn4701d = New System.Windows.Forms.Button()
        Me.TxtI44PVP = New System.Windows.Forms.TextBox()
        Me.TxtI43SubT = New System.Windows.Forms.TextBox()
        Me.TxtI43IMV = New System.Windows.Forms.TextBox()
        Me.TxtI43Net = New System.Windows.Forms.TextBox()
        Me.TxtI44Dc2 = New System.Windows.Forms.TextBox()
        Me.TxtI44Tip = New System.Windows.Forms.TextBox()
        Me.TxtI34Prd = New System.Windows.Forms.TextBox()
        Me.TxtI44Can = New System.Windows.Forms.TextBox()
        Me.ComboDcto = New System.Windows.Forms.ComboBox()
        Me.PanelMenu.SuspendLayout()
        Me.PanelItems.SuspendLayout()
        CType(Me.DG44n, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMenu
        '
        Me.PanelMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelMenu.BackColor = System.Drawing.Color.Lavender
        Me.PanelMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelMenu.Controls.Add(Me.TxtIde)
        Me.PanelMenu.Controls.Add(Me.Label1)
        Me.PanelMenu.Controls.Add(Me.BtnSalir)
        Me.PanelMenu.Controls.Add(Me.BtnCotizaExp)
        Me.PanelMenu.Controls.Add(Me.BtnContinuar)
        Me.PanelMenu.Controls.Add(Me.BtnFacturar)
        Me.PanelMenu.Location = New System.Drawing.Point(46, 58)
        Me.PanelMenu.Name = "PanelMenu"
        Me.PanelMenu.Size = New System.Drawing.Size(978, 168)
        Me.PanelMenu.TabIndex = 7
        '
        'TxtIde
        '
        Me.TxtIde.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtIde.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIde.Location = New System.Drawing.Point(14, 37)
        Me.TxtIde.Name = "TxtIde"
        Me.TxtIde.Size = New System.Drawing.Size(601, 120)
        Me.TxtIde.TabIndex = 24
        Me.TxtIde.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(975, 30)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "FACTURACION de PRODUCTOS Y SERVICIOS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.PaleVioletRed
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(808, 103)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 50)
        Me.BtnSalir.TabIndex = 6
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnCotizaExp
        '
        Me.BtnCotizaExp.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnCotizaExp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCotizaExp.Location = New System.Drawing.Point(707, 103)
        Me.BtnCotizaExp.Name = "BtnCotizaExp"
        Me.BtnCotizaExp.Size = New System.Drawing.Size(90, 50)
        Me.BtnCotizaExp.TabIndex = 156
        Me.BtnCotizaExp.Text = "&Enviar a Cotizacion"
        Me.BtnCotizaExp.UseVisualStyleBackColor = False
        '
        'BtnContinuar
        '
        Me.BtnContinuar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnContinuar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnContinuar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnContinuar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnContinuar.Location = New System.Drawing.Point(808, 45)
        Me.BtnContinuar.Name = "BtnContinuar"
        Me.BtnContinuar.Size = New System.Drawing.Size(90, 50)
        Me.BtnContinuar.TabIndex = 8
        Me.BtnContinuar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnContinuar.UseVisualStyleBackColor = False
        '
        'BtnFacturar
        '
        Me.BtnFacturar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnFacturar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFacturar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFacturar.Location = New System.Drawing.Point(707, 45)
        Me.BtnFacturar.Name = "BtnFacturar"
        Me.BtnFacturar.Size = New System.Drawing.Size(90, 50)
        Me.BtnFacturar.TabIndex = 140
        Me.BtnFacturar.Text = "&Facturar"
        Me.BtnFacturar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnFacturar.UseVisualStyleBackColor = False
        '
        'PanelItems
        '
        Me.PanelItems.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelItems.BackColor = System.Drawing.Color.Lavender
        Me.PanelItems.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelItems.Controls.Add(Me.DG44n)
        Me.PanelItems.Controls.Add(Me.BtnIn2206a)
        Me.PanelItems.Controls.Add(Me.TxtMsg)
        Me.PanelItems.Controls.Add(Me.BtnSeparada)
        Me.PanelItems.Controls.Add(Me.TxtI43Doc)
        Me.PanelItems.Controls.Add(Me.Label10)
        Me.PanelItems.Controls.Add(Me.Label7)
        Me.PanelItems.Controls.Add(Me.Label15)
        Me.PanelItems.Controls.Add(Me.BtnIn4701d)
        Me.PanelItems.Controls.Add(Me.TxtI44PVP)
        Me.PanelItems.Controls.Add(Me.TxtI43SubT)
        Me.PanelItems.Controls.Add(Me.TxtI43IMV)
        Me.PanelItems.Controls.Add(Me.TxtI43Net)
        Me.PanelItems.Controls.Add(Me.TxtI44Dc2)
        Me.PanelItems.Controls.Add(Me.TxtI44Tip)
        Me.PanelItems.Controls.Add(Me.TxtI34Prd)
        Me.PanelItems.Controls.Add(Me.TxtI44Can)
        Me.PanelItems.Controls.Add(Me.ComboDcto)
        Me.PanelItems.Location = New System.Drawing.Point(46, 230)
        Me.PanelItems.Name = "PanelItems"
        Me.PanelItems.Size = New System.Drawing.Size(978, 384)
        Me.PanelItems.TabIndex = 6
        '
        'DG44n
        '
        Me.DG44n.AllowUserToAddRows = False
        Me.DG44n.AllowUserToDeleteRows = False
        Me.DG44n.BackgroundColor = System.Drawing.Color.Lavender
        Me.DG44n.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG44n.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG44n.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG44n.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I44Seq, Me.I44Tip, Me.I44Cod, Me.I44Prv, Me.I44Fab, Me.I21Nam, Me.I44Can, Me.I44PvP, Me.I44Dc1P, Me.W44Sub, Me.I44IMV, Me.I44Net, Me.I44ImvP, Me.BtnTexto, Me.BtnDelete})
        Me.DG44n.Location = New System.Drawing.Point(5, 58)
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
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG44n.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DG44n.Size = New System.Drawing.Size(966, 262)
        Me.DG44n.TabIndex = 163
        '
        'I44Seq
        '
        Me.I44Seq.DataPropertyName = "I34IDE34"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Seq.DefaultCellStyle = DataGridViewCellStyle4
        Me.I44Seq.HeaderText = "Nro."
        Me.I44Seq.Name = "I44Seq"
        Me.I44Seq.ReadOnly = True
        Me.I44Seq.Width = 30
        '
        'I44Tip
        '
        Me.I44Tip.DataPropertyName = "I34Tip"
        Me.I44Tip.HeaderText = "Tipo"
        Me.I44Tip.Name = "I44Tip"
        Me.I44Tip.ReadOnly = True
        Me.I44Tip.Visible = False
        Me.I44Tip.Width = 40
        '
        'I44Cod
        '
        Me.I44Cod.DataPropertyName = "I34Prd"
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
        Me.I44Fab.DataPropertyName = "I34Prd"
        Me.I44Fab.HeaderText = "Cod./Fabrica"
        Me.I44Fab.Name = "I44Fab"
        Me.I44Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I44Can
        '
        Me.I44Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Can.DefaultCellStyle = DataGridViewCellStyle5
        Me.I44Can.HeaderText = "Cant."
        Me.I44Can.Name = "I44Can"
        Me.I44Can.ReadOnly = True
        Me.I44Can.Width = 50
        '
        'I44PvP
        '
        Me.I44PvP.DataPropertyName = "I34Pvp"
        Me.I44PvP.HeaderText = "P.V.P."
        Me.I44PvP.Name = "I44PvP"
        Me.I44PvP.ReadOnly = True
        Me.I44PvP.Visible = False
        Me.I44PvP.Width = 90
        '
        'I44Dc1P
        '
        Me.I44Dc1P.DataPropertyName = "I34DctP"
        Me.I44Dc1P.HeaderText = "Dct.%"
        Me.I44Dc1P.Name = "I44Dc1P"
        Me.I44Dc1P.ReadOnly = True
        Me.I44Dc1P.Visible = False
        Me.I44Dc1P.Width = 50
        '
        'W44Sub
        '
        Me.W44Sub.DataPropertyName = "I34Sub"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.W44Sub.DefaultCellStyle = DataGridViewCellStyle6
        Me.W44Sub.HeaderText = "Sub-Total"
        Me.W44Sub.Name = "W44Sub"
        Me.W44Sub.ReadOnly = True
        '
        'I44IMV
        '
        Me.I44IMV.DataPropertyName = "I34Tax"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I44IMV.DefaultCellStyle = DataGridViewCellStyle7
        Me.I44IMV.HeaderText = "I.V.A."
        Me.I44IMV.Name = "I44IMV"
        Me.I44IMV.ReadOnly = True
        Me.I44IMV.Width = 80
        '
        'I44Net
        '
        Me.I44Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I44Net.DefaultCellStyle = DataGridViewCellStyle8
        Me.I44Net.HeaderText = "T O T A L"
        Me.I44Net.Name = "I44Net"
        Me.I44Net.ReadOnly = True
        Me.I44Net.Width = 120
        '
        'I44ImvP
        '
        Me.I44ImvP.DataPropertyName = "I34TaxP"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        Me.I44ImvP.DefaultCellStyle = DataGridViewCellStyle9
        Me.I44ImvP.HeaderText = "IVA%"
        Me.I44ImvP.Name = "I44ImvP"
        Me.I44ImvP.ReadOnly = True
        Me.I44ImvP.Visible = False
        Me.I44ImvP.Width = 40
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
        Me.BtnTexto.Width = 50
        '
        'BtnDelete
        '
        Me.BtnDelete.DataPropertyName = "BtnDelete"
        Me.BtnDelete.HeaderText = ""
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.ReadOnly = True
        Me.BtnDelete.Text = "Elim."
        Me.BtnDelete.UseColumnTextForButtonValue = True
        Me.BtnDelete.Width = 50
        '
        'BtnIn2206a
        '
        Me.BtnIn2206a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnIn2206a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2206a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn2206a.Location = New System.Drawing.Point(184, 14)
        Me.BtnIn2206a.Name = "BtnIn2206a"
        Me.BtnIn2206a.Size = New System.Drawing.Size(42, 41)
        Me.BtnIn2206a.TabIndex = 162
        Me.BtnIn2206a.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.Lavender
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(17, 349)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(927, 20)
        Me.TxtMsg.TabIndex = 106
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSeparada
        '
        Me.BtnSeparada.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSeparada.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSeparada.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSeparada.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSeparada.Location = New System.Drawing.Point(707, 10)
        Me.BtnSeparada.Name = "BtnSeparada"
        Me.BtnSeparada.Size = New System.Drawing.Size(90, 42)
        Me.BtnSeparada.TabIndex = 24
        Me.BtnSeparada.Text = "Importar Separada"
        Me.BtnSeparada.UseVisualStyleBackColor = False
        '
        'TxtI43Doc
        '
        Me.TxtI43Doc.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TxtI43Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI43Doc.Location = New System.Drawing.Point(17, 323)
        Me.TxtI43Doc.Name = "TxtI43Doc"
        Me.TxtI43Doc.ReadOnly = True
        Me.TxtI43Doc.Size = New System.Drawing.Size(310, 21)
        Me.TxtI43Doc.TabIndex = 161
        Me.TxtI43Doc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(437, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(139, 22)
        Me.Label10.TabIndex = 160
        Me.Label10.Text = "P.V.P."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(248, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 22)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Cantidad"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(45, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(135, 22)
        Me.Label15.TabIndex = 157
        Me.Label15.Text = "Codigo de Producto"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnIn4701d
        '
        Me.BtnIn4701d.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnIn4701d.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn4701d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn4701d.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn4701d.Location = New System.Drawing.Point(808, 10)
        Me.BtnIn4701d.Name = "BtnIn4701d"
        Me.BtnIn4701d.Size = New System.Drawing.Size(90, 42)
        Me.BtnIn4701d.TabIndex = 23
        Me.BtnIn4701d.Text = "Importar Cotizacion"
        Me.BtnIn4701d.UseVisualStyleBackColor = False
        '
        'TxtI44PVP
        '
        Me.TxtI44PVP.BackColor = System.Drawing.SystemColors.Info
        Me.TxtI44PVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44PVP.Location = New System.Drawing.Point(437, 33)
        Me.TxtI44PVP.Name = "TxtI44PVP"
        Me.TxtI44PVP.Size = New System.Drawing.Size(139, 21)
        Me.TxtI44PVP.TabIndex = 5
        Me.TxtI44PVP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI43SubT
        '
        Me.TxtI43SubT.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TxtI43SubT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI43SubT.Location = New System.Drawing.Point(507, 323)
        Me.TxtI43SubT.Name = "TxtI43SubT"
        Me.TxtI43SubT.ReadOnly = True
        Me.TxtI43SubT.Size = New System.Drawing.Size(140, 21)
        Me.TxtI43SubT.TabIndex = 147
        Me.TxtI43SubT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI43IMV
        '
        Me.TxtI43IMV.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TxtI43IMV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI43IMV.Location = New System.Drawing.Point(658, 323)
        Me.TxtI43IMV.Name = "TxtI43IMV"
        Me.TxtI43IMV.ReadOnly = True
        Me.TxtI43IMV.Size = New System.Drawing.Size(140, 21)
        Me.TxtI43IMV.TabIndex = 148
        Me.TxtI43IMV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI43Net
        '
        Me.TxtI43Net.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TxtI43Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI43Net.Location = New System.Drawing.Point(804, 323)
        Me.TxtI43Net.Name = "TxtI43Net"
        Me.TxtI43Net.ReadOnly = True
        Me.TxtI43Net.Size = New System.Drawing.Size(140, 21)
        Me.TxtI43Net.TabIndex = 149
        Me.TxtI43Net.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Dc2
        '
        Me.TxtI44Dc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Dc2.Location = New System.Drawing.Point(328, 33)
        Me.TxtI44Dc2.Name = "TxtI44Dc2"
        Me.TxtI44Dc2.Size = New System.Drawing.Size(103, 21)
        Me.TxtI44Dc2.TabIndex = 3
        Me.TxtI44Dc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Tip
        '
        Me.TxtI44Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Tip.Location = New System.Drawing.Point(45, 33)
        Me.TxtI44Tip.Name = "TxtI44Tip"
        Me.TxtI44Tip.ReadOnly = True
        Me.TxtI44Tip.Size = New System.Drawing.Size(30, 20)
        Me.TxtI44Tip.TabIndex = 141
        Me.TxtI44Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI34Prd
        '
        Me.TxtI34Prd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Prd.Location = New System.Drawing.Point(77, 33)
        Me.TxtI34Prd.Name = "TxtI34Prd"
        Me.TxtI34Prd.Size = New System.Drawing.Size(103, 21)
        Me.TxtI34Prd.TabIndex = 1
        Me.TxtI34Prd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI44Can
        '
        Me.TxtI44Can.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI44Can.Location = New System.Drawing.Point(248, 33)
        Me.TxtI44Can.Name = "TxtI44Can"
        Me.TxtI44Can.Size = New System.Drawing.Size(61, 21)
        Me.TxtI44Can.TabIndex = 2
        Me.TxtI44Can.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboDcto
        '
        Me.ComboDcto.AllowDrop = True
        Me.ComboDcto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDcto.FormattingEnabled = True
        Me.ComboDcto.Items.AddRange(New Object() {"P-Porcentaje Dcto.", "B-Bolivares    Dcto."})
        Me.ComboDcto.Location = New System.Drawing.Point(328, 10)
        Me.ComboDcto.Name = "ComboDcto"
        Me.ComboDcto.Size = New System.Drawing.Size(103, 21)
        Me.ComboDcto.TabIndex = 4
        '
        'In3301b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 665)
        Me.Controls.Add(Me.PanelMenu)
        Me.Controls.Add(Me.PanelItems)
        Me.Name = "In3301b"
        Me.Text = "In3301b"
        Me.PanelMenu.ResumeLayout(False)
        Me.PanelItems.ResumeLayout(False)
        Me.PanelItems.PerformLayout()
        CType(Me.DG44n, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelMenu As Panel
    Friend WithEvents TxtIde As RichTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnCotizaExp As Button
    Friend WithEvents BtnContinuar As Button
    Friend WithEvents BtnFacturar As Button
    Friend WithEvents PanelItems As Panel
    Friend WithEvents DG44n As DataGridView
    Friend WithEvents I44Seq As DataGridViewTextBoxColumn
    Friend WithEvents I44Tip As DataGridViewTextBoxColumn
    Friend WithEvents I44Cod As DataGridViewTextBoxColumn
    Friend WithEvents I44Prv As DataGridViewTextBoxColumn
    Friend WithEvents I44Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I44Can As DataGridViewTextBoxColumn
    Friend WithEvents I44PvP As DataGridViewTextBoxColumn
    Friend WithEvents I44Dc1P As DataGridViewTextBoxColumn
    Friend WithEvents W44Sub As DataGridViewTextBoxColumn
    Friend WithEvents I44IMV As DataGridViewTextBoxColumn
    Friend WithEvents I44Net As DataGridViewTextBoxColumn
    Friend WithEvents I44ImvP As DataGridViewTextBoxColumn
    Friend WithEvents BtnTexto As DataGridViewButtonColumn
    Friend WithEvents BtnDelete As DataGridViewButtonColumn
    Friend WithEvents BtnIn2206a As Button
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents BtnSeparada As Button
    Friend WithEvents TxtI43Doc As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents BtnIn4701d As Button
    Friend WithEvents TxtI44PVP As TextBox
    Friend WithEvents TxtI43SubT As TextBox
    Friend WithEvents TxtI43IMV As TextBox
    Friend WithEvents TxtI43Net As TextBox
    Friend WithEvents TxtI44Dc2 As TextBox
    Friend WithEvents TxtI44Tip As TextBox
    Friend WithEvents TxtI34Prd As TextBox
    Friend WithEvents TxtI44Can As TextBox
    Friend WithEvents ComboDcto As ComboBox
End Class
