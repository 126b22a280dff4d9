<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2806b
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2806b))
        Me.LblI12Nam = New System.Windows.Forms.Label()
        Me.LblI11nam = New System.Windows.Forms.Label()
        Me.TxtI21Sln = New System.Windows.Forms.TextBox()
        Me.TxtI21Lin = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblPrvNam = New System.Windows.Forms.Label()
        Me.DgInv28 = New System.Windows.Forms.DataGridView()
        Me.I21Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Exi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ordc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Venta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Vta1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Vta2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Vta3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sln = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52PVP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52USD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21COP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Error = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtI21Prv = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.CBMoney = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CbCanP = New System.Windows.Forms.CheckBox()
        Me.CbLin1 = New System.Windows.Forms.CheckBox()
        Me.CbLin2 = New System.Windows.Forms.CheckBox()
        Me.CbPVP = New System.Windows.Forms.CheckBox()
        Me.CbCosPro = New System.Windows.Forms.CheckBox()
        Me.LblInfo = New System.Windows.Forms.Label()
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblI12Nam
        '
        Me.LblI12Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI12Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblI12Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI12Nam.Location = New System.Drawing.Point(894, 88)
        Me.LblI12Nam.Name = "LblI12Nam"
        Me.LblI12Nam.Size = New System.Drawing.Size(200, 16)
        Me.LblI12Nam.TabIndex = 77
        Me.LblI12Nam.Text = "Sub-Linea"
        Me.LblI12Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI11nam
        '
        Me.LblI11nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI11nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblI11nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI11nam.Location = New System.Drawing.Point(894, 63)
        Me.LblI11nam.Name = "LblI11nam"
        Me.LblI11nam.Size = New System.Drawing.Size(200, 16)
        Me.LblI11nam.TabIndex = 76
        Me.LblI11nam.Text = "Linea"
        Me.LblI11nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI21Sln
        '
        Me.TxtI21Sln.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Sln.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Sln.Location = New System.Drawing.Point(852, 86)
        Me.TxtI21Sln.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Sln.MaxLength = 3
        Me.TxtI21Sln.Name = "TxtI21Sln"
        Me.TxtI21Sln.Size = New System.Drawing.Size(40, 20)
        Me.TxtI21Sln.TabIndex = 2
        Me.TxtI21Sln.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Lin
        '
        Me.TxtI21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Lin.Location = New System.Drawing.Point(852, 62)
        Me.TxtI21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Lin.MaxLength = 3
        Me.TxtI21Lin.Name = "TxtI21Lin"
        Me.TxtI21Lin.Size = New System.Drawing.Size(40, 20)
        Me.TxtI21Lin.TabIndex = 1
        Me.TxtI21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(780, 88)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 18)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "Sub Linea:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(780, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Linea:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(20, 35)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(565, 74)
        Me.LblTit.TabIndex = 66
        Me.LblTit.Text = "Historico de Venta de Productos (En Unidades) "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(589, 63)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 18)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Fecha Desde:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(780, 36)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Proveedor:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPrvNam
        '
        Me.LblPrvNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblPrvNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblPrvNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrvNam.ForeColor = System.Drawing.Color.Black
        Me.LblPrvNam.Location = New System.Drawing.Point(894, 38)
        Me.LblPrvNam.Name = "LblPrvNam"
        Me.LblPrvNam.Size = New System.Drawing.Size(200, 16)
        Me.LblPrvNam.TabIndex = 84
        Me.LblPrvNam.Text = "Nombre del Proveedor"
        Me.LblPrvNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DgInv28
        '
        Me.DgInv28.AllowUserToAddRows = False
        Me.DgInv28.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Ivory
        Me.DgInv28.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv28.BackgroundColor = System.Drawing.Color.Teal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv28.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv28.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Cia, Me.I21Tip, Me.I28Cod, Me.I28Prv, Me.I21Fab, Me.I21NAM, Me.I22Exi, Me.I22Ex7, Me.I22Ordc, Me.I34Venta, Me.I28Vta1, Me.I28Vta2, Me.I28Vta3, Me.I21Lin, Me.I21Sln, Me.I21Cod, Me.I21Prv, Me.I52PVP, Me.I52USD, Me.I21COP, Me.I21CopD, Me.I28Error, Me.BtnVer})
        Me.DgInv28.Location = New System.Drawing.Point(18, 114)
        Me.DgInv28.Name = "DgInv28"
        Me.DgInv28.RowHeadersWidth = 21
        Me.DgInv28.Size = New System.Drawing.Size(1450, 604)
        Me.DgInv28.TabIndex = 91
        '
        'I21Cia
        '
        Me.I21Cia.DataPropertyName = "I21Cia"
        Me.I21Cia.HeaderText = "Cia"
        Me.I21Cia.Name = "I21Cia"
        Me.I21Cia.Visible = False
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.Visible = False
        '
        'I28Cod
        '
        Me.I28Cod.DataPropertyName = "I21Cod"
        Me.I28Cod.HeaderText = "Codigo"
        Me.I28Cod.Name = "I28Cod"
        Me.I28Cod.Visible = False
        '
        'I28Prv
        '
        Me.I28Prv.DataPropertyName = "I21Prv"
        Me.I28Prv.HeaderText = "Prv."
        Me.I28Prv.Name = "I28Prv"
        Me.I28Prv.Visible = False
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        '
        'I21NAM
        '
        Me.I21NAM.DataPropertyName = "I21NAM"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.NullValue = Nothing
        Me.I21NAM.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21NAM.HeaderText = "DESCRIPCION"
        Me.I21NAM.Name = "I21NAM"
        Me.I21NAM.Width = 320
        '
        'I22Exi
        '
        Me.I22Exi.DataPropertyName = "I22Exi"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N0"
        Me.I22Exi.DefaultCellStyle = DataGridViewCellStyle5
        Me.I22Exi.HeaderText = "Existencia"
        Me.I22Exi.Name = "I22Exi"
        Me.I22Exi.Width = 80
        '
        'I22Ex7
        '
        Me.I22Ex7.DataPropertyName = "I22Ex7"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.I22Ex7.DefaultCellStyle = DataGridViewCellStyle6
        Me.I22Ex7.HeaderText = "Transito"
        Me.I22Ex7.Name = "I22Ex7"
        Me.I22Ex7.Width = 70
        '
        'I22Ordc
        '
        Me.I22Ordc.DataPropertyName = "I22Ordc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N0"
        Me.I22Ordc.DefaultCellStyle = DataGridViewCellStyle7
        Me.I22Ordc.HeaderText = "C./Pedida"
        Me.I22Ordc.Name = "I22Ordc"
        Me.I22Ordc.Width = 70
        '
        'I34Venta
        '
        Me.I34Venta.DataPropertyName = "I34Venta"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N0"
        Me.I34Venta.DefaultCellStyle = DataGridViewCellStyle8
        Me.I34Venta.HeaderText = "Promedio"
        Me.I34Venta.Name = "I34Venta"
        Me.I34Venta.Width = 70
        '
        'I28Vta1
        '
        Me.I28Vta1.DataPropertyName = "I28Vta1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.I28Vta1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I28Vta1.HeaderText = "Venta 1"
        Me.I28Vta1.Name = "I28Vta1"
        Me.I28Vta1.Width = 80
        '
        'I28Vta2
        '
        Me.I28Vta2.DataPropertyName = "I28Vta2"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Teal
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.I28Vta2.DefaultCellStyle = DataGridViewCellStyle10
        Me.I28Vta2.HeaderText = "Venta 2"
        Me.I28Vta2.Name = "I28Vta2"
        Me.I28Vta2.Width = 80
        '
        'I28Vta3
        '
        Me.I28Vta3.DataPropertyName = "I28Vta3"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.I28Vta3.DefaultCellStyle = DataGridViewCellStyle11
        Me.I28Vta3.HeaderText = "Venta 3"
        Me.I28Vta3.Name = "I28Vta3"
        Me.I28Vta3.Width = 80
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle12
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.Width = 40
        '
        'I21Sln
        '
        Me.I21Sln.DataPropertyName = "I21Sln"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.I21Sln.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21Sln.HeaderText = "Sub-L."
        Me.I21Sln.Name = "I21Sln"
        Me.I21Sln.Width = 40
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle14
        Me.I21Cod.HeaderText = "Interno"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.Visible = False
        Me.I21Cod.Width = 50
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N0"
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle15
        Me.I21Prv.HeaderText = "Prove."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.Visible = False
        Me.I21Prv.Width = 60
        '
        'I52PVP
        '
        Me.I52PVP.DataPropertyName = "I52PVP"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I52PVP.DefaultCellStyle = DataGridViewCellStyle16
        Me.I52PVP.HeaderText = "P.V.P. Bs."
        Me.I52PVP.Name = "I52PVP"
        Me.I52PVP.Visible = False
        Me.I52PVP.Width = 110
        '
        'I52USD
        '
        Me.I52USD.DataPropertyName = "I52USD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I52USD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I52USD.HeaderText = "P.V.P. US$"
        Me.I52USD.Name = "I52USD"
        '
        'I21COP
        '
        Me.I21COP.DataPropertyName = "I21COP"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I21COP.DefaultCellStyle = DataGridViewCellStyle18
        Me.I21COP.HeaderText = "Costo/Pro. Bs."
        Me.I21COP.Name = "I21COP"
        Me.I21COP.Visible = False
        Me.I21COP.Width = 110
        '
        'I21CopD
        '
        Me.I21CopD.DataPropertyName = "I21CopD"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N4"
        Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle19
        Me.I21CopD.HeaderText = "Costo/Pro. US"
        Me.I21CopD.Name = "I21CopD"
        Me.I21CopD.Width = 110
        '
        'I28Error
        '
        Me.I28Error.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I28Error.DataPropertyName = "I28Error"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28Error.DefaultCellStyle = DataGridViewCellStyle20
        Me.I28Error.HeaderText = "Observ."
        Me.I28Error.Name = "I28Error"
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(674, 63)
        Me.DateDesde.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(100, 20)
        Me.DateDesde.TabIndex = 4
        Me.DateDesde.Value = New Date(2012, 9, 13, 0, 0, 0, 0)
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(674, 88)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(100, 20)
        Me.DateHasta.TabIndex = 5
        Me.DateHasta.Value = New Date(2012, 9, 13, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(589, 88)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 18)
        Me.Label6.TabIndex = 93
        Me.Label6.Text = "Fecha Hasta:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI21Prv
        '
        Me.TxtI21Prv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Prv.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Prv.Location = New System.Drawing.Point(852, 36)
        Me.TxtI21Prv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Prv.MaxLength = 7
        Me.TxtI21Prv.Name = "TxtI21Prv"
        Me.TxtI21Prv.Size = New System.Drawing.Size(40, 20)
        Me.TxtI21Prv.TabIndex = 95
        Me.TxtI21Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1310, 38)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 44)
        Me.BtnBuscar.TabIndex = 11
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1388, 38)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 44)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1228, 38)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(75, 44)
        Me.BtnExcel.TabIndex = 96
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1312, 88)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 16)
        Me.LblCanReg.TabIndex = 99
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBMoney
        '
        Me.CBMoney.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBMoney.AutoSize = True
        Me.CBMoney.BackColor = System.Drawing.Color.Transparent
        Me.CBMoney.Checked = True
        Me.CBMoney.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBMoney.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBMoney.Location = New System.Drawing.Point(80, 11)
        Me.CBMoney.Name = "CBMoney"
        Me.CBMoney.Size = New System.Drawing.Size(53, 19)
        Me.CBMoney.TabIndex = 100
        Me.CBMoney.Text = "US$"
        Me.CBMoney.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(589, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 18)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Division: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDiv
        '
        Me.TxtDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.ForeColor = System.Drawing.Color.Navy
        Me.TxtDiv.Location = New System.Drawing.Point(674, 36)
        Me.TxtDiv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtDiv.MaxLength = 1
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(22, 20)
        Me.TxtDiv.TabIndex = 102
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDiv
        '
        Me.LblDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDiv.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.Location = New System.Drawing.Point(698, 38)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(76, 16)
        Me.LblDiv.TabIndex = 103
        Me.LblDiv.Text = "Division"
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(25, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 18)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "VER: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbCanP
        '
        Me.CbCanP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbCanP.AutoSize = True
        Me.CbCanP.BackColor = System.Drawing.Color.Transparent
        Me.CbCanP.Checked = True
        Me.CbCanP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbCanP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbCanP.Location = New System.Drawing.Point(591, 11)
        Me.CbCanP.Name = "CbCanP"
        Me.CbCanP.Size = New System.Drawing.Size(132, 19)
        Me.CbCanP.TabIndex = 105
        Me.CbCanP.Text = "Cantidad Pedida"
        Me.CbCanP.UseVisualStyleBackColor = False
        '
        'CbLin1
        '
        Me.CbLin1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbLin1.AutoSize = True
        Me.CbLin1.BackColor = System.Drawing.Color.Transparent
        Me.CbLin1.Checked = True
        Me.CbLin1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbLin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLin1.Location = New System.Drawing.Point(400, 11)
        Me.CbLin1.Name = "CbLin1"
        Me.CbLin1.Size = New System.Drawing.Size(62, 19)
        Me.CbLin1.TabIndex = 106
        Me.CbLin1.Text = "Linea"
        Me.CbLin1.UseVisualStyleBackColor = False
        '
        'CbLin2
        '
        Me.CbLin2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbLin2.AutoSize = True
        Me.CbLin2.BackColor = System.Drawing.Color.Transparent
        Me.CbLin2.Checked = True
        Me.CbLin2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbLin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbLin2.Location = New System.Drawing.Point(476, 11)
        Me.CbLin2.Name = "CbLin2"
        Me.CbLin2.Size = New System.Drawing.Size(91, 19)
        Me.CbLin2.TabIndex = 107
        Me.CbLin2.Text = "Sub Linea"
        Me.CbLin2.UseVisualStyleBackColor = False
        '
        'CbPVP
        '
        Me.CbPVP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbPVP.AutoSize = True
        Me.CbPVP.BackColor = System.Drawing.Color.Transparent
        Me.CbPVP.Checked = True
        Me.CbPVP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbPVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbPVP.Location = New System.Drawing.Point(151, 11)
        Me.CbPVP.Name = "CbPVP"
        Me.CbPVP.Size = New System.Drawing.Size(64, 19)
        Me.CbPVP.TabIndex = 108
        Me.CbPVP.Text = "P.V.P."
        Me.CbPVP.UseVisualStyleBackColor = False
        '
        'CbCosPro
        '
        Me.CbCosPro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbCosPro.AutoSize = True
        Me.CbCosPro.BackColor = System.Drawing.Color.Transparent
        Me.CbCosPro.Checked = True
        Me.CbCosPro.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbCosPro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbCosPro.Location = New System.Drawing.Point(231, 11)
        Me.CbCosPro.Name = "CbCosPro"
        Me.CbCosPro.Size = New System.Drawing.Size(104, 19)
        Me.CbCosPro.TabIndex = 109
        Me.CbCosPro.Text = "Costo Prom."
        Me.CbCosPro.UseVisualStyleBackColor = False
        '
        'LblInfo
        '
        Me.LblInfo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblInfo.BackColor = System.Drawing.Color.Maroon
        Me.LblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblInfo.Location = New System.Drawing.Point(783, 9)
        Me.LblInfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(674, 26)
        Me.LblInfo.TabIndex = 110
        Me.LblInfo.Text = "Muestra 3 ultimos periodos con diferencia de 12 meses. Selecciones La Fecha Mas Re" & _
    "ciente."
        Me.LblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In2806b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1480, 727)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.CbCosPro)
        Me.Controls.Add(Me.CbPVP)
        Me.Controls.Add(Me.CbLin2)
        Me.Controls.Add(Me.CbLin1)
        Me.Controls.Add(Me.CbCanP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblDiv)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CBMoney)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.TxtI21Prv)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.DgInv28)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblPrvNam)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblI12Nam)
        Me.Controls.Add(Me.LblI11nam)
        Me.Controls.Add(Me.TxtI21Sln)
        Me.Controls.Add(Me.TxtI21Lin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2806b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2806b - (Sagu) "
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblI12Nam As System.Windows.Forms.Label
    Friend WithEvents LblI11nam As System.Windows.Forms.Label
    Friend WithEvents TxtI21Sln As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Lin As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblPrvNam As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DgInv28 As System.Windows.Forms.DataGridView
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtI21Prv As System.Windows.Forms.TextBox
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents CBMoney As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtDiv As System.Windows.Forms.TextBox
    Friend WithEvents LblDiv As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CbCanP As System.Windows.Forms.CheckBox
    Friend WithEvents CbLin1 As System.Windows.Forms.CheckBox
    Friend WithEvents CbLin2 As System.Windows.Forms.CheckBox
    Friend WithEvents CbPVP As System.Windows.Forms.CheckBox
    Friend WithEvents CbCosPro As System.Windows.Forms.CheckBox
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents I21Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21NAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Exi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ordc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Venta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Vta1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Vta2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Vta3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Sln As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52PVP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52USD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21COP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21CopD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Error As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
