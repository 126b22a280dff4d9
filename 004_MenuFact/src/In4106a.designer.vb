<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4106a
    Inherits System.Windows.Forms.Form

    'Form se reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4106a))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.TxtTrnNro1 = New System.Windows.Forms.TextBox()
        Me.TxtAutNro = New System.Windows.Forms.TextBox()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtAgeNro2 = New System.Windows.Forms.TextBox()
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv41 = New System.Windows.Forms.DataGridView()
        Me.I41IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05TNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Err = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Cfe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I41Cla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAgeNro1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtTrnNro2 = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro3 = New System.Windows.Forms.TextBox()
        Me.Btn3106 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGInv41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.logoCia
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(37, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 46)
        Me.PictureBox1.TabIndex = 245
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(681, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 22)
        Me.Label2.TabIndex = 244
        Me.Label2.Text = "Hasta : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(752, 52)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 12
        '
        'TxtTrnNro1
        '
        Me.TxtTrnNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro1.Location = New System.Drawing.Point(477, 86)
        Me.TxtTrnNro1.MaxLength = 3
        Me.TxtTrnNro1.Name = "TxtTrnNro1"
        Me.TxtTrnNro1.Size = New System.Drawing.Size(40, 20)
        Me.TxtTrnNro1.TabIndex = 5
        Me.TxtTrnNro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAutNro
        '
        Me.TxtAutNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAutNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAutNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAutNro.Location = New System.Drawing.Point(233, 86)
        Me.TxtAutNro.MaxLength = 7
        Me.TxtAutNro.Name = "TxtAutNro"
        Me.TxtAutNro.Size = New System.Drawing.Size(70, 20)
        Me.TxtAutNro.TabIndex = 3
        Me.TxtAutNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(752, 29)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(111, 20)
        Me.DateDesde.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(681, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 22)
        Me.Label8.TabIndex = 241
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAgeNro2
        '
        Me.TxtAgeNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro2.Location = New System.Drawing.Point(183, 86)
        Me.TxtAgeNro2.MaxLength = 2
        Me.TxtAgeNro2.Name = "TxtAgeNro2"
        Me.TxtAgeNro2.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeNro2.TabIndex = 9
        Me.TxtAgeNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocNro.Location = New System.Drawing.Point(314, 86)
        Me.TxtDocNro.MaxLength = 7
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.Size = New System.Drawing.Size(70, 20)
        Me.TxtDocNro.TabIndex = 4
        Me.TxtDocNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(984, 86)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(166, 16)
        Me.LblCanReg.TabIndex = 240
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.Location = New System.Drawing.Point(669, 86)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(62, 20)
        Me.TxtCltNro.TabIndex = 10
        Me.TxtCltNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.DarkGray
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(984, 30)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 21
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv41
        '
        Me.DGInv41.AllowUserToAddRows = False
        Me.DGInv41.AllowUserToDeleteRows = False
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.MenuBar
        Me.DGInv41.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Me.DGInv41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv41.BackgroundColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv41.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.DGInv41.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv41.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I41IdeR, Me.I41Age, Me.I41Ag3, Me.I41Que, Me.I41Aut, Me.I41Doc, Me.I41Feh, Me.I05TNom, Me.I41Clt, Me.I41Itm, Me.I41Prv, Me.I41Err, Me.I41Cfe, Me.I41Cla, Me.BtnEli, Me.BtnVer, Me.BtnSel})
        Me.DGInv41.Location = New System.Drawing.Point(35, 109)
        Me.DGInv41.Name = "DGInv41"
        Me.DGInv41.ReadOnly = True
        Me.DGInv41.RowHeadersWidth = 21
        Me.DGInv41.Size = New System.Drawing.Size(1115, 503)
        Me.DGInv41.TabIndex = 239
        '
        'I41IdeR
        '
        Me.I41IdeR.DataPropertyName = "I41IdeR"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41IdeR.DefaultCellStyle = DataGridViewCellStyle51
        Me.I41IdeR.HeaderText = "ID.Unico"
        Me.I41IdeR.Name = "I41IdeR"
        Me.I41IdeR.ReadOnly = True
        Me.I41IdeR.ToolTipText = "ID. Unico"
        Me.I41IdeR.Width = 70
        '
        'I41Age
        '
        Me.I41Age.DataPropertyName = "I41Age"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Age.DefaultCellStyle = DataGridViewCellStyle52
        Me.I41Age.HeaderText = "Age."
        Me.I41Age.Name = "I41Age"
        Me.I41Age.ReadOnly = True
        Me.I41Age.Width = 50
        '
        'I41Ag3
        '
        Me.I41Ag3.DataPropertyName = "I41Ag3"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Ag3.DefaultCellStyle = DataGridViewCellStyle53
        Me.I41Ag3.HeaderText = "A/Alt."
        Me.I41Ag3.Name = "I41Ag3"
        Me.I41Ag3.ReadOnly = True
        Me.I41Ag3.ToolTipText = "Agencia Alterna"
        Me.I41Ag3.Width = 50
        '
        'I41Que
        '
        Me.I41Que.DataPropertyName = "I41Que"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Que.DefaultCellStyle = DataGridViewCellStyle54
        Me.I41Que.HeaderText = "Q"
        Me.I41Que.Name = "I41Que"
        Me.I41Que.ReadOnly = True
        Me.I41Que.Visible = False
        Me.I41Que.Width = 25
        '
        'I41Aut
        '
        Me.I41Aut.DataPropertyName = "I41Aut"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.Format = "N0"
        Me.I41Aut.DefaultCellStyle = DataGridViewCellStyle55
        Me.I41Aut.HeaderText = "Automatico"
        Me.I41Aut.Name = "I41Aut"
        Me.I41Aut.ReadOnly = True
        Me.I41Aut.Width = 80
        '
        'I41Doc
        '
        Me.I41Doc.DataPropertyName = "I41Doc"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "N0"
        Me.I41Doc.DefaultCellStyle = DataGridViewCellStyle56
        Me.I41Doc.HeaderText = "Documento"
        Me.I41Doc.Name = "I41Doc"
        Me.I41Doc.ReadOnly = True
        Me.I41Doc.Width = 80
        '
        'I41Feh
        '
        Me.I41Feh.DataPropertyName = "I41Feh"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Feh.DefaultCellStyle = DataGridViewCellStyle57
        Me.I41Feh.HeaderText = "Fecha"
        Me.I41Feh.Name = "I41Feh"
        Me.I41Feh.ReadOnly = True
        Me.I41Feh.Width = 80
        '
        'I05TNom
        '
        Me.I05TNom.DataPropertyName = "I05TNom"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I05TNom.DefaultCellStyle = DataGridViewCellStyle58
        Me.I05TNom.HeaderText = "Transaccion"
        Me.I05TNom.Name = "I05TNom"
        Me.I05TNom.ReadOnly = True
        Me.I05TNom.ToolTipText = "Codigo de Operacion o Transaccion"
        Me.I05TNom.Width = 200
        '
        'I41Clt
        '
        Me.I41Clt.DataPropertyName = "I41Clt"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.Format = "N0"
        Me.I41Clt.DefaultCellStyle = DataGridViewCellStyle59
        Me.I41Clt.HeaderText = "Cliente"
        Me.I41Clt.Name = "I41Clt"
        Me.I41Clt.ReadOnly = True
        Me.I41Clt.ToolTipText = "Codigo de Cliente"
        Me.I41Clt.Width = 70
        '
        'I41Itm
        '
        Me.I41Itm.DataPropertyName = "I41Itm"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.I41Itm.DefaultCellStyle = DataGridViewCellStyle60
        Me.I41Itm.HeaderText = "Items"
        Me.I41Itm.Name = "I41Itm"
        Me.I41Itm.ReadOnly = True
        Me.I41Itm.Width = 60
        '
        'I41Prv
        '
        Me.I41Prv.DataPropertyName = "I41Prv"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Prv.DefaultCellStyle = DataGridViewCellStyle61
        Me.I41Prv.HeaderText = "Prove."
        Me.I41Prv.Name = "I41Prv"
        Me.I41Prv.ReadOnly = True
        Me.I41Prv.Width = 50
        '
        'I41Err
        '
        Me.I41Err.DataPropertyName = "I41Err"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I41Err.DefaultCellStyle = DataGridViewCellStyle62
        Me.I41Err.HeaderText = "Sit."
        Me.I41Err.Name = "I41Err"
        Me.I41Err.ReadOnly = True
        Me.I41Err.Width = 30
        '
        'I41Cfe
        '
        Me.I41Cfe.DataPropertyName = "I41Cfe"
        Me.I41Cfe.HeaderText = "Fecha Inc."
        Me.I41Cfe.Name = "I41Cfe"
        Me.I41Cfe.ReadOnly = True
        Me.I41Cfe.Visible = False
        Me.I41Cfe.Width = 80
        '
        'I41Cla
        '
        Me.I41Cla.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I41Cla.DataPropertyName = "I41Cla"
        Me.I41Cla.HeaderText = "Operador"
        Me.I41Cla.Name = "I41Cla"
        Me.I41Cla.ReadOnly = True
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Doc."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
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
        Me.BtnSalir.BackColor = System.Drawing.Color.DarkGray
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1070, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(113, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(543, 24)
        Me.LblCia.TabIndex = 238
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro1
        '
        Me.TxtAgeNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro1.Location = New System.Drawing.Point(134, 86)
        Me.TxtAgeNro1.MaxLength = 2
        Me.TxtAgeNro1.Name = "TxtAgeNro1"
        Me.TxtAgeNro1.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeNro1.TabIndex = 1
        Me.TxtAgeNro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(113, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(543, 24)
        Me.Label1.TabIndex = 237
        Me.Label1.Text = "Documentos de Movimiento de Inventario (Proceso Diario)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTrnNro2
        '
        Me.TxtTrnNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro2.Location = New System.Drawing.Point(524, 86)
        Me.TxtTrnNro2.MaxLength = 3
        Me.TxtTrnNro2.Name = "TxtTrnNro2"
        Me.TxtTrnNro2.Size = New System.Drawing.Size(40, 20)
        Me.TxtTrnNro2.TabIndex = 6
        Me.TxtTrnNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrnNro3
        '
        Me.TxtTrnNro3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro3.Location = New System.Drawing.Point(572, 86)
        Me.TxtTrnNro3.MaxLength = 3
        Me.TxtTrnNro3.Name = "TxtTrnNro3"
        Me.TxtTrnNro3.Size = New System.Drawing.Size(40, 20)
        Me.TxtTrnNro3.TabIndex = 7
        Me.TxtTrnNro3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn3106
        '
        Me.Btn3106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn3106.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Btn3106.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.Btn3106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn3106.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn3106.Location = New System.Drawing.Point(891, 30)
        Me.Btn3106.Name = "Btn3106"
        Me.Btn3106.Size = New System.Drawing.Size(80, 40)
        Me.Btn3106.TabIndex = 246
        Me.Btn3106.Text = "Ver " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Historico"
        Me.Btn3106.UseVisualStyleBackColor = False
        '
        'In4106a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 641)
        Me.Controls.Add(Me.Btn3106)
        Me.Controls.Add(Me.TxtTrnNro3)
        Me.Controls.Add(Me.TxtTrnNro2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.TxtTrnNro1)
        Me.Controls.Add(Me.TxtAutNro)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtAgeNro2)
        Me.Controls.Add(Me.TxtDocNro)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv41)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAgeNro1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4106a"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGInv41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents TxtTrnNro1 As TextBox
    Friend WithEvents TxtAutNro As TextBox
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtAgeNro2 As TextBox
    Friend WithEvents TxtDocNro As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtCltNro As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv41 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtAgeNro1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtTrnNro2 As TextBox
    Friend WithEvents TxtTrnNro3 As TextBox
    Friend WithEvents I41IdeR As DataGridViewTextBoxColumn
    Friend WithEvents I41Age As DataGridViewTextBoxColumn
    Friend WithEvents I41Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I41Que As DataGridViewTextBoxColumn
    Friend WithEvents I41Aut As DataGridViewTextBoxColumn
    Friend WithEvents I41Doc As DataGridViewTextBoxColumn
    Friend WithEvents I41Feh As DataGridViewTextBoxColumn
    Friend WithEvents I05TNom As DataGridViewTextBoxColumn
    Friend WithEvents I41Clt As DataGridViewTextBoxColumn
    Friend WithEvents I41Itm As DataGridViewTextBoxColumn
    Friend WithEvents I41Prv As DataGridViewTextBoxColumn
    Friend WithEvents I41Err As DataGridViewTextBoxColumn
    Friend WithEvents I41Cfe As DataGridViewTextBoxColumn
    Friend WithEvents I41Cla As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents Btn3106 As Button
End Class
