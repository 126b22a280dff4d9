<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc2101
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Oc2101))
        Me.Dg11p = New System.Windows.Forms.DataGridView()
        Me.BtnCal = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.O11Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Meses = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11TiempoTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11CostoD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11CostoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Moneda = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11FacMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21FCal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtO11Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnIn2806b = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.CBTipoPrd = New System.Windows.Forms.ComboBox()
        CType(Me.Dg11p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dg11p
        '
        Me.Dg11p.AllowUserToAddRows = False
        Me.Dg11p.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg11p.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg11p.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Dg11p.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Dg11p.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg11p.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dg11p.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dg11p.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BtnCal, Me.BtnVer, Me.O11Tip, Me.O11Lin, Me.O11Sub, Me.O11Orden, Me.I11Nam, Me.O11Meses, Me.O11TiempoTotal, Me.O11CostoD, Me.O11CostoH, Me.O11Moneda, Me.O11Fact, Me.O11FacMes, Me.O21FCal})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg11p.DefaultCellStyle = DataGridViewCellStyle3
        Me.Dg11p.Location = New System.Drawing.Point(40, 155)
        Me.Dg11p.Margin = New System.Windows.Forms.Padding(2)
        Me.Dg11p.Name = "Dg11p"
        Me.Dg11p.ReadOnly = True
        Me.Dg11p.RowHeadersWidth = 21
        Me.Dg11p.RowTemplate.Height = 24
        Me.Dg11p.Size = New System.Drawing.Size(1400, 571)
        Me.Dg11p.TabIndex = 21
        '
        'BtnCal
        '
        Me.BtnCal.DataPropertyName = "BtnCal"
        Me.BtnCal.HeaderText = ""
        Me.BtnCal.Name = "BtnCal"
        Me.BtnCal.ReadOnly = True
        Me.BtnCal.Text = "Calcular"
        Me.BtnCal.UseColumnTextForButtonValue = True
        Me.BtnCal.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Cal."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'O11Tip
        '
        Me.O11Tip.DataPropertyName = "O11Tip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O11Tip.DefaultCellStyle = DataGridViewCellStyle4
        Me.O11Tip.HeaderText = "Tipo"
        Me.O11Tip.Name = "O11Tip"
        Me.O11Tip.ReadOnly = True
        Me.O11Tip.ToolTipText = "Tipo de Productos"
        Me.O11Tip.Width = 40
        '
        'O11Lin
        '
        Me.O11Lin.DataPropertyName = "O11Lin"
        Me.O11Lin.HeaderText = "Linea"
        Me.O11Lin.Name = "O11Lin"
        Me.O11Lin.ReadOnly = True
        Me.O11Lin.ToolTipText = "Linea de Productos"
        Me.O11Lin.Width = 40
        '
        'O11Sub
        '
        Me.O11Sub.DataPropertyName = "O11Sub"
        Me.O11Sub.HeaderText = "Sub-L."
        Me.O11Sub.Name = "O11Sub"
        Me.O11Sub.ReadOnly = True
        Me.O11Sub.ToolTipText = "Sub Linea"
        Me.O11Sub.Width = 40
        '
        'O11Orden
        '
        Me.O11Orden.DataPropertyName = "O11Orden"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O11Orden.DefaultCellStyle = DataGridViewCellStyle5
        Me.O11Orden.HeaderText = "Rango"
        Me.O11Orden.Name = "O11Orden"
        Me.O11Orden.ReadOnly = True
        Me.O11Orden.ToolTipText = "Rango de Costo a Calcular"
        Me.O11Orden.Width = 40
        '
        'I11Nam
        '
        Me.I11Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I11Nam.DataPropertyName = "I11Nam"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I11Nam.DefaultCellStyle = DataGridViewCellStyle6
        Me.I11Nam.HeaderText = "D e s c r i c p c i o n "
        Me.I11Nam.Name = "I11Nam"
        Me.I11Nam.ReadOnly = True
        '
        'O11Meses
        '
        Me.O11Meses.DataPropertyName = "O11Meses"
        Me.O11Meses.HeaderText = "Meses de Vta."
        Me.O11Meses.Name = "O11Meses"
        Me.O11Meses.ReadOnly = True
        Me.O11Meses.ToolTipText = "Meses de Venta a Analizar"
        Me.O11Meses.Width = 70
        '
        'O11TiempoTotal
        '
        Me.O11TiempoTotal.DataPropertyName = "O11TiempoTotal"
        Me.O11TiempoTotal.HeaderText = "Tiempo Repo."
        Me.O11TiempoTotal.Name = "O11TiempoTotal"
        Me.O11TiempoTotal.ReadOnly = True
        Me.O11TiempoTotal.ToolTipText = "Tiempo Total de Reposicion"
        Me.O11TiempoTotal.Width = 70
        '
        'O11CostoD
        '
        Me.O11CostoD.DataPropertyName = "O11CostoD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.O11CostoD.DefaultCellStyle = DataGridViewCellStyle7
        Me.O11CostoD.HeaderText = "Costo Min."
        Me.O11CostoD.Name = "O11CostoD"
        Me.O11CostoD.ReadOnly = True
        Me.O11CostoD.Width = 120
        '
        'O11CostoH
        '
        Me.O11CostoH.DataPropertyName = "O11CostoH"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.O11CostoH.DefaultCellStyle = DataGridViewCellStyle8
        Me.O11CostoH.HeaderText = "Costo Max."
        Me.O11CostoH.Name = "O11CostoH"
        Me.O11CostoH.ReadOnly = True
        Me.O11CostoH.Width = 120
        '
        'O11Moneda
        '
        Me.O11Moneda.DataPropertyName = "O11Moneda"
        Me.O11Moneda.HeaderText = "Mnda."
        Me.O11Moneda.Name = "O11Moneda"
        Me.O11Moneda.ReadOnly = True
        Me.O11Moneda.Visible = False
        Me.O11Moneda.Width = 60
        '
        'O11Fact
        '
        Me.O11Fact.DataPropertyName = "O11Fact"
        Me.O11Fact.HeaderText = "Fact. Minima"
        Me.O11Fact.Name = "O11Fact"
        Me.O11Fact.ReadOnly = True
        Me.O11Fact.ToolTipText = "Cantidad Minima de Facturas"
        '
        'O11FacMes
        '
        Me.O11FacMes.DataPropertyName = "O11FacMes"
        Me.O11FacMes.HeaderText = "Fac.Meses"
        Me.O11FacMes.Name = "O11FacMes"
        Me.O11FacMes.ReadOnly = True
        Me.O11FacMes.ToolTipText = "Meses Para Cantidad Minima de Facturas"
        '
        'O21FCal
        '
        Me.O21FCal.DataPropertyName = "O21FCal"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21FCal.DefaultCellStyle = DataGridViewCellStyle9
        Me.O21FCal.HeaderText = "Ult. Calculo"
        Me.O21FCal.Name = "O21FCal"
        Me.O21FCal.ReadOnly = True
        Me.O21FCal.Width = 90
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.Location = New System.Drawing.Point(67, 68)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(792, 24)
        Me.LblCiaNam.TabIndex = 162
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(1251, 37)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(60, 32)
        Me.BtnValidar.TabIndex = 17
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(1322, 37)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(60, 32)
        Me.BtnSalir.TabIndex = 19
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtO11Tip
        '
        Me.TxtO11Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Tip.Location = New System.Drawing.Point(256, 96)
        Me.TxtO11Tip.Name = "TxtO11Tip"
        Me.TxtO11Tip.ReadOnly = True
        Me.TxtO11Tip.Size = New System.Drawing.Size(47, 20)
        Me.TxtO11Tip.TabIndex = 1
        Me.TxtO11Tip.TabStop = False
        Me.TxtO11Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(67, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 20)
        Me.Label4.TabIndex = 160
        Me.Label4.Text = "Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(67, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(792, 32)
        Me.Label28.TabIndex = 155
        Me.Label28.Text = "PARAMETROS para el CALCULO de Máximos y Mínimos. Lea el Instructivo adjunto."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RichTextBox1.Location = New System.Drawing.Point(914, 75)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(526, 75)
        Me.RichTextBox1.TabIndex = 169
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'BtnAgregar
        '
        Me.BtnAgregar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAgregar.Location = New System.Drawing.Point(1087, 37)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(153, 32)
        Me.BtnAgregar.TabIndex = 13
        Me.BtnAgregar.Text = "Agregar/Mod. Lineas"
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'BtnIn2806b
        '
        Me.BtnIn2806b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn2806b.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnIn2806b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2806b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn2806b.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnIn2806b.Location = New System.Drawing.Point(914, 37)
        Me.BtnIn2806b.Name = "BtnIn2806b"
        Me.BtnIn2806b.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnIn2806b.Size = New System.Drawing.Size(162, 32)
        Me.BtnIn2806b.TabIndex = 11
        Me.BtnIn2806b.Text = "Ver Historico de Ventas"
        Me.BtnIn2806b.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(67, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 20)
        Me.Label3.TabIndex = 177
        Me.Label3.Text = "Cantidad de Registros :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.Location = New System.Drawing.Point(256, 118)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(47, 20)
        Me.TxtCanReg.TabIndex = 178
        Me.TxtCanReg.TabStop = False
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTipoPrd
        '
        Me.CBTipoPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBTipoPrd.DisplayMember = "I10Nam"
        Me.CBTipoPrd.FormattingEnabled = True
        Me.CBTipoPrd.Location = New System.Drawing.Point(309, 97)
        Me.CBTipoPrd.Name = "CBTipoPrd"
        Me.CBTipoPrd.Size = New System.Drawing.Size(291, 21)
        Me.CBTipoPrd.TabIndex = 1
        Me.CBTipoPrd.ValueMember = "I10TIP"
        '
        'Oc2101
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1480, 757)
        Me.Controls.Add(Me.CBTipoPrd)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnIn2806b)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Dg11p)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtO11Tip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label28)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Oc2101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc2101 - (OBTARIX) Facturacion e Inventario"
        CType(Me.Dg11p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dg11p As DataGridView
    Friend WithEvents LblCiaNam As Label
    Public WithEvents BtnValidar As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents TxtO11Tip As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
    Public WithEvents BtnAgregar As Button
    Public WithEvents BtnIn2806b As Button
    Friend WithEvents BtnCal As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents O11Tip As DataGridViewTextBoxColumn
    Friend WithEvents O11Lin As DataGridViewTextBoxColumn
    Friend WithEvents O11Sub As DataGridViewTextBoxColumn
    Friend WithEvents O11Orden As DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As DataGridViewTextBoxColumn
    Friend WithEvents O11Meses As DataGridViewTextBoxColumn
    Friend WithEvents O11TiempoTotal As DataGridViewTextBoxColumn
    Friend WithEvents O11CostoD As DataGridViewTextBoxColumn
    Friend WithEvents O11CostoH As DataGridViewTextBoxColumn
    Friend WithEvents O11Moneda As DataGridViewTextBoxColumn
    Friend WithEvents O11Fact As DataGridViewTextBoxColumn
    Friend WithEvents O11FacMes As DataGridViewTextBoxColumn
    Friend WithEvents O21FCal As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents CBTipoPrd As ComboBox
End Class
