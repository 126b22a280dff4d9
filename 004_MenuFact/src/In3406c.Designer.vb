<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3406c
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
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3406c))
    Me.TxtNet = New System.Windows.Forms.TextBox()
    Me.TxtIVA = New System.Windows.Forms.TextBox()
    Me.TxtCodFab = New System.Windows.Forms.TextBox()
    Me.TxtCodPrd = New System.Windows.Forms.TextBox()
    Me.DateHasta = New System.Windows.Forms.DateTimePicker()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.DateDesde = New System.Windows.Forms.DateTimePicker()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.TxtI34Div = New System.Windows.Forms.TextBox()
    Me.BtnExcel = New System.Windows.Forms.Button()
    Me.BtnBuscar = New System.Windows.Forms.Button()
    Me.DGInv34 = New System.Windows.Forms.DataGridView()
    Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34Vta = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34BruB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34BruD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34NetB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34CosB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34CosD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34RatB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34RatD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Cop = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I22Exi = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I22Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I22Max = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34IvaB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34IvaD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I34Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
    Me.BtnSalir = New System.Windows.Forms.Button()
    Me.LblCia = New System.Windows.Forms.Label()
    Me.TxtI34Age = New System.Windows.Forms.TextBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.CBUsd = New System.Windows.Forms.CheckBox()
    Me.LblCanReg = New System.Windows.Forms.Label()
    Me.CBCia = New System.Windows.Forms.CheckBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TxtCodLin = New System.Windows.Forms.TextBox()
    Me.CBMaxMin = New System.Windows.Forms.CheckBox()
    Me.TxtLib = New System.Windows.Forms.TextBox()
    Me.CBCosto = New System.Windows.Forms.CheckBox()
    Me.LblCan = New System.Windows.Forms.Label()
    Me.LblRat = New System.Windows.Forms.Label()
    Me.LblBru = New System.Windows.Forms.Label()
    Me.LblCos = New System.Windows.Forms.Label()
    Me.CBCanti = New System.Windows.Forms.CheckBox()
    CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TxtNet
    '
    Me.TxtNet.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtNet.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtNet.ForeColor = System.Drawing.Color.Navy
    Me.TxtNet.Location = New System.Drawing.Point(683, 56)
    Me.TxtNet.Margin = New System.Windows.Forms.Padding(2)
    Me.TxtNet.Name = "TxtNet"
    Me.TxtNet.ReadOnly = True
    Me.TxtNet.Size = New System.Drawing.Size(120, 21)
    Me.TxtNet.TabIndex = 307
    Me.TxtNet.TabStop = False
    Me.TxtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtIVA
    '
    Me.TxtIVA.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtIVA.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.TxtIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtIVA.ForeColor = System.Drawing.Color.Navy
    Me.TxtIVA.Location = New System.Drawing.Point(683, 31)
    Me.TxtIVA.Margin = New System.Windows.Forms.Padding(2)
    Me.TxtIVA.Name = "TxtIVA"
    Me.TxtIVA.ReadOnly = True
    Me.TxtIVA.Size = New System.Drawing.Size(120, 21)
    Me.TxtIVA.TabIndex = 306
    Me.TxtIVA.TabStop = False
    Me.TxtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtCodFab
    '
    Me.TxtCodFab.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtCodFab.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtCodFab.Location = New System.Drawing.Point(164, 85)
    Me.TxtCodFab.MaxLength = 12
    Me.TxtCodFab.Name = "TxtCodFab"
    Me.TxtCodFab.Size = New System.Drawing.Size(104, 20)
    Me.TxtCodFab.TabIndex = 17
    '
    'TxtCodPrd
    '
    Me.TxtCodPrd.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtCodPrd.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtCodPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtCodPrd.Location = New System.Drawing.Point(1081, 85)
    Me.TxtCodPrd.MaxLength = 7
    Me.TxtCodPrd.Name = "TxtCodPrd"
    Me.TxtCodPrd.Size = New System.Drawing.Size(63, 20)
    Me.TxtCodPrd.TabIndex = 19
    Me.TxtCodPrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'DateHasta
    '
    Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
    Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.DateHasta.Location = New System.Drawing.Point(905, 31)
    Me.DateHasta.Name = "DateHasta"
    Me.DateHasta.Size = New System.Drawing.Size(100, 20)
    Me.DateHasta.TabIndex = 32
    '
    'Label4
    '
    Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(843, 31)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(60, 20)
    Me.Label4.TabIndex = 302
    Me.Label4.Text = "Hasta : "
    Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'DateDesde
    '
    Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
    Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
    Me.DateDesde.Location = New System.Drawing.Point(905, 52)
    Me.DateDesde.Name = "DateDesde"
    Me.DateDesde.Size = New System.Drawing.Size(100, 20)
    Me.DateDesde.TabIndex = 31
    '
    'Label8
    '
    Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(843, 52)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(60, 20)
    Me.Label8.TabIndex = 301
    Me.Label8.Text = "Desde : "
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtI34Div
    '
    Me.TxtI34Div.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtI34Div.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtI34Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtI34Div.Location = New System.Drawing.Point(96, 85)
    Me.TxtI34Div.MaxLength = 1
    Me.TxtI34Div.Name = "TxtI34Div"
    Me.TxtI34Div.Size = New System.Drawing.Size(20, 20)
    Me.TxtI34Div.TabIndex = 13
    Me.TxtI34Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'BtnExcel
    '
    Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
    Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnExcel.Location = New System.Drawing.Point(1087, 29)
    Me.BtnExcel.Name = "BtnExcel"
    Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
    Me.BtnExcel.TabIndex = 41
    Me.BtnExcel.Text = "Excel"
    Me.BtnExcel.UseVisualStyleBackColor = False
    '
    'BtnBuscar
    '
    Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
    Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
    Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnBuscar.Location = New System.Drawing.Point(1172, 28)
    Me.BtnBuscar.Name = "BtnBuscar"
    Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
    Me.BtnBuscar.TabIndex = 43
    Me.BtnBuscar.UseVisualStyleBackColor = False
    '
    'DGInv34
    '
    Me.DGInv34.AllowUserToAddRows = False
    Me.DGInv34.AllowUserToDeleteRows = False
    DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
    Me.DGInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
    Me.DGInv34.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.DGInv34.BackgroundColor = System.Drawing.SystemColors.ScrollBar
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DGInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
    Me.DGInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DGInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34Age, Me.I34Tip, Me.I21Lin, Me.I21Fab, Me.I34Vta, Me.I34BruB, Me.I34BruD, Me.I34NetB, Me.I34NetD, Me.I34CosB, Me.I34CosD, Me.I34RatB, Me.I34RatD, Me.I21Cop, Me.I21CopD, Me.I21Cos, Me.I21Cus, Me.I22Exi, Me.I22Min, Me.I22Max, Me.I34IvaB, Me.I34IvaD, Me.I34Cod, Me.I34Prv, Me.I21Nam, Me.BtnMod})
    Me.DGInv34.Location = New System.Drawing.Point(29, 108)
    Me.DGInv34.Name = "DGInv34"
    Me.DGInv34.ReadOnly = True
    Me.DGInv34.RowHeadersWidth = 21
    Me.DGInv34.Size = New System.Drawing.Size(1320, 638)
    Me.DGInv34.TabIndex = 21
    '
    'I34Age
    '
    Me.I34Age.DataPropertyName = "I34Age"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.I34Age.DefaultCellStyle = DataGridViewCellStyle8
    Me.I34Age.HeaderText = "Age."
    Me.I34Age.Name = "I34Age"
    Me.I34Age.ReadOnly = True
    Me.I34Age.ToolTipText = "Agencia"
    Me.I34Age.Width = 40
    '
    'I34Tip
    '
    Me.I34Tip.DataPropertyName = "I34Tip"
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.I34Tip.DefaultCellStyle = DataGridViewCellStyle9
    Me.I34Tip.HeaderText = "Div."
    Me.I34Tip.Name = "I34Tip"
    Me.I34Tip.ReadOnly = True
    Me.I34Tip.ToolTipText = "Tipo de Producto"
    Me.I34Tip.Width = 30
    '
    'I21Lin
    '
    Me.I21Lin.DataPropertyName = "I21Lin"
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle10
    Me.I21Lin.HeaderText = "Linea"
    Me.I21Lin.Name = "I21Lin"
    Me.I21Lin.ReadOnly = True
    Me.I21Lin.ToolTipText = "Agrupacion de Productos Similares"
    Me.I21Lin.Width = 40
    '
    'I21Fab
    '
    Me.I21Fab.DataPropertyName = "I21Fab"
    Me.I21Fab.HeaderText = "Cod.Fabrica"
    Me.I21Fab.Name = "I21Fab"
    Me.I21Fab.ReadOnly = True
    Me.I21Fab.ToolTipText = "Codigo del Producto"
    Me.I21Fab.Width = 110
    '
    'I34Vta
    '
    Me.I34Vta.DataPropertyName = "I34Vta"
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.I34Vta.DefaultCellStyle = DataGridViewCellStyle11
    Me.I34Vta.HeaderText = "Cantidad"
    Me.I34Vta.Name = "I34Vta"
    Me.I34Vta.ReadOnly = True
    Me.I34Vta.ToolTipText = "Venta Neta en Unidades"
    Me.I34Vta.Width = 70
    '
    'I34BruB
    '
    Me.I34BruB.DataPropertyName = "I34BruB"
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle1.Format = "N2"
    Me.I34BruB.DefaultCellStyle = DataGridViewCellStyle1
    Me.I34BruB.HeaderText = "Venta Bruta Bs."
    Me.I34BruB.Name = "I34BruB"
    Me.I34BruB.ReadOnly = True
    Me.I34BruB.ToolTipText = "Venta sin IVA"
    Me.I34BruB.Visible = False
    Me.I34BruB.Width = 120
    '
    'I34BruD
    '
    Me.I34BruD.DataPropertyName = "I34BruD"
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle3.Format = "N2"
    Me.I34BruD.DefaultCellStyle = DataGridViewCellStyle3
    Me.I34BruD.HeaderText = "Venta Bruta USD"
    Me.I34BruD.Name = "I34BruD"
    Me.I34BruD.ReadOnly = True
    Me.I34BruD.ToolTipText = "Venta sin IVA"
    Me.I34BruD.Width = 120
    '
    'I34NetB
    '
    Me.I34NetB.DataPropertyName = "I34NetB"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.Format = "N2"
    Me.I34NetB.DefaultCellStyle = DataGridViewCellStyle2
    Me.I34NetB.HeaderText = "Venta Neta Bs."
    Me.I34NetB.Name = "I34NetB"
    Me.I34NetB.ReadOnly = True
    Me.I34NetB.ToolTipText = "Venta Con IVA"
    Me.I34NetB.Visible = False
    Me.I34NetB.Width = 120
    '
    'I34NetD
    '
    Me.I34NetD.DataPropertyName = "I34NetD"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle4.Format = "N2"
    Me.I34NetD.DefaultCellStyle = DataGridViewCellStyle4
    Me.I34NetD.HeaderText = "Venta Neta USD"
    Me.I34NetD.Name = "I34NetD"
    Me.I34NetD.ReadOnly = True
    Me.I34NetD.ToolTipText = "Venta Con IVA"
    Me.I34NetD.Visible = False
    Me.I34NetD.Width = 120
    '
    'I34CosB
    '
    Me.I34CosB.DataPropertyName = "I34CosB"
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle13.Format = "N2"
    Me.I34CosB.DefaultCellStyle = DataGridViewCellStyle13
    Me.I34CosB.HeaderText = "Costo Total Bs."
    Me.I34CosB.Name = "I34CosB"
    Me.I34CosB.ReadOnly = True
    Me.I34CosB.ToolTipText = "Costo Total Bs."
    Me.I34CosB.Visible = False
    Me.I34CosB.Width = 120
    '
    'I34CosD
    '
    Me.I34CosD.DataPropertyName = "I34CosD"
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle14.Format = "N2"
    Me.I34CosD.DefaultCellStyle = DataGridViewCellStyle14
    Me.I34CosD.HeaderText = "Costo Total USD"
    Me.I34CosD.Name = "I34CosD"
    Me.I34CosD.ReadOnly = True
    Me.I34CosD.ToolTipText = "Costo Total USD"
    Me.I34CosD.Width = 120
    '
    'I34RatB
    '
    Me.I34RatB.DataPropertyName = "I34RatB"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle5.Format = "N2"
    Me.I34RatB.DefaultCellStyle = DataGridViewCellStyle5
    Me.I34RatB.HeaderText = "Pct."
    Me.I34RatB.Name = "I34RatB"
    Me.I34RatB.ReadOnly = True
    Me.I34RatB.ToolTipText = "% de Utilidad"
    Me.I34RatB.Visible = False
    Me.I34RatB.Width = 70
    '
    'I34RatD
    '
    Me.I34RatD.DataPropertyName = "I34RatD"
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle12.Format = "N2"
    Me.I34RatD.DefaultCellStyle = DataGridViewCellStyle12
    Me.I34RatD.HeaderText = "Pct."
    Me.I34RatD.Name = "I34RatD"
    Me.I34RatD.ReadOnly = True
    Me.I34RatD.ToolTipText = "% de Utilidad"
    Me.I34RatD.Width = 70
    '
    'I21Cop
    '
    Me.I21Cop.DataPropertyName = "I21Cop"
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle15.Format = "N2"
    Me.I21Cop.DefaultCellStyle = DataGridViewCellStyle15
    Me.I21Cop.HeaderText = "Cos/Uni/Pro"
    Me.I21Cop.Name = "I21Cop"
    Me.I21Cop.ReadOnly = True
    Me.I21Cop.ToolTipText = "Costo Unitario Promedio Bs.,"
    Me.I21Cop.Visible = False
    Me.I21Cop.Width = 110
    '
    'I21CopD
    '
    Me.I21CopD.DataPropertyName = "I21CopD"
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle16.Format = "N2"
    Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle16
    Me.I21CopD.HeaderText = "Cos/Uni/Pro"
    Me.I21CopD.Name = "I21CopD"
    Me.I21CopD.ReadOnly = True
    Me.I21CopD.ToolTipText = "Costo Unitario Promedio USD"
    Me.I21CopD.Visible = False
    Me.I21CopD.Width = 110
    '
    'I21Cos
    '
    Me.I21Cos.DataPropertyName = "I21Cos"
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle17.Format = "N4"
    Me.I21Cos.DefaultCellStyle = DataGridViewCellStyle17
    Me.I21Cos.HeaderText = "Cos/Uni/Ult"
    Me.I21Cos.Name = "I21Cos"
    Me.I21Cos.ReadOnly = True
    Me.I21Cos.ToolTipText = "Costo Unit. Ultimo Bs."
    Me.I21Cos.Visible = False
    '
    'I21Cus
    '
    Me.I21Cus.DataPropertyName = "I21Cus"
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle18.Format = "N2"
    Me.I21Cus.DefaultCellStyle = DataGridViewCellStyle18
    Me.I21Cus.HeaderText = "Cos/Uni/Ult"
    Me.I21Cus.Name = "I21Cus"
    Me.I21Cus.ReadOnly = True
    Me.I21Cus.ToolTipText = "Costo Unit. Ultimo USD"
    Me.I21Cus.Visible = False
    '
    'I22Exi
    '
    Me.I22Exi.DataPropertyName = "I22Exi"
    DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle22.Format = "N0"
    Me.I22Exi.DefaultCellStyle = DataGridViewCellStyle22
    Me.I22Exi.HeaderText = "Exist."
    Me.I22Exi.Name = "I22Exi"
    Me.I22Exi.ReadOnly = True
    Me.I22Exi.ToolTipText = "Existencia HOY"
    Me.I22Exi.Width = 40
    '
    'I22Min
    '
    Me.I22Min.DataPropertyName = "I22Min"
    DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle23.Format = "N0"
    Me.I22Min.DefaultCellStyle = DataGridViewCellStyle23
    Me.I22Min.HeaderText = "Mini."
    Me.I22Min.Name = "I22Min"
    Me.I22Min.ReadOnly = True
    Me.I22Min.ToolTipText = "Existencia Minima Sugerida"
    Me.I22Min.Visible = False
    Me.I22Min.Width = 40
    '
    'I22Max
    '
    Me.I22Max.DataPropertyName = "I22Max"
    DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle24.Format = "N0"
    Me.I22Max.DefaultCellStyle = DataGridViewCellStyle24
    Me.I22Max.HeaderText = "Maxi."
    Me.I22Max.Name = "I22Max"
    Me.I22Max.ReadOnly = True
    Me.I22Max.ToolTipText = "Existencia Maxima Sugerida"
    Me.I22Max.Visible = False
    Me.I22Max.Width = 40
    '
    'I34IvaB
    '
    Me.I34IvaB.DataPropertyName = "I34IvaB"
    DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle25.Format = "N2"
    Me.I34IvaB.DefaultCellStyle = DataGridViewCellStyle25
    Me.I34IvaB.HeaderText = "I.V.A. Bs."
    Me.I34IvaB.Name = "I34IvaB"
    Me.I34IvaB.ReadOnly = True
    Me.I34IvaB.Visible = False
    Me.I34IvaB.Width = 110
    '
    'I34IvaD
    '
    Me.I34IvaD.DataPropertyName = "I34IvaD"
    DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle26.Format = "N2"
    Me.I34IvaD.DefaultCellStyle = DataGridViewCellStyle26
    Me.I34IvaD.HeaderText = "I.V.A. USD"
    Me.I34IvaD.Name = "I34IvaD"
    Me.I34IvaD.ReadOnly = True
    Me.I34IvaD.Visible = False
    Me.I34IvaD.Width = 110
    '
    'I34Cod
    '
    Me.I34Cod.DataPropertyName = "I34Cod"
    DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    Me.I34Cod.DefaultCellStyle = DataGridViewCellStyle27
    Me.I34Cod.HeaderText = "Prd.Cod"
    Me.I34Cod.Name = "I34Cod"
    Me.I34Cod.ReadOnly = True
    Me.I34Cod.ToolTipText = "Codigo de producto"
    Me.I34Cod.Visible = False
    Me.I34Cod.Width = 60
    '
    'I34Prv
    '
    Me.I34Prv.DataPropertyName = "I34Prv"
    DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    Me.I34Prv.DefaultCellStyle = DataGridViewCellStyle28
    Me.I34Prv.HeaderText = "Prd.Prv"
    Me.I34Prv.Name = "I34Prv"
    Me.I34Prv.ReadOnly = True
    Me.I34Prv.ToolTipText = "Proveedor"
    Me.I34Prv.Visible = False
    Me.I34Prv.Width = 50
    '
    'I21Nam
    '
    Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.I21Nam.DataPropertyName = "I21Nam"
    Me.I21Nam.HeaderText = "Descripcion"
    Me.I21Nam.Name = "I21Nam"
    Me.I21Nam.ReadOnly = True
    Me.I21Nam.ToolTipText = "Descripcion del Producto"
    '
    'BtnMod
    '
    Me.BtnMod.DataPropertyName = "BtnMod"
    Me.BtnMod.HeaderText = ""
    Me.BtnMod.Name = "BtnMod"
    Me.BtnMod.ReadOnly = True
    Me.BtnMod.Text = "Mod."
    Me.BtnMod.ToolTipText = "Modificar Costo Unitario"
    Me.BtnMod.UseColumnTextForButtonValue = True
    Me.BtnMod.Width = 40
    '
    'BtnSalir
    '
    Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
    Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
    Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnSalir.Location = New System.Drawing.Point(1253, 28)
    Me.BtnSalir.Name = "BtnSalir"
    Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
    Me.BtnSalir.TabIndex = 45
    Me.BtnSalir.UseVisualStyleBackColor = False
    '
    'LblCia
    '
    Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LblCia.Location = New System.Drawing.Point(31, 53)
    Me.LblCia.Name = "LblCia"
    Me.LblCia.Size = New System.Drawing.Size(558, 25)
    Me.LblCia.TabIndex = 300
    Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TxtI34Age
    '
    Me.TxtI34Age.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtI34Age.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtI34Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtI34Age.Location = New System.Drawing.Point(56, 85)
    Me.TxtI34Age.MaxLength = 2
    Me.TxtI34Age.Name = "TxtI34Age"
    Me.TxtI34Age.Size = New System.Drawing.Size(30, 20)
    Me.TxtI34Age.TabIndex = 11
    Me.TxtI34Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label1
    '
    Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label1.Location = New System.Drawing.Point(31, 28)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(558, 25)
    Me.Label1.TabIndex = 299
    Me.Label1.Text = "RESUMEN: VENTA de PRODUCTOS y SERVICIOS"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CBUsd
    '
    Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.CBUsd.AutoSize = True
    Me.CBUsd.Checked = True
    Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBUsd.Location = New System.Drawing.Point(216, 6)
    Me.CBUsd.Name = "CBUsd"
    Me.CBUsd.Size = New System.Drawing.Size(108, 19)
    Me.CBUsd.TabIndex = 303
    Me.CBUsd.Text = "Mostrar USD"
    Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CBUsd.UseVisualStyleBackColor = True
    '
    'LblCanReg
    '
    Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCanReg.Location = New System.Drawing.Point(1215, 82)
    Me.LblCanReg.Name = "LblCanReg"
    Me.LblCanReg.Size = New System.Drawing.Size(119, 18)
    Me.LblCanReg.TabIndex = 310
    Me.LblCanReg.Text = "Registros: "
    Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CBCia
    '
    Me.CBCia.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.CBCia.AutoSize = True
    Me.CBCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBCia.Location = New System.Drawing.Point(60, 6)
    Me.CBCia.Name = "CBCia"
    Me.CBCia.Size = New System.Drawing.Size(146, 19)
    Me.CBCia.TabIndex = 301
    Me.CBCia.Text = "Consolidado x Cia."
    Me.CBCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CBCia.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(593, 31)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(90, 22)
    Me.Label2.TabIndex = 312
    Me.Label2.Text = "I.V.A. : "
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Label3
    '
    Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(593, 55)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(90, 22)
    Me.Label3.TabIndex = 313
    Me.Label3.Text = "Monto Neto : "
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtCodLin
    '
    Me.TxtCodLin.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtCodLin.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtCodLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtCodLin.Location = New System.Drawing.Point(123, 85)
    Me.TxtCodLin.MaxLength = 3
    Me.TxtCodLin.Name = "TxtCodLin"
    Me.TxtCodLin.Size = New System.Drawing.Size(36, 20)
    Me.TxtCodLin.TabIndex = 15
    Me.TxtCodLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'CBMaxMin
    '
    Me.CBMaxMin.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.CBMaxMin.AutoSize = True
    Me.CBMaxMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBMaxMin.Location = New System.Drawing.Point(683, 6)
    Me.CBMaxMin.Name = "CBMaxMin"
    Me.CBMaxMin.Size = New System.Drawing.Size(134, 19)
    Me.CBMaxMin.TabIndex = 309
    Me.CBMaxMin.Text = "Mostrar Max/Min"
    Me.CBMaxMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CBMaxMin.UseVisualStyleBackColor = True
    '
    'TxtLib
    '
    Me.TxtLib.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.TxtLib.BackColor = System.Drawing.SystemColors.HighlightText
    Me.TxtLib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtLib.Location = New System.Drawing.Point(843, 8)
    Me.TxtLib.MaxLength = 12
    Me.TxtLib.Name = "TxtLib"
    Me.TxtLib.Size = New System.Drawing.Size(162, 20)
    Me.TxtLib.TabIndex = 321
    Me.TxtLib.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'CBCosto
    '
    Me.CBCosto.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.CBCosto.AutoSize = True
    Me.CBCosto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBCosto.Location = New System.Drawing.Point(341, 6)
    Me.CBCosto.Name = "CBCosto"
    Me.CBCosto.Size = New System.Drawing.Size(149, 19)
    Me.CBCosto.TabIndex = 305
    Me.CBCosto.Text = "Mostrar Costo Unit."
    Me.CBCosto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CBCosto.UseVisualStyleBackColor = True
    '
    'LblCan
    '
    Me.LblCan.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblCan.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.LblCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCan.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LblCan.Location = New System.Drawing.Point(276, 85)
    Me.LblCan.Name = "LblCan"
    Me.LblCan.Size = New System.Drawing.Size(60, 21)
    Me.LblCan.TabIndex = 319
    Me.LblCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LblRat
    '
    Me.LblRat.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblRat.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.LblRat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblRat.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LblRat.Location = New System.Drawing.Point(584, 85)
    Me.LblRat.Name = "LblRat"
    Me.LblRat.Size = New System.Drawing.Size(62, 21)
    Me.LblRat.TabIndex = 320
    Me.LblRat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LblBru
    '
    Me.LblBru.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblBru.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.LblBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblBru.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LblBru.Location = New System.Drawing.Point(341, 85)
    Me.LblBru.Name = "LblBru"
    Me.LblBru.Size = New System.Drawing.Size(120, 21)
    Me.LblBru.TabIndex = 321
    Me.LblBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LblCos
    '
    Me.LblCos.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.LblCos.BackColor = System.Drawing.SystemColors.GradientActiveCaption
    Me.LblCos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCos.ForeColor = System.Drawing.SystemColors.ControlText
    Me.LblCos.Location = New System.Drawing.Point(463, 85)
    Me.LblCos.Name = "LblCos"
    Me.LblCos.Size = New System.Drawing.Size(115, 21)
    Me.LblCos.TabIndex = 322
    Me.LblCos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CBCanti
    '
    Me.CBCanti.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.CBCanti.AutoSize = True
    Me.CBCanti.Checked = True
    Me.CBCanti.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CBCanti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBCanti.Location = New System.Drawing.Point(496, 6)
    Me.CBCanti.Name = "CBCanti"
    Me.CBCanti.Size = New System.Drawing.Size(167, 19)
    Me.CBCanti.TabIndex = 307
    Me.CBCanti.Text = "Ignorar Cantidad Cero"
    Me.CBCanti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.CBCanti.UseVisualStyleBackColor = True
    '
    'In3406c
    '
    Me.AcceptButton = Me.BtnBuscar
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.BtnSalir
    Me.ClientSize = New System.Drawing.Size(1384, 781)
    Me.Controls.Add(Me.CBCanti)
    Me.Controls.Add(Me.LblCos)
    Me.Controls.Add(Me.LblBru)
    Me.Controls.Add(Me.LblRat)
    Me.Controls.Add(Me.LblCan)
    Me.Controls.Add(Me.CBCosto)
    Me.Controls.Add(Me.TxtLib)
    Me.Controls.Add(Me.CBMaxMin)
    Me.Controls.Add(Me.TxtCodLin)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.CBCia)
    Me.Controls.Add(Me.LblCanReg)
    Me.Controls.Add(Me.CBUsd)
    Me.Controls.Add(Me.TxtNet)
    Me.Controls.Add(Me.TxtIVA)
    Me.Controls.Add(Me.TxtCodFab)
    Me.Controls.Add(Me.TxtCodPrd)
    Me.Controls.Add(Me.DateHasta)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.DateDesde)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.TxtI34Div)
    Me.Controls.Add(Me.BtnExcel)
    Me.Controls.Add(Me.BtnBuscar)
    Me.Controls.Add(Me.DGInv34)
    Me.Controls.Add(Me.BtnSalir)
    Me.Controls.Add(Me.LblCia)
    Me.Controls.Add(Me.TxtI34Age)
    Me.Controls.Add(Me.Label1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "In3406c"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "In3406c"
    CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TxtNet As System.Windows.Forms.TextBox
  Friend WithEvents TxtIVA As System.Windows.Forms.TextBox
  Friend WithEvents TxtCodFab As System.Windows.Forms.TextBox
  Friend WithEvents TxtCodPrd As System.Windows.Forms.TextBox
  Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
  Friend WithEvents Label8 As System.Windows.Forms.Label
  Friend WithEvents TxtI34Div As System.Windows.Forms.TextBox
  Friend WithEvents BtnExcel As System.Windows.Forms.Button
  Friend WithEvents BtnBuscar As System.Windows.Forms.Button
  Public WithEvents DGInv34 As System.Windows.Forms.DataGridView
  Friend WithEvents BtnSalir As System.Windows.Forms.Button
  Friend WithEvents LblCia As System.Windows.Forms.Label
  Friend WithEvents TxtI34Age As System.Windows.Forms.TextBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents CBUsd As System.Windows.Forms.CheckBox
  Friend WithEvents LblCanReg As System.Windows.Forms.Label
  Friend WithEvents CBCia As System.Windows.Forms.CheckBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents TxtCodLin As System.Windows.Forms.TextBox
  Friend WithEvents CBMaxMin As System.Windows.Forms.CheckBox
  Friend WithEvents TxtLib As System.Windows.Forms.TextBox
  Friend WithEvents CBCosto As System.Windows.Forms.CheckBox
  Friend WithEvents LblCan As System.Windows.Forms.Label
  Friend WithEvents LblRat As System.Windows.Forms.Label
  Friend WithEvents LblBru As System.Windows.Forms.Label
  Friend WithEvents LblCos As System.Windows.Forms.Label
  Friend WithEvents CBCanti As System.Windows.Forms.CheckBox
  Friend WithEvents I34Age As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34Tip As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Lin As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34Vta As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34BruB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34BruD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34NetB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34NetD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34CosB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34CosD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34RatB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34RatD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Cop As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21CopD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Cos As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Cus As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I22Exi As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I22Min As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I22Max As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34IvaB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34IvaD As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34Cod As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I34Prv As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
