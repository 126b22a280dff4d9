<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3106a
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
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3106a))
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtAgeNro2 = New System.Windows.Forms.TextBox()
        Me.TxtDocNro = New System.Windows.Forms.TextBox()
        Me.TxtQueNro = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCltNro = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv31 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAgeNro1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAutNro = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro1 = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TxtTrnNro2 = New System.Windows.Forms.TextBox()
        Me.TxtTrnNro3 = New System.Windows.Forms.TextBox()
        Me.I31IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05TNom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Clc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Cfe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I31Cla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(754, 35)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(111, 20)
        Me.DateDesde.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(683, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 22)
        Me.Label8.TabIndex = 223
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAgeNro2
        '
        Me.TxtAgeNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro2.Location = New System.Drawing.Point(648, 92)
        Me.TxtAgeNro2.MaxLength = 2
        Me.TxtAgeNro2.Name = "TxtAgeNro2"
        Me.TxtAgeNro2.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeNro2.TabIndex = 8
        Me.TxtAgeNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDocNro
        '
        Me.TxtDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDocNro.Location = New System.Drawing.Point(290, 92)
        Me.TxtDocNro.MaxLength = 7
        Me.TxtDocNro.Name = "TxtDocNro"
        Me.TxtDocNro.Size = New System.Drawing.Size(70, 20)
        Me.TxtDocNro.TabIndex = 4
        Me.TxtDocNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtQueNro
        '
        Me.TxtQueNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtQueNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtQueNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQueNro.Location = New System.Drawing.Point(182, 92)
        Me.TxtQueNro.MaxLength = 1
        Me.TxtQueNro.Name = "TxtQueNro"
        Me.TxtQueNro.Size = New System.Drawing.Size(20, 20)
        Me.TxtQueNro.TabIndex = 2
        Me.TxtQueNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1045, 92)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(107, 16)
        Me.LblCanReg.TabIndex = 218
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCltNro
        '
        Me.TxtCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltNro.Location = New System.Drawing.Point(696, 92)
        Me.TxtCltNro.MaxLength = 7
        Me.TxtCltNro.Name = "TxtCltNro"
        Me.TxtCltNro.Size = New System.Drawing.Size(70, 20)
        Me.TxtCltNro.TabIndex = 9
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
        Me.BtnBuscar.Location = New System.Drawing.Point(986, 36)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 31
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv31
        '
        Me.DGInv31.AllowUserToAddRows = False
        Me.DGInv31.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.DGInv31.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv31.BackgroundColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv31.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv31.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv31.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I31IdeR, Me.I31Age, Me.I31Que, Me.I31Aut, Me.I31Doc, Me.I31Feh, Me.I05TNom, Me.I31Ag3, Me.I31Clt, Me.I31Itm, Me.I31Prv, Me.I31Clc, Me.I31Cfe, Me.I31Cla, Me.BtnVer, Me.BtnSel})
        Me.DGInv31.Location = New System.Drawing.Point(37, 115)
        Me.DGInv31.Name = "DGInv31"
        Me.DGInv31.ReadOnly = True
        Me.DGInv31.RowHeadersWidth = 21
        Me.DGInv31.Size = New System.Drawing.Size(1115, 503)
        Me.DGInv31.TabIndex = 215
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
        Me.BtnSalir.Location = New System.Drawing.Point(1072, 36)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 32
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(115, 58)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(543, 24)
        Me.LblCia.TabIndex = 209
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeNro1
        '
        Me.TxtAgeNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAgeNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNro1.Location = New System.Drawing.Point(136, 92)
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
        Me.Label1.Location = New System.Drawing.Point(115, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(543, 24)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "Documentos de Movimiento Interno de Inventario de Productos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAutNro
        '
        Me.TxtAutNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAutNro.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAutNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAutNro.Location = New System.Drawing.Point(209, 92)
        Me.TxtAutNro.MaxLength = 7
        Me.TxtAutNro.Name = "TxtAutNro"
        Me.TxtAutNro.Size = New System.Drawing.Size(70, 20)
        Me.TxtAutNro.TabIndex = 3
        Me.TxtAutNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrnNro1
        '
        Me.TxtTrnNro1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro1.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro1.Location = New System.Drawing.Point(446, 92)
        Me.TxtTrnNro1.MaxLength = 3
        Me.TxtTrnNro1.Name = "TxtTrnNro1"
        Me.TxtTrnNro1.Size = New System.Drawing.Size(44, 20)
        Me.TxtTrnNro1.TabIndex = 5
        Me.TxtTrnNro1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(754, 58)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(683, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 22)
        Me.Label2.TabIndex = 226
        Me.Label2.Text = "Hasta : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.logoCia
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(39, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 46)
        Me.PictureBox1.TabIndex = 227
        Me.PictureBox1.TabStop = False
        '
        'TxtTrnNro2
        '
        Me.TxtTrnNro2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro2.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro2.Location = New System.Drawing.Point(496, 92)
        Me.TxtTrnNro2.MaxLength = 3
        Me.TxtTrnNro2.Name = "TxtTrnNro2"
        Me.TxtTrnNro2.Size = New System.Drawing.Size(44, 20)
        Me.TxtTrnNro2.TabIndex = 6
        Me.TxtTrnNro2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrnNro3
        '
        Me.TxtTrnNro3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrnNro3.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrnNro3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrnNro3.Location = New System.Drawing.Point(546, 92)
        Me.TxtTrnNro3.MaxLength = 3
        Me.TxtTrnNro3.Name = "TxtTrnNro3"
        Me.TxtTrnNro3.Size = New System.Drawing.Size(44, 20)
        Me.TxtTrnNro3.TabIndex = 7
        Me.TxtTrnNro3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I31IdeR
        '
        Me.I31IdeR.DataPropertyName = "I31IdeR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31IdeR.DefaultCellStyle = DataGridViewCellStyle3
        Me.I31IdeR.HeaderText = "ID.Unico"
        Me.I31IdeR.Name = "I31IdeR"
        Me.I31IdeR.ReadOnly = True
        Me.I31IdeR.ToolTipText = "ID. Unico"
        Me.I31IdeR.Width = 70
        '
        'I31Age
        '
        Me.I31Age.DataPropertyName = "I31Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I31Age.HeaderText = "Age."
        Me.I31Age.Name = "I31Age"
        Me.I31Age.ReadOnly = True
        Me.I31Age.Width = 50
        '
        'I31Que
        '
        Me.I31Que.DataPropertyName = "I31Que"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Que.DefaultCellStyle = DataGridViewCellStyle5
        Me.I31Que.HeaderText = "Q"
        Me.I31Que.Name = "I31Que"
        Me.I31Que.ReadOnly = True
        Me.I31Que.Width = 25
        '
        'I31Aut
        '
        Me.I31Aut.DataPropertyName = "I31Aut"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N0"
        Me.I31Aut.DefaultCellStyle = DataGridViewCellStyle6
        Me.I31Aut.HeaderText = "Automatico"
        Me.I31Aut.Name = "I31Aut"
        Me.I31Aut.ReadOnly = True
        Me.I31Aut.Width = 80
        '
        'I31Doc
        '
        Me.I31Doc.DataPropertyName = "I31Doc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        Me.I31Doc.DefaultCellStyle = DataGridViewCellStyle7
        Me.I31Doc.HeaderText = "Documento"
        Me.I31Doc.Name = "I31Doc"
        Me.I31Doc.ReadOnly = True
        Me.I31Doc.Width = 80
        '
        'I31Feh
        '
        Me.I31Feh.DataPropertyName = "I31Feh"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Feh.DefaultCellStyle = DataGridViewCellStyle8
        Me.I31Feh.HeaderText = "Fecha"
        Me.I31Feh.Name = "I31Feh"
        Me.I31Feh.ReadOnly = True
        Me.I31Feh.Width = 80
        '
        'I05TNom
        '
        Me.I05TNom.DataPropertyName = "I05TNom"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I05TNom.DefaultCellStyle = DataGridViewCellStyle9
        Me.I05TNom.HeaderText = "Transaccion "
        Me.I05TNom.Name = "I05TNom"
        Me.I05TNom.ReadOnly = True
        Me.I05TNom.ToolTipText = "Codigo de Operacion o Transaccion"
        Me.I05TNom.Width = 200
        '
        'I31Ag3
        '
        Me.I31Ag3.DataPropertyName = "I31Ag3"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Ag3.DefaultCellStyle = DataGridViewCellStyle10
        Me.I31Ag3.HeaderText = "A/Alt."
        Me.I31Ag3.Name = "I31Ag3"
        Me.I31Ag3.ReadOnly = True
        Me.I31Ag3.ToolTipText = "Agencia Alterna"
        Me.I31Ag3.Width = 50
        '
        'I31Clt
        '
        Me.I31Clt.DataPropertyName = "I31Clt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        Me.I31Clt.DefaultCellStyle = DataGridViewCellStyle11
        Me.I31Clt.HeaderText = "Cliente"
        Me.I31Clt.Name = "I31Clt"
        Me.I31Clt.ReadOnly = True
        Me.I31Clt.ToolTipText = "Codigo de Cliente"
        Me.I31Clt.Width = 70
        '
        'I31Itm
        '
        Me.I31Itm.DataPropertyName = "I31Itm"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.I31Itm.DefaultCellStyle = DataGridViewCellStyle12
        Me.I31Itm.HeaderText = "Items"
        Me.I31Itm.Name = "I31Itm"
        Me.I31Itm.ReadOnly = True
        Me.I31Itm.Width = 60
        '
        'I31Prv
        '
        Me.I31Prv.DataPropertyName = "I31Prv"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Prv.DefaultCellStyle = DataGridViewCellStyle13
        Me.I31Prv.HeaderText = "Proveed."
        Me.I31Prv.Name = "I31Prv"
        Me.I31Prv.ReadOnly = True
        Me.I31Prv.Visible = False
        Me.I31Prv.Width = 70
        '
        'I31Clc
        '
        Me.I31Clc.DataPropertyName = "I31Clc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I31Clc.DefaultCellStyle = DataGridViewCellStyle14
        Me.I31Clc.HeaderText = "Concil."
        Me.I31Clc.Name = "I31Clc"
        Me.I31Clc.ReadOnly = True
        Me.I31Clc.Width = 40
        '
        'I31Cfe
        '
        Me.I31Cfe.DataPropertyName = "I31Cfe"
        Me.I31Cfe.HeaderText = "Fecha Inc."
        Me.I31Cfe.Name = "I31Cfe"
        Me.I31Cfe.ReadOnly = True
        Me.I31Cfe.Visible = False
        Me.I31Cfe.Width = 80
        '
        'I31Cla
        '
        Me.I31Cla.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I31Cla.DataPropertyName = "I31Cla"
        Me.I31Cla.HeaderText = "Operador"
        Me.I31Cla.Name = "I31Cla"
        Me.I31Cla.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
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
        'In3106a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 641)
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
        Me.Controls.Add(Me.TxtQueNro)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCltNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv31)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAgeNro1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3106a (Sagu)"
        CType(Me.DGInv31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtAgeNro2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtDocNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtQueNro As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents TxtCltNro As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Public WithEvents DGInv31 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents TxtAgeNro1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAutNro As System.Windows.Forms.TextBox
    Friend WithEvents TxtTrnNro1 As System.Windows.Forms.TextBox
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtTrnNro2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTrnNro3 As System.Windows.Forms.TextBox
    Friend WithEvents I31IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Aut As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05TNom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Ag3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Itm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Clc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Cfe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I31Cla As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
