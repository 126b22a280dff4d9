<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN3207a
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN3207a))
        Me.CBPendientes = New System.Windows.Forms.CheckBox()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblCanSum = New System.Windows.Forms.Label()
        Me.TxtPrdNro = New System.Windows.Forms.TextBox()
        Me.TxtPrvNro = New System.Windows.Forms.TextBox()
        Me.TxtPrdFab = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv32 = New System.Windows.Forms.DataGridView()
        Me.I32Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CanSum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CanRes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMov = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAgeNro = New System.Windows.Forms.TextBox()
        Me.TxtTipNro = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCliente = New System.Windows.Forms.Label()
        Me.LblCanRes = New System.Windows.Forms.Label()
        Me.LblCanTot = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.CBConsolidado = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.TxtAgeAlt = New System.Windows.Forms.TextBox()
        CType(Me.DGInv32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CBPendientes
        '
        Me.CBPendientes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBPendientes.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CBPendientes.Checked = True
        Me.CBPendientes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBPendientes.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CBPendientes.Location = New System.Drawing.Point(565, 70)
        Me.CBPendientes.Name = "CBPendientes"
        Me.CBPendientes.Size = New System.Drawing.Size(120, 20)
        Me.CBPendientes.TabIndex = 24
        Me.CBPendientes.Text = "Solo Con Saldo"
        Me.CBPendientes.UseVisualStyleBackColor = False
        '
        'BtnClt
        '
        Me.BtnClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClt.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnClt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnClt.Location = New System.Drawing.Point(766, 33)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(87, 40)
        Me.BtnClt.TabIndex = 31
        Me.BtnClt.Text = "Directorio de Clientes"
        Me.BtnClt.UseVisualStyleBackColor = False
        '
        'LblCanSum
        '
        Me.LblCanSum.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanSum.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCanSum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanSum.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanSum.Location = New System.Drawing.Point(506, 107)
        Me.LblCanSum.Name = "LblCanSum"
        Me.LblCanSum.Size = New System.Drawing.Size(64, 20)
        Me.LblCanSum.TabIndex = 254
        Me.LblCanSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPrdNro
        '
        Me.TxtPrdNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrdNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrdNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrdNro.Location = New System.Drawing.Point(261, 105)
        Me.TxtPrdNro.MaxLength = 7
        Me.TxtPrdNro.Name = "TxtPrdNro"
        Me.TxtPrdNro.Size = New System.Drawing.Size(65, 20)
        Me.TxtPrdNro.TabIndex = 6
        Me.TxtPrdNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPrvNro
        '
        Me.TxtPrvNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrvNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrvNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrvNro.Location = New System.Drawing.Point(330, 105)
        Me.TxtPrvNro.MaxLength = 1
        Me.TxtPrvNro.Name = "TxtPrvNro"
        Me.TxtPrvNro.Size = New System.Drawing.Size(50, 20)
        Me.TxtPrvNro.TabIndex = 7
        Me.TxtPrvNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPrdFab
        '
        Me.TxtPrdFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPrdFab.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtPrdFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrdFab.Location = New System.Drawing.Point(385, 105)
        Me.TxtPrdFab.MaxLength = 13
        Me.TxtPrdFab.Name = "TxtPrdFab"
        Me.TxtPrdFab.Size = New System.Drawing.Size(110, 20)
        Me.TxtPrdFab.TabIndex = 8
        Me.TxtPrdFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1016, 76)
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
        Me.TxtCltNro.Location = New System.Drawing.Point(125, 70)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(65, 20)
        Me.TxtCltNro.TabIndex = 21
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
        Me.BtnBuscar.Location = New System.Drawing.Point(966, 33)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 41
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I32Age, Me.I32Ag3, Me.I32Doc, Me.I32Tip, Me.I32Cod, Me.I32Prv, Me.I21Fab, Me.I32CanSum, Me.I32CanRes, Me.I32CanTot, Me.I32Clt, Me.I21Nam, Me.BtnMov})
        Me.DGInv32.Location = New System.Drawing.Point(32, 128)
        Me.DGInv32.Name = "DGInv32"
        Me.DGInv32.ReadOnly = True
        Me.DGInv32.RowHeadersWidth = 21
        Me.DGInv32.Size = New System.Drawing.Size(1121, 504)
        Me.DGInv32.TabIndex = 243
        '
        'I32Age
        '
        Me.I32Age.DataPropertyName = "I32Age"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Age.DefaultCellStyle = DataGridViewCellStyle3
        Me.I32Age.HeaderText = "Age."
        Me.I32Age.Name = "I32Age"
        Me.I32Age.ReadOnly = True
        Me.I32Age.ToolTipText = "Agencia DEPOSITO"
        Me.I32Age.Width = 50
        '
        'I32Ag3
        '
        Me.I32Ag3.DataPropertyName = "I32Ag3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Ag3.DefaultCellStyle = DataGridViewCellStyle4
        Me.I32Ag3.HeaderText = "Orig."
        Me.I32Ag3.Name = "I32Ag3"
        Me.I32Ag3.ReadOnly = True
        Me.I32Ag3.ToolTipText = "Agencia ORIGEN o Alterna"
        Me.I32Ag3.Width = 50
        '
        'I32Doc
        '
        Me.I32Doc.DataPropertyName = "I32Doc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Doc.DefaultCellStyle = DataGridViewCellStyle5
        Me.I32Doc.HeaderText = "Documento"
        Me.I32Doc.Name = "I32Doc"
        Me.I32Doc.ReadOnly = True
        Me.I32Doc.Width = 63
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
        Me.I32Tip.Width = 40
        '
        'I32Cod
        '
        Me.I32Cod.DataPropertyName = "I32Cod"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        Me.I32Cod.DefaultCellStyle = DataGridViewCellStyle7
        Me.I32Cod.HeaderText = "Prod.Cod."
        Me.I32Cod.Name = "I32Cod"
        Me.I32Cod.ReadOnly = True
        Me.I32Cod.Width = 70
        '
        'I32Prv
        '
        Me.I32Prv.DataPropertyName = "I32Prv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Prv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I32Prv.HeaderText = "Prv."
        Me.I32Prv.Name = "I32Prv"
        Me.I32Prv.ReadOnly = True
        Me.I32Prv.Width = 54
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle9
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 120
        '
        'I32CanSum
        '
        Me.I32CanSum.DataPropertyName = "I32CanSum"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32CanSum.DefaultCellStyle = DataGridViewCellStyle10
        Me.I32CanSum.HeaderText = "Entradas"
        Me.I32CanSum.Name = "I32CanSum"
        Me.I32CanSum.ReadOnly = True
        Me.I32CanSum.ToolTipText = "Unidades de Suman"
        Me.I32CanSum.Width = 70
        '
        'I32CanRes
        '
        Me.I32CanRes.DataPropertyName = "I32CanRes"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32CanRes.DefaultCellStyle = DataGridViewCellStyle11
        Me.I32CanRes.HeaderText = "Salidas"
        Me.I32CanRes.Name = "I32CanRes"
        Me.I32CanRes.ReadOnly = True
        Me.I32CanRes.ToolTipText = "Unidades de Restan"
        Me.I32CanRes.Width = 70
        '
        'I32CanTot
        '
        Me.I32CanTot.DataPropertyName = "I32CanTot"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle12.Format = "N0"
        Me.I32CanTot.DefaultCellStyle = DataGridViewCellStyle12
        Me.I32CanTot.HeaderText = "SALDO"
        Me.I32CanTot.Name = "I32CanTot"
        Me.I32CanTot.ReadOnly = True
        Me.I32CanTot.ToolTipText = "Saldo de Unidades"
        Me.I32CanTot.Width = 70
        '
        'I32Clt
        '
        Me.I32Clt.DataPropertyName = "I32Clt"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N0"
        Me.I32Clt.DefaultCellStyle = DataGridViewCellStyle13
        Me.I32Clt.HeaderText = "Cliente"
        Me.I32Clt.Name = "I32Clt"
        Me.I32Clt.ReadOnly = True
        Me.I32Clt.ToolTipText = "Cliente Receptor"
        Me.I32Clt.Visible = False
        Me.I32Clt.Width = 70
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'BtnMov
        '
        Me.BtnMov.DataPropertyName = "BtnMov"
        Me.BtnMov.HeaderText = ""
        Me.BtnMov.Name = "BtnMov"
        Me.BtnMov.ReadOnly = True
        Me.BtnMov.Text = "Ver.Mov."
        Me.BtnMov.ToolTipText = "Ver Detalle del Mov. Invetario"
        Me.BtnMov.UseColumnTextForButtonValue = True
        Me.BtnMov.Width = 60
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
        Me.BtnSalir.Location = New System.Drawing.Point(1068, 33)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 42
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(60, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(499, 20)
        Me.LblCia.TabIndex = 247
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro
        '
        Me.TxtAgeNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro.Location = New System.Drawing.Point(59, 105)
        Me.TxtAgeNro.MaxLength = 2
        Me.TxtAgeNro.Name = "TxtAgeNro"
        Me.TxtAgeNro.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeNro.TabIndex = 1
        Me.TxtAgeNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTipNro
        '
        Me.TxtTipNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTipNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTipNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTipNro.Location = New System.Drawing.Point(218, 105)
        Me.TxtTipNro.MaxLength = 1
        Me.TxtTipNro.Name = "TxtTipNro"
        Me.TxtTipNro.Size = New System.Drawing.Size(40, 20)
        Me.TxtTipNro.TabIndex = 5
        Me.TxtTipNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(60, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(499, 22)
        Me.Label1.TabIndex = 246
        Me.Label1.Text = "Productos: Inventario Asignado a Clientes "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCliente
        '
        Me.LblCliente.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCliente.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.LblCliente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCliente.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCliente.Location = New System.Drawing.Point(190, 70)
        Me.LblCliente.Name = "LblCliente"
        Me.LblCliente.Size = New System.Drawing.Size(369, 20)
        Me.LblCliente.TabIndex = 259
        Me.LblCliente.Text = "Entre Codigo de Cliente"
        Me.LblCliente.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanRes
        '
        Me.LblCanRes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanRes.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCanRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanRes.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanRes.Location = New System.Drawing.Point(574, 107)
        Me.LblCanRes.Name = "LblCanRes"
        Me.LblCanRes.Size = New System.Drawing.Size(64, 20)
        Me.LblCanRes.TabIndex = 260
        Me.LblCanRes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanTot
        '
        Me.LblCanTot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanTot.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCanTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanTot.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanTot.Location = New System.Drawing.Point(642, 107)
        Me.LblCanTot.Name = "LblCanTot"
        Me.LblCanTot.Size = New System.Drawing.Size(64, 20)
        Me.LblCanTot.TabIndex = 261
        Me.LblCanTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.AutoSize = True
        Me.LblMsg.BackColor = System.Drawing.SystemColors.Control
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblMsg.Location = New System.Drawing.Point(60, 5)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(747, 16)
        Me.LblMsg.TabIndex = 262
        Me.LblMsg.Text = "Aqui le Muestro las Unidades SEPARADAS en almacen Para el Cliente. El SALDO es la " &
    "cantidad Separada"
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnPrint.Location = New System.Drawing.Point(859, 33)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(87, 40)
        Me.BtnPrint.TabIndex = 33
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'PrintDocument1
        '
        '
        'CBConsolidado
        '
        Me.CBConsolidado.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBConsolidado.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CBConsolidado.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CBConsolidado.Location = New System.Drawing.Point(565, 45)
        Me.CBConsolidado.Name = "CBConsolidado"
        Me.CBConsolidado.Size = New System.Drawing.Size(120, 20)
        Me.CBConsolidado.TabIndex = 23
        Me.CBConsolidado.Text = "Consolidado x Age."
        Me.CBConsolidado.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(60, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 20)
        Me.Label2.TabIndex = 265
        Me.Label2.Text = "Cliente: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocNro.Location = New System.Drawing.Point(159, 105)
        Me.TxtDocNro.MaxLength = 7
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.Size = New System.Drawing.Size(54, 20)
        Me.TxtDocNro.TabIndex = 3
        Me.TxtDocNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAgeAlt
        '
        Me.TxtAgeAlt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeAlt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeAlt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeAlt.Location = New System.Drawing.Point(110, 105)
        Me.TxtAgeAlt.MaxLength = 2
        Me.TxtAgeAlt.Name = "TxtAgeAlt"
        Me.TxtAgeAlt.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeAlt.TabIndex = 2
        Me.TxtAgeAlt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IN3207a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 661)
        Me.Controls.Add(Me.TxtAgeAlt)
        Me.Controls.Add(Me.TxtDocNro)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CBConsolidado)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.LblCanTot)
        Me.Controls.Add(Me.LblCanRes)
        Me.Controls.Add(Me.LblCliente)
        Me.Controls.Add(Me.CBPendientes)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.LblCanSum)
        Me.Controls.Add(Me.TxtPrdNro)
        Me.Controls.Add(Me.TxtPrvNro)
        Me.Controls.Add(Me.TxtPrdFab)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv32)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAgeNro)
        Me.Controls.Add(Me.TxtTipNro)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN3207a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN3207a"
        CType(Me.DGInv32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CBPendientes As System.Windows.Forms.CheckBox
    Friend WithEvents BtnClt As System.Windows.Forms.Button
    Friend WithEvents LblCanSum As System.Windows.Forms.Label
    Friend WithEvents TxtPrdNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrvNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrdFab As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents TxtCltNro As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Public WithEvents DGInv32 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents TxtAgeNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtTipNro As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCliente As System.Windows.Forms.Label
    Friend WithEvents LblCanRes As System.Windows.Forms.Label
    Friend WithEvents LblCanTot As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CBConsolidado As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtDocNro As TextBox
    Friend WithEvents TxtAgeAlt As TextBox
    Friend WithEvents I32Age As DataGridViewTextBoxColumn
    Friend WithEvents I32Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I32Doc As DataGridViewTextBoxColumn
    Friend WithEvents I32Tip As DataGridViewTextBoxColumn
    Friend WithEvents I32Cod As DataGridViewTextBoxColumn
    Friend WithEvents I32Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I32CanSum As DataGridViewTextBoxColumn
    Friend WithEvents I32CanRes As DataGridViewTextBoxColumn
    Friend WithEvents I32CanTot As DataGridViewTextBoxColumn
    Friend WithEvents I32Clt As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnMov As DataGridViewButtonColumn
End Class
