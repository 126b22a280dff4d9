<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4206a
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4206a))
        Me.CBSinFech = New System.Windows.Forms.CheckBox()
        Me.BtnPrd = New System.Windows.Forms.Button()
        Me.TxtCanRes = New System.Windows.Forms.TextBox()
        Me.TxtCanSum = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtTrnNro = New System.Windows.Forms.TextBox()
        Me.TxtAutNro = New System.Windows.Forms.TextBox()
        Me.TxtQueNro = New System.Windows.Forms.TextBox()
        Me.TxtCanTot = New System.Windows.Forms.TextBox()
        Me.TxtAgeNro2 = New System.Windows.Forms.TextBox()
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.TxtPrdFab = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv42 = New System.Windows.Forms.DataGridView()
        Me.I42IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42CanS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42CanR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Agv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAgeNro1 = New System.Windows.Forms.TextBox()
        Me.TxtTipNro = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DGInv42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CBSinFech
        '
        Me.CBSinFech.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBSinFech.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.CBSinFech.Checked = True
        Me.CBSinFech.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBSinFech.Location = New System.Drawing.Point(632, 28)
        Me.CBSinFech.Name = "CBSinFech"
        Me.CBSinFech.Size = New System.Drawing.Size(181, 20)
        Me.CBSinFech.TabIndex = 258
        Me.CBSinFech.Text = "Ignorar Fecha"
        Me.CBSinFech.UseVisualStyleBackColor = False
        '
        'BtnPrd
        '
        Me.BtnPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrd.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnPrd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrd.Location = New System.Drawing.Point(857, 33)
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.Size = New System.Drawing.Size(87, 40)
        Me.BtnPrd.TabIndex = 257
        Me.BtnPrd.Text = "Directorio Productos"
        Me.BtnPrd.UseVisualStyleBackColor = False
        '
        'TxtCanRes
        '
        Me.TxtCanRes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanRes.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCanRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanRes.Location = New System.Drawing.Point(348, 105)
        Me.TxtCanRes.Name = "TxtCanRes"
        Me.TxtCanRes.ReadOnly = True
        Me.TxtCanRes.Size = New System.Drawing.Size(61, 21)
        Me.TxtCanRes.TabIndex = 256
        Me.TxtCanRes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCanSum
        '
        Me.TxtCanSum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanSum.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCanSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanSum.Location = New System.Drawing.Point(278, 105)
        Me.TxtCanSum.Name = "TxtCanSum"
        Me.TxtCanSum.ReadOnly = True
        Me.TxtCanSum.Size = New System.Drawing.Size(61, 21)
        Me.TxtCanSum.TabIndex = 255
        Me.TxtCanSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(632, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 20)
        Me.Label2.TabIndex = 254
        Me.Label2.Text = "Hasta : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(701, 68)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 253
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(701, 48)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(111, 20)
        Me.DateDesde.TabIndex = 251
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(632, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 20)
        Me.Label8.TabIndex = 252
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTrnNro
        '
        Me.TxtTrnNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro.Location = New System.Drawing.Point(417, 105)
        Me.TxtTrnNro.MaxLength = 3
        Me.TxtTrnNro.Name = "TxtTrnNro"
        Me.TxtTrnNro.Size = New System.Drawing.Size(35, 20)
        Me.TxtTrnNro.TabIndex = 250
        Me.TxtTrnNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAutNro
        '
        Me.TxtAutNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAutNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAutNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAutNro.Location = New System.Drawing.Point(629, 105)
        Me.TxtAutNro.MaxLength = 7
        Me.TxtAutNro.Name = "TxtAutNro"
        Me.TxtAutNro.Size = New System.Drawing.Size(59, 20)
        Me.TxtAutNro.TabIndex = 237
        Me.TxtAutNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtQueNro
        '
        Me.TxtQueNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtQueNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtQueNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQueNro.Location = New System.Drawing.Point(606, 105)
        Me.TxtQueNro.MaxLength = 1
        Me.TxtQueNro.Name = "TxtQueNro"
        Me.TxtQueNro.Size = New System.Drawing.Size(17, 20)
        Me.TxtQueNro.TabIndex = 236
        Me.TxtQueNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCanTot
        '
        Me.TxtCanTot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanTot.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCanTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanTot.Location = New System.Drawing.Point(278, 83)
        Me.TxtCanTot.Name = "TxtCanTot"
        Me.TxtCanTot.ReadOnly = True
        Me.TxtCanTot.Size = New System.Drawing.Size(131, 21)
        Me.TxtCanTot.TabIndex = 249
        Me.TxtCanTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAgeNro2
        '
        Me.TxtAgeNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro2.Location = New System.Drawing.Point(100, 105)
        Me.TxtAgeNro2.MaxLength = 2
        Me.TxtAgeNro2.Name = "TxtAgeNro2"
        Me.TxtAgeNro2.Size = New System.Drawing.Size(30, 20)
        Me.TxtAgeNro2.TabIndex = 241
        Me.TxtAgeNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocNro.Location = New System.Drawing.Point(537, 104)
        Me.TxtDocNro.MaxLength = 7
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.Size = New System.Drawing.Size(63, 20)
        Me.TxtDocNro.TabIndex = 238
        Me.TxtDocNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPrdFab
        '
        Me.TxtPrdFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrdFab.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrdFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrdFab.Location = New System.Drawing.Point(169, 105)
        Me.TxtPrdFab.MaxLength = 12
        Me.TxtPrdFab.Name = "TxtPrdFab"
        Me.TxtPrdFab.Size = New System.Drawing.Size(99, 20)
        Me.TxtPrdFab.TabIndex = 235
        Me.TxtPrdFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(995, 108)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(123, 16)
        Me.LblCanReg.TabIndex = 248
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.Location = New System.Drawing.Point(695, 105)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(63, 20)
        Me.TxtCltNro.TabIndex = 239
        Me.TxtCltNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnBuscar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(966, 33)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 244
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv42
        '
        Me.DGInv42.AllowUserToAddRows = False
        Me.DGInv42.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGInv42.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv42.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv42.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv42.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv42.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I42IdeR, Me.I42IdeR1, Me.I42Age, Me.I42Ag3, Me.I42Tip, Me.I42Cod, Me.I42Prv, Me.I42Fab, Me.I42Can, Me.I42CanS, Me.I42CanR, Me.I42Trn, Me.I42Feh, Me.I42Doc, Me.I42Que, Me.I42Aut, Me.I42Agv, Me.I42St1, Me.I20Nam, Me.BtnSel})
        Me.DGInv42.Location = New System.Drawing.Point(32, 128)
        Me.DGInv42.Name = "DGInv42"
        Me.DGInv42.ReadOnly = True
        Me.DGInv42.RowHeadersWidth = 21
        Me.DGInv42.Size = New System.Drawing.Size(1121, 504)
        Me.DGInv42.TabIndex = 243
        '
        'I42IdeR
        '
        Me.I42IdeR.DataPropertyName = "I42IdeR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42IdeR.DefaultCellStyle = DataGridViewCellStyle3
        Me.I42IdeR.HeaderText = "ID.Unico Documento"
        Me.I42IdeR.Name = "I42IdeR"
        Me.I42IdeR.ReadOnly = True
        Me.I42IdeR.Visible = False
        Me.I42IdeR.Width = 64
        '
        'I42IdeR1
        '
        Me.I42IdeR1.DataPropertyName = "I42IdeR1"
        Me.I42IdeR1.HeaderText = "ID.Unico Mov."
        Me.I42IdeR1.Name = "I42IdeR1"
        Me.I42IdeR1.ReadOnly = True
        Me.I42IdeR1.Visible = False
        Me.I42IdeR1.Width = 64
        '
        'I42Age
        '
        Me.I42Age.DataPropertyName = "I42Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I42Age.HeaderText = "Age."
        Me.I42Age.Name = "I42Age"
        Me.I42Age.ReadOnly = True
        Me.I42Age.Width = 40
        '
        'I42Ag3
        '
        Me.I42Ag3.DataPropertyName = "I42Ag3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Ag3.DefaultCellStyle = DataGridViewCellStyle5
        Me.I42Ag3.HeaderText = "Alt."
        Me.I42Ag3.Name = "I42Ag3"
        Me.I42Ag3.ReadOnly = True
        Me.I42Ag3.ToolTipText = "Agencia ALterna"
        Me.I42Ag3.Width = 40
        '
        'I42Tip
        '
        Me.I42Tip.DataPropertyName = "I42Tip"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Tip.DefaultCellStyle = DataGridViewCellStyle6
        Me.I42Tip.HeaderText = "Tipo"
        Me.I42Tip.Name = "I42Tip"
        Me.I42Tip.ReadOnly = True
        Me.I42Tip.ToolTipText = "Tipo de Producto / Division"
        Me.I42Tip.Width = 30
        '
        'I42Cod
        '
        Me.I42Cod.DataPropertyName = "I42Cod"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        Me.I42Cod.DefaultCellStyle = DataGridViewCellStyle7
        Me.I42Cod.HeaderText = "Prod.Cod."
        Me.I42Cod.Name = "I42Cod"
        Me.I42Cod.ReadOnly = True
        Me.I42Cod.Visible = False
        Me.I42Cod.Width = 60
        '
        'I42Prv
        '
        Me.I42Prv.DataPropertyName = "I42Prv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I42Prv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I42Prv.HeaderText = "Prv."
        Me.I42Prv.Name = "I42Prv"
        Me.I42Prv.ReadOnly = True
        Me.I42Prv.Visible = False
        Me.I42Prv.Width = 40
        '
        'I42Fab
        '
        Me.I42Fab.DataPropertyName = "I42Fab"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I42Fab.DefaultCellStyle = DataGridViewCellStyle9
        Me.I42Fab.HeaderText = "Cod. Fabrica"
        Me.I42Fab.Name = "I42Fab"
        Me.I42Fab.ReadOnly = True
        Me.I42Fab.ToolTipText = "Codigo de Fabrica"
        Me.I42Fab.Width = 110
        '
        'I42Can
        '
        Me.I42Can.DataPropertyName = "I42Can"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle18.Format = "N0"
        Me.I42Can.DefaultCellStyle = DataGridViewCellStyle18
        Me.I42Can.HeaderText = "Cantidad"
        Me.I42Can.Name = "I42Can"
        Me.I42Can.ReadOnly = True
        Me.I42Can.Visible = False
        Me.I42Can.Width = 70
        '
        'I42CanS
        '
        Me.I42CanS.DataPropertyName = "I42CanS"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I42CanS.DefaultCellStyle = DataGridViewCellStyle10
        Me.I42CanS.HeaderText = "Can.Suma"
        Me.I42CanS.Name = "I42CanS"
        Me.I42CanS.ReadOnly = True
        Me.I42CanS.ToolTipText = "Unidades de Suman"
        Me.I42CanS.Width = 70
        '
        'I42CanR
        '
        Me.I42CanR.DataPropertyName = "I42CanR"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I42CanR.DefaultCellStyle = DataGridViewCellStyle11
        Me.I42CanR.HeaderText = "Can.Rest"
        Me.I42CanR.Name = "I42CanR"
        Me.I42CanR.ReadOnly = True
        Me.I42CanR.ToolTipText = "Unidades de Restan"
        Me.I42CanR.Width = 70
        '
        'I42Trn
        '
        Me.I42Trn.DataPropertyName = "I42Trn"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Trn.DefaultCellStyle = DataGridViewCellStyle12
        Me.I42Trn.HeaderText = "Trn."
        Me.I42Trn.Name = "I42Trn"
        Me.I42Trn.ReadOnly = True
        Me.I42Trn.ToolTipText = "Tipo de Operacion / Transaccion"
        Me.I42Trn.Width = 40
        '
        'I42Feh
        '
        Me.I42Feh.DataPropertyName = "I42Feh"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Feh.DefaultCellStyle = DataGridViewCellStyle13
        Me.I42Feh.HeaderText = "Fecha"
        Me.I42Feh.Name = "I42Feh"
        Me.I42Feh.ReadOnly = True
        Me.I42Feh.Width = 80
        '
        'I42Doc
        '
        Me.I42Doc.DataPropertyName = "I42Doc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.I42Doc.DefaultCellStyle = DataGridViewCellStyle14
        Me.I42Doc.HeaderText = "Documento"
        Me.I42Doc.Name = "I42Doc"
        Me.I42Doc.ReadOnly = True
        Me.I42Doc.ToolTipText = "Documento de Generacion"
        Me.I42Doc.Width = 70
        '
        'I42Que
        '
        Me.I42Que.DataPropertyName = "I42Que"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42Que.DefaultCellStyle = DataGridViewCellStyle15
        Me.I42Que.HeaderText = "Q"
        Me.I42Que.Name = "I42Que"
        Me.I42Que.ReadOnly = True
        Me.I42Que.ToolTipText = "Tipo Doc."
        Me.I42Que.Width = 20
        '
        'I42Aut
        '
        Me.I42Aut.DataPropertyName = "I42Aut"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N0"
        Me.I42Aut.DefaultCellStyle = DataGridViewCellStyle16
        Me.I42Aut.HeaderText = "Automatico"
        Me.I42Aut.Name = "I42Aut"
        Me.I42Aut.ReadOnly = True
        Me.I42Aut.ToolTipText = "Numero Interno Automatico"
        Me.I42Aut.Width = 70
        '
        'I42Agv
        '
        Me.I42Agv.DataPropertyName = "I42Agv"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.Format = "N0"
        Me.I42Agv.DefaultCellStyle = DataGridViewCellStyle17
        Me.I42Agv.HeaderText = "Cliente"
        Me.I42Agv.Name = "I42Agv"
        Me.I42Agv.ReadOnly = True
        Me.I42Agv.ToolTipText = "Cliente Receptor"
        Me.I42Agv.Width = 70
        '
        'I42St1
        '
        Me.I42St1.DataPropertyName = "I42St1"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42St1.DefaultCellStyle = DataGridViewCellStyle19
        Me.I42St1.HeaderText = "St1"
        Me.I42St1.Name = "I42St1"
        Me.I42St1.ReadOnly = True
        Me.I42St1.ToolTipText = "Status"
        Me.I42St1.Width = 40
        '
        'I20Nam
        '
        Me.I20Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I20Nam.DataPropertyName = "I20Nam"
        Me.I20Nam.HeaderText = "Descripcion Producto"
        Me.I20Nam.Name = "I20Nam"
        Me.I20Nam.ReadOnly = True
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
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1068, 33)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 245
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(60, 59)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(499, 20)
        Me.LblCia.TabIndex = 247
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro1
        '
        Me.TxtAgeNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro1.Location = New System.Drawing.Point(58, 105)
        Me.TxtAgeNro1.MaxLength = 2
        Me.TxtAgeNro1.Name = "TxtAgeNro1"
        Me.TxtAgeNro1.Size = New System.Drawing.Size(30, 20)
        Me.TxtAgeNro1.TabIndex = 240
        Me.TxtAgeNro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTipNro
        '
        Me.TxtTipNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTipNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTipNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTipNro.Location = New System.Drawing.Point(137, 105)
        Me.TxtTipNro.MaxLength = 1
        Me.TxtTipNro.Name = "TxtTipNro"
        Me.TxtTipNro.Size = New System.Drawing.Size(26, 20)
        Me.TxtTipNro.TabIndex = 242
        Me.TxtTipNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(60, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(499, 22)
        Me.Label1.TabIndex = 246
        Me.Label1.Text = "Productos: Movimiento Interno de Inventario "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In4206a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.CBSinFech)
        Me.Controls.Add(Me.BtnPrd)
        Me.Controls.Add(Me.TxtCanRes)
        Me.Controls.Add(Me.TxtCanSum)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtTrnNro)
        Me.Controls.Add(Me.TxtAutNro)
        Me.Controls.Add(Me.TxtQueNro)
        Me.Controls.Add(Me.TxtCanTot)
        Me.Controls.Add(Me.TxtAgeNro2)
        Me.Controls.Add(Me.TxtDocNro)
        Me.Controls.Add(Me.TxtPrdFab)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv42)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAgeNro1)
        Me.Controls.Add(Me.TxtTipNro)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4206a"
        CType(Me.DGInv42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CBSinFech As CheckBox
    Friend WithEvents BtnPrd As Button
    Friend WithEvents TxtCanRes As TextBox
    Friend WithEvents TxtCanSum As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtTrnNro As TextBox
    Friend WithEvents TxtAutNro As TextBox
    Friend WithEvents TxtQueNro As TextBox
    Friend WithEvents TxtCanTot As TextBox
    Friend WithEvents TxtAgeNro2 As TextBox
    Friend WithEvents TxtDocNro As TextBox
    Friend WithEvents TxtPrdFab As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtCltNro As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv42 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtAgeNro1 As TextBox
    Friend WithEvents TxtTipNro As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents I42IdeR As DataGridViewTextBoxColumn
    Friend WithEvents I42IdeR1 As DataGridViewTextBoxColumn
    Friend WithEvents I42Age As DataGridViewTextBoxColumn
    Friend WithEvents I42Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I42Tip As DataGridViewTextBoxColumn
    Friend WithEvents I42Cod As DataGridViewTextBoxColumn
    Friend WithEvents I42Prv As DataGridViewTextBoxColumn
    Friend WithEvents I42Fab As DataGridViewTextBoxColumn
    Friend WithEvents I42Can As DataGridViewTextBoxColumn
    Friend WithEvents I42CanS As DataGridViewTextBoxColumn
    Friend WithEvents I42CanR As DataGridViewTextBoxColumn
    Friend WithEvents I42Trn As DataGridViewTextBoxColumn
    Friend WithEvents I42Feh As DataGridViewTextBoxColumn
    Friend WithEvents I42Doc As DataGridViewTextBoxColumn
    Friend WithEvents I42Que As DataGridViewTextBoxColumn
    Friend WithEvents I42Aut As DataGridViewTextBoxColumn
    Friend WithEvents I42Agv As DataGridViewTextBoxColumn
    Friend WithEvents I42St1 As DataGridViewTextBoxColumn
    Friend WithEvents I20Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
