<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3206c2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3206c2))
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.TxtPrdFab = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv32 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAgeNro1 = New System.Windows.Forms.TextBox()
        Me.TxtTipNro = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAgeNro2 = New System.Windows.Forms.TextBox()
        Me.TxtQueNro = New System.Windows.Forms.TextBox()
        Me.TxtAutNro = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnPrd = New System.Windows.Forms.Button()
        Me.CBSinFech = New System.Windows.Forms.CheckBox()
        Me.TxtPrdNam = New System.Windows.Forms.TextBox()
        Me.LblCanTot = New System.Windows.Forms.Label()
        Me.LblCanSum = New System.Windows.Forms.Label()
        Me.LblCanRes = New System.Windows.Forms.Label()
        Me.CBAgeAlt = New System.Windows.Forms.CheckBox()
        Me.I32IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CanSum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CanRes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Clc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocNro.Location = New System.Drawing.Point(539, 95)
        Me.TxtDocNro.MaxLength = 7
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.Size = New System.Drawing.Size(63, 20)
        Me.TxtDocNro.TabIndex = 6
        Me.TxtDocNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPrdFab
        '
        Me.TxtPrdFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrdFab.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrdFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrdFab.Location = New System.Drawing.Point(171, 96)
        Me.TxtPrdFab.MaxLength = 12
        Me.TxtPrdFab.Name = "TxtPrdFab"
        Me.TxtPrdFab.Size = New System.Drawing.Size(99, 20)
        Me.TxtPrdFab.TabIndex = 4
        Me.TxtPrdFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1025, 4)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(123, 16)
        Me.LblCanReg.TabIndex = 184
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.Location = New System.Drawing.Point(697, 96)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(63, 20)
        Me.TxtCltNro.TabIndex = 9
        Me.TxtCltNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(968, 24)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 0
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv32
        '
        Me.DGInv32.AllowUserToAddRows = False
        Me.DGInv32.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGInv32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv32.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DGInv32.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I32IdeR, Me.I32IdeR1, Me.I32Age, Me.I32Ag3, Me.I32Tip, Me.I32Cod, Me.I32Prv, Me.I21Fab, Me.I32Can, Me.I32CanSum, Me.I32CanRes, Me.I32Trn, Me.I32Feh, Me.I32Doc, Me.I32Que, Me.I32Aut, Me.I32Clt, Me.I32Clc, Me.I21Nam, Me.BtnSel})
        Me.DGInv32.Location = New System.Drawing.Point(34, 119)
        Me.DGInv32.Name = "DGInv32"
        Me.DGInv32.ReadOnly = True
        Me.DGInv32.RowHeadersWidth = 21
        Me.DGInv32.Size = New System.Drawing.Size(1121, 504)
        Me.DGInv32.TabIndex = 20
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1070, 24)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 33
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(62, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(499, 20)
        Me.LblCia.TabIndex = 172
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro1
        '
        Me.TxtAgeNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro1.Location = New System.Drawing.Point(60, 96)
        Me.TxtAgeNro1.MaxLength = 2
        Me.TxtAgeNro1.Name = "TxtAgeNro1"
        Me.TxtAgeNro1.Size = New System.Drawing.Size(30, 20)
        Me.TxtAgeNro1.TabIndex = 1
        Me.TxtAgeNro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTipNro
        '
        Me.TxtTipNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTipNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTipNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTipNro.Location = New System.Drawing.Point(139, 96)
        Me.TxtTipNro.MaxLength = 1
        Me.TxtTipNro.Name = "TxtTipNro"
        Me.TxtTipNro.Size = New System.Drawing.Size(26, 20)
        Me.TxtTipNro.TabIndex = 3
        Me.TxtTipNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(62, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(499, 22)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Productos: Movimiento Interno de Inventario "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro2
        '
        Me.TxtAgeNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro2.Location = New System.Drawing.Point(102, 96)
        Me.TxtAgeNro2.MaxLength = 2
        Me.TxtAgeNro2.Name = "TxtAgeNro2"
        Me.TxtAgeNro2.Size = New System.Drawing.Size(30, 20)
        Me.TxtAgeNro2.TabIndex = 2
        Me.TxtAgeNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtQueNro
        '
        Me.TxtQueNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtQueNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtQueNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQueNro.Location = New System.Drawing.Point(608, 96)
        Me.TxtQueNro.MaxLength = 1
        Me.TxtQueNro.Name = "TxtQueNro"
        Me.TxtQueNro.Size = New System.Drawing.Size(17, 20)
        Me.TxtQueNro.TabIndex = 7
        Me.TxtQueNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAutNro
        '
        Me.TxtAutNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAutNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAutNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAutNro.Location = New System.Drawing.Point(631, 96)
        Me.TxtAutNro.MaxLength = 7
        Me.TxtAutNro.Name = "TxtAutNro"
        Me.TxtAutNro.Size = New System.Drawing.Size(59, 20)
        Me.TxtAutNro.TabIndex = 8
        Me.TxtAutNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrnNro
        '
        Me.TxtTrnNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro.Location = New System.Drawing.Point(419, 96)
        Me.TxtTrnNro.MaxLength = 3
        Me.TxtTrnNro.Name = "TxtTrnNro"
        Me.TxtTrnNro.Size = New System.Drawing.Size(35, 20)
        Me.TxtTrnNro.TabIndex = 5
        Me.TxtTrnNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(634, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 230
        Me.Label2.Text = "Hasta : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(703, 59)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 23
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(703, 39)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(111, 20)
        Me.DateDesde.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(634, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 20)
        Me.Label8.TabIndex = 228
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnPrd
        '
        Me.BtnPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrd.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnPrd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrd.Location = New System.Drawing.Point(859, 24)
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.Size = New System.Drawing.Size(87, 40)
        Me.BtnPrd.TabIndex = 31
        Me.BtnPrd.Text = "Directorio Productos"
        Me.BtnPrd.UseVisualStyleBackColor = False
        '
        'CBSinFech
        '
        Me.CBSinFech.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBSinFech.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.CBSinFech.Enabled = False
        Me.CBSinFech.Location = New System.Drawing.Point(634, 19)
        Me.CBSinFech.Name = "CBSinFech"
        Me.CBSinFech.Size = New System.Drawing.Size(181, 20)
        Me.CBSinFech.TabIndex = 21
        Me.CBSinFech.Text = "Ignorar Fecha"
        Me.CBSinFech.UseVisualStyleBackColor = False
        '
        'TxtPrdNam
        '
        Me.TxtPrdNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrdNam.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrdNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrdNam.Location = New System.Drawing.Point(812, 96)
        Me.TxtPrdNam.MaxLength = 35
        Me.TxtPrdNam.Name = "TxtPrdNam"
        Me.TxtPrdNam.Size = New System.Drawing.Size(280, 20)
        Me.TxtPrdNam.TabIndex = 10
        Me.TxtPrdNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanTot
        '
        Me.LblCanTot.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblCanTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanTot.Location = New System.Drawing.Point(280, 74)
        Me.LblCanTot.Name = "LblCanTot"
        Me.LblCanTot.Size = New System.Drawing.Size(131, 21)
        Me.LblCanTot.TabIndex = 233
        Me.LblCanTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanSum
        '
        Me.LblCanSum.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblCanSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanSum.Location = New System.Drawing.Point(280, 96)
        Me.LblCanSum.Name = "LblCanSum"
        Me.LblCanSum.Size = New System.Drawing.Size(63, 21)
        Me.LblCanSum.TabIndex = 234
        Me.LblCanSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanRes
        '
        Me.LblCanRes.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblCanRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanRes.Location = New System.Drawing.Point(348, 96)
        Me.LblCanRes.Name = "LblCanRes"
        Me.LblCanRes.Size = New System.Drawing.Size(63, 21)
        Me.LblCanRes.TabIndex = 235
        Me.LblCanRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBAgeAlt
        '
        Me.CBAgeAlt.AutoSize = True
        Me.CBAgeAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBAgeAlt.Location = New System.Drawing.Point(66, 6)
        Me.CBAgeAlt.Name = "CBAgeAlt"
        Me.CBAgeAlt.Size = New System.Drawing.Size(138, 17)
        Me.CBAgeAlt.TabIndex = 236
        Me.CBAgeAlt.Text = "Sin Agencia Alterna"
        Me.CBAgeAlt.UseVisualStyleBackColor = True
        '
        'I32IdeR
        '
        Me.I32IdeR.DataPropertyName = "I32IdeR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32IdeR.DefaultCellStyle = DataGridViewCellStyle3
        Me.I32IdeR.HeaderText = "ID.Unico Documento"
        Me.I32IdeR.Name = "I32IdeR"
        Me.I32IdeR.ReadOnly = True
        Me.I32IdeR.Visible = False
        Me.I32IdeR.Width = 64
        '
        'I32IdeR1
        '
        Me.I32IdeR1.DataPropertyName = "I32IdeR1"
        Me.I32IdeR1.HeaderText = "ID.Unico Mov."
        Me.I32IdeR1.Name = "I32IdeR1"
        Me.I32IdeR1.ReadOnly = True
        Me.I32IdeR1.Visible = False
        Me.I32IdeR1.Width = 64
        '
        'I32Age
        '
        Me.I32Age.DataPropertyName = "I32Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I32Age.HeaderText = "Age."
        Me.I32Age.Name = "I32Age"
        Me.I32Age.ReadOnly = True
        Me.I32Age.Width = 40
        '
        'I32Ag3
        '
        Me.I32Ag3.DataPropertyName = "I32Ag3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Ag3.DefaultCellStyle = DataGridViewCellStyle5
        Me.I32Ag3.HeaderText = "Alt."
        Me.I32Ag3.Name = "I32Ag3"
        Me.I32Ag3.ReadOnly = True
        Me.I32Ag3.ToolTipText = "Agencia ALterna"
        Me.I32Ag3.Width = 40
        '
        'I32Tip
        '
        Me.I32Tip.DataPropertyName = "I32Tip"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Tip.DefaultCellStyle = DataGridViewCellStyle6
        Me.I32Tip.HeaderText = "Tipo"
        Me.I32Tip.Name = "I32Tip"
        Me.I32Tip.ReadOnly = True
        Me.I32Tip.ToolTipText = "Tipo de Producto / Division"
        Me.I32Tip.Width = 30
        '
        'I32Cod
        '
        Me.I32Cod.DataPropertyName = "I32Cod"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I32Cod.DefaultCellStyle = DataGridViewCellStyle7
        Me.I32Cod.HeaderText = "Prod.Cod."
        Me.I32Cod.Name = "I32Cod"
        Me.I32Cod.ReadOnly = True
        Me.I32Cod.Visible = False
        Me.I32Cod.Width = 60
        '
        'I32Prv
        '
        Me.I32Prv.DataPropertyName = "I32Prv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Prv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I32Prv.HeaderText = "Prv."
        Me.I32Prv.Name = "I32Prv"
        Me.I32Prv.ReadOnly = True
        Me.I32Prv.Visible = False
        Me.I32Prv.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21FAB"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle9
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica (Ver)"
        Me.I21Fab.Width = 110
        '
        'I32Can
        '
        Me.I32Can.DataPropertyName = "I32Can"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle10.Format = "N0"
        Me.I32Can.DefaultCellStyle = DataGridViewCellStyle10
        Me.I32Can.HeaderText = "Cantidad"
        Me.I32Can.Name = "I32Can"
        Me.I32Can.ReadOnly = True
        Me.I32Can.Visible = False
        Me.I32Can.Width = 70
        '
        'I32CanSum
        '
        Me.I32CanSum.DataPropertyName = "I32CanSum"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "N0"
        Me.I32CanSum.DefaultCellStyle = DataGridViewCellStyle11
        Me.I32CanSum.HeaderText = "Can.Suma"
        Me.I32CanSum.Name = "I32CanSum"
        Me.I32CanSum.ReadOnly = True
        Me.I32CanSum.ToolTipText = "Unidades de Suman"
        Me.I32CanSum.Width = 70
        '
        'I32CanRes
        '
        Me.I32CanRes.DataPropertyName = "I32CanRes"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        Me.I32CanRes.DefaultCellStyle = DataGridViewCellStyle12
        Me.I32CanRes.HeaderText = "Can.Rest"
        Me.I32CanRes.Name = "I32CanRes"
        Me.I32CanRes.ReadOnly = True
        Me.I32CanRes.ToolTipText = "Unidades de Restan"
        Me.I32CanRes.Width = 70
        '
        'I32Trn
        '
        Me.I32Trn.DataPropertyName = "I32Trn"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Trn.DefaultCellStyle = DataGridViewCellStyle13
        Me.I32Trn.HeaderText = "Trn."
        Me.I32Trn.Name = "I32Trn"
        Me.I32Trn.ReadOnly = True
        Me.I32Trn.ToolTipText = "Tipo de Operacion / Transaccion"
        Me.I32Trn.Width = 40
        '
        'I32Feh
        '
        Me.I32Feh.DataPropertyName = "I32Feh"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Feh.DefaultCellStyle = DataGridViewCellStyle14
        Me.I32Feh.HeaderText = "Fecha"
        Me.I32Feh.Name = "I32Feh"
        Me.I32Feh.ReadOnly = True
        Me.I32Feh.Width = 80
        '
        'I32Doc
        '
        Me.I32Doc.DataPropertyName = "I32Doc"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Doc.DefaultCellStyle = DataGridViewCellStyle15
        Me.I32Doc.HeaderText = "Documento"
        Me.I32Doc.Name = "I32Doc"
        Me.I32Doc.ReadOnly = True
        Me.I32Doc.ToolTipText = "Documento de Generacion"
        Me.I32Doc.Width = 70
        '
        'I32Que
        '
        Me.I32Que.DataPropertyName = "I32Que"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Que.DefaultCellStyle = DataGridViewCellStyle16
        Me.I32Que.HeaderText = "Q"
        Me.I32Que.Name = "I32Que"
        Me.I32Que.ReadOnly = True
        Me.I32Que.ToolTipText = "Tipo Doc."
        Me.I32Que.Width = 20
        '
        'I32Aut
        '
        Me.I32Aut.DataPropertyName = "I32Aut"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Aut.DefaultCellStyle = DataGridViewCellStyle17
        Me.I32Aut.HeaderText = "Automatico"
        Me.I32Aut.Name = "I32Aut"
        Me.I32Aut.ReadOnly = True
        Me.I32Aut.ToolTipText = "Numero Interno Automatico"
        Me.I32Aut.Width = 70
        '
        'I32Clt
        '
        Me.I32Clt.DataPropertyName = "I32Clt"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Clt.DefaultCellStyle = DataGridViewCellStyle18
        Me.I32Clt.HeaderText = "Cliente"
        Me.I32Clt.Name = "I32Clt"
        Me.I32Clt.ReadOnly = True
        Me.I32Clt.ToolTipText = "Cliente Receptor"
        Me.I32Clt.Width = 70
        '
        'I32Clc
        '
        Me.I32Clc.DataPropertyName = "I32Clc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Clc.DefaultCellStyle = DataGridViewCellStyle19
        Me.I32Clc.HeaderText = "Concil."
        Me.I32Clc.Name = "I32Clc"
        Me.I32Clc.ReadOnly = True
        Me.I32Clc.ToolTipText = "1: Recibido Ok"
        Me.I32Clc.Width = 40
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'In3206c2
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 651)
        Me.Controls.Add(Me.CBAgeAlt)
        Me.Controls.Add(Me.LblCanRes)
        Me.Controls.Add(Me.LblCanSum)
        Me.Controls.Add(Me.LblCanTot)
        Me.Controls.Add(Me.TxtPrdNam)
        Me.Controls.Add(Me.CBSinFech)
        Me.Controls.Add(Me.BtnPrd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtTrnNro)
        Me.Controls.Add(Me.TxtAutNro)
        Me.Controls.Add(Me.TxtQueNro)
        Me.Controls.Add(Me.TxtAgeNro2)
        Me.Controls.Add(Me.TxtDocNro)
        Me.Controls.Add(Me.TxtPrdFab)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv32)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAgeNro1)
        Me.Controls.Add(Me.TxtTipNro)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3206c2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3206c2 (Sagu) "
        CType(Me.DGInv32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtDocNro As TextBox
    Friend WithEvents TxtPrdFab As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtCltNro As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv32 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtAgeNro1 As TextBox
    Friend WithEvents TxtTipNro As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtAgeNro2 As TextBox
    Friend WithEvents TxtQueNro As TextBox
    Friend WithEvents TxtAutNro As TextBox
    Friend WithEvents TxtTrnNro As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents BtnPrd As Button
    Friend WithEvents CBSinFech As CheckBox
    Friend WithEvents TxtPrdNam As TextBox
    Friend WithEvents LblCanTot As Label
    Friend WithEvents LblCanSum As Label
    Friend WithEvents LblCanRes As Label
    Friend WithEvents CBAgeAlt As CheckBox
    Friend WithEvents I32IdeR As DataGridViewTextBoxColumn
    Friend WithEvents I32IdeR1 As DataGridViewTextBoxColumn
    Friend WithEvents I32Age As DataGridViewTextBoxColumn
    Friend WithEvents I32Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I32Tip As DataGridViewTextBoxColumn
    Friend WithEvents I32Cod As DataGridViewTextBoxColumn
    Friend WithEvents I32Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I32Can As DataGridViewTextBoxColumn
    Friend WithEvents I32CanSum As DataGridViewTextBoxColumn
    Friend WithEvents I32CanRes As DataGridViewTextBoxColumn
    Friend WithEvents I32Trn As DataGridViewTextBoxColumn
    Friend WithEvents I32Feh As DataGridViewTextBoxColumn
    Friend WithEvents I32Doc As DataGridViewTextBoxColumn
    Friend WithEvents I32Que As DataGridViewTextBoxColumn
    Friend WithEvents I32Aut As DataGridViewTextBoxColumn
    Friend WithEvents I32Clt As DataGridViewTextBoxColumn
    Friend WithEvents I32Clc As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
