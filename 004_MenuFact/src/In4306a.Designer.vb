<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4306a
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4306a))
        Me.ComboSit = New System.Windows.Forms.ComboBox()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv43 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.TxtVen = New System.Windows.Forms.TextBox()
        Me.BtnHis = New System.Windows.Forms.Button()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.LblTotBru = New System.Windows.Forms.Label()
        Me.LblTotNet = New System.Windows.Forms.Label()
        Me.TxtTrn = New System.Windows.Forms.TextBox()
        Me.I43IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Rojo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Ven = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Situ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Err = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDoc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboSit
        '
        Me.ComboSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSit.FormattingEnabled = True
        Me.ComboSit.Items.AddRange(New Object() {"0: Todos", "1: Facturados", "9: Pendientes"})
        Me.ComboSit.Location = New System.Drawing.Point(1001, 97)
        Me.ComboSit.Name = "ComboSit"
        Me.ComboSit.Size = New System.Drawing.Size(117, 21)
        Me.ComboSit.TabIndex = 3
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.Location = New System.Drawing.Point(168, 100)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(66, 20)
        Me.TxtDoc.TabIndex = 2
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1121, 100)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(78, 16)
        Me.LblCanReg.TabIndex = 276
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(399, 100)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(67, 20)
        Me.TxtClt.TabIndex = 1
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1043, 39)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 22
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv43
        '
        Me.DGInv43.AllowUserToAddRows = False
        Me.DGInv43.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DGInv43.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGInv43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv43.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGInv43.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv43.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGInv43.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv43.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I43IdeR, Me.I43Age, Me.I43Div, Me.I43Doc, Me.I43Trn, Me.I43Que, Me.I43Aut, Me.I43Fact, Me.I33Rojo, Me.I43Ven, Me.I43Clt, Me.C01Nam, Me.I43Feh, Me.I43Itm, Me.I43Net, Me.I43NetD, Me.I43Situ, Me.I43Err, Me.BtnDoc, Me.BtnSel})
        Me.DGInv43.Location = New System.Drawing.Point(17, 124)
        Me.DGInv43.Name = "DGInv43"
        Me.DGInv43.ReadOnly = True
        Me.DGInv43.RowHeadersWidth = 21
        Me.DGInv43.Size = New System.Drawing.Size(1190, 550)
        Me.DGInv43.TabIndex = 11
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1130, 39)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.HotTrack
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(50, 36)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(631, 50)
        Me.LblTit.TabIndex = 267
        Me.LblTit.Text = "Documentos de VENTA de PRODUCTOS (Del Dia)"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(99, 100)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(36, 20)
        Me.TxtAge.TabIndex = 279
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDiv
        '
        Me.TxtDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDiv.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(140, 100)
        Me.TxtDiv.MaxLength = 2
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(25, 20)
        Me.TxtDiv.TabIndex = 280
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtVen
        '
        Me.TxtVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtVen.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVen.Location = New System.Drawing.Point(349, 100)
        Me.TxtVen.MaxLength = 5
        Me.TxtVen.Name = "TxtVen"
        Me.TxtVen.Size = New System.Drawing.Size(46, 20)
        Me.TxtVen.TabIndex = 281
        Me.TxtVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnHis
        '
        Me.BtnHis.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnHis.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnHis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnHis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHis.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnHis.Location = New System.Drawing.Point(906, 39)
        Me.BtnHis.Name = "BtnHis"
        Me.BtnHis.Size = New System.Drawing.Size(131, 40)
        Me.BtnHis.TabIndex = 282
        Me.BtnHis.Text = "Ver Historico"
        Me.BtnHis.UseVisualStyleBackColor = False
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Checked = True
        Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(50, 12)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(108, 19)
        Me.CBUsd.TabIndex = 283
        Me.CBUsd.Text = "Mostrar USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'LblTotBru
        '
        Me.LblTotBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotBru.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblTotBru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotBru.Location = New System.Drawing.Point(749, 96)
        Me.LblTotBru.Name = "LblTotBru"
        Me.LblTotBru.Size = New System.Drawing.Size(120, 23)
        Me.LblTotBru.TabIndex = 285
        Me.LblTotBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotNet
        '
        Me.LblTotNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotNet.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblTotNet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotNet.Location = New System.Drawing.Point(875, 97)
        Me.LblTotNet.Name = "LblTotNet"
        Me.LblTotNet.Size = New System.Drawing.Size(120, 23)
        Me.LblTotNet.TabIndex = 284
        Me.LblTotNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTrn
        '
        Me.TxtTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrn.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn.Location = New System.Drawing.Point(238, 100)
        Me.TxtTrn.MaxLength = 3
        Me.TxtTrn.Name = "TxtTrn"
        Me.TxtTrn.Size = New System.Drawing.Size(40, 20)
        Me.TxtTrn.TabIndex = 286
        Me.TxtTrn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I43IdeR
        '
        Me.I43IdeR.DataPropertyName = "I43IdeR"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43IdeR.DefaultCellStyle = DataGridViewCellStyle19
        Me.I43IdeR.HeaderText = "ID."
        Me.I43IdeR.Name = "I43IdeR"
        Me.I43IdeR.ReadOnly = True
        Me.I43IdeR.ToolTipText = "Numero Unico"
        Me.I43IdeR.Width = 60
        '
        'I43Age
        '
        Me.I43Age.DataPropertyName = "I43Age"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Age.DefaultCellStyle = DataGridViewCellStyle20
        Me.I43Age.HeaderText = "Age."
        Me.I43Age.Name = "I43Age"
        Me.I43Age.ReadOnly = True
        Me.I43Age.Width = 40
        '
        'I43Div
        '
        Me.I43Div.DataPropertyName = "I43Div"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Div.DefaultCellStyle = DataGridViewCellStyle21
        Me.I43Div.HeaderText = "Div."
        Me.I43Div.Name = "I43Div"
        Me.I43Div.ReadOnly = True
        Me.I43Div.Width = 30
        '
        'I43Doc
        '
        Me.I43Doc.DataPropertyName = "I43Doc"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N0"
        Me.I43Doc.DefaultCellStyle = DataGridViewCellStyle22
        Me.I43Doc.HeaderText = "Documto."
        Me.I43Doc.Name = "I43Doc"
        Me.I43Doc.ReadOnly = True
        Me.I43Doc.Width = 70
        '
        'I43Trn
        '
        Me.I43Trn.DataPropertyName = "I43Trn"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Trn.DefaultCellStyle = DataGridViewCellStyle23
        Me.I43Trn.HeaderText = "Trn."
        Me.I43Trn.Name = "I43Trn"
        Me.I43Trn.ReadOnly = True
        Me.I43Trn.Width = 40
        '
        'I43Que
        '
        Me.I43Que.DataPropertyName = "I43Que"
        Me.I43Que.HeaderText = "T"
        Me.I43Que.Name = "I43Que"
        Me.I43Que.ReadOnly = True
        Me.I43Que.ToolTipText = "Tipo de Documento"
        Me.I43Que.Visible = False
        Me.I43Que.Width = 20
        '
        'I43Aut
        '
        Me.I43Aut.DataPropertyName = "I43Aut"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.NullValue = Nothing
        Me.I43Aut.DefaultCellStyle = DataGridViewCellStyle24
        Me.I43Aut.HeaderText = "Factura"
        Me.I43Aut.Name = "I43Aut"
        Me.I43Aut.ReadOnly = True
        Me.I43Aut.Visible = False
        Me.I43Aut.Width = 70
        '
        'I43Fact
        '
        Me.I43Fact.DataPropertyName = "I43Fact"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.NullValue = Nothing
        Me.I43Fact.DefaultCellStyle = DataGridViewCellStyle25
        Me.I43Fact.HeaderText = "FACTURA"
        Me.I43Fact.Name = "I43Fact"
        Me.I43Fact.ReadOnly = True
        Me.I43Fact.ToolTipText = "Tipo-Factura"
        Me.I43Fact.Width = 70
        '
        'I33Rojo
        '
        Me.I33Rojo.DataPropertyName = "I33Rojo"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Rojo.DefaultCellStyle = DataGridViewCellStyle26
        Me.I33Rojo.HeaderText = "Control"
        Me.I33Rojo.Name = "I33Rojo"
        Me.I33Rojo.ReadOnly = True
        Me.I33Rojo.ToolTipText = "Nro. Control Factura Seniat"
        Me.I33Rojo.Visible = False
        Me.I33Rojo.Width = 60
        '
        'I43Ven
        '
        Me.I43Ven.DataPropertyName = "I43Ven"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Ven.DefaultCellStyle = DataGridViewCellStyle27
        Me.I43Ven.HeaderText = "Vend."
        Me.I43Ven.Name = "I43Ven"
        Me.I43Ven.ReadOnly = True
        Me.I43Ven.ToolTipText = "Codigo del Vendedor"
        Me.I43Ven.Width = 50
        '
        'I43Clt
        '
        Me.I43Clt.DataPropertyName = "I43Clt"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I43Clt.DefaultCellStyle = DataGridViewCellStyle28
        Me.I43Clt.HeaderText = "Cliente"
        Me.I43Clt.Name = "I43Clt"
        Me.I43Clt.ReadOnly = True
        Me.I43Clt.Width = 70
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle29
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.Width = 280
        '
        'I43Feh
        '
        Me.I43Feh.DataPropertyName = "I43Feh"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Feh.DefaultCellStyle = DataGridViewCellStyle30
        Me.I43Feh.HeaderText = "Fecha"
        Me.I43Feh.Name = "I43Feh"
        Me.I43Feh.ReadOnly = True
        Me.I43Feh.Width = 80
        '
        'I43Itm
        '
        Me.I43Itm.DataPropertyName = "I43Itm"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.I43Itm.DefaultCellStyle = DataGridViewCellStyle31
        Me.I43Itm.HeaderText = "Items"
        Me.I43Itm.Name = "I43Itm"
        Me.I43Itm.ReadOnly = True
        Me.I43Itm.Width = 50
        '
        'I43Net
        '
        Me.I43Net.DataPropertyName = "I43Net"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.Format = "N2"
        Me.I43Net.DefaultCellStyle = DataGridViewCellStyle32
        Me.I43Net.HeaderText = "Monto Neto Bs."
        Me.I43Net.Name = "I43Net"
        Me.I43Net.ReadOnly = True
        Me.I43Net.Visible = False
        Me.I43Net.Width = 120
        '
        'I43NetD
        '
        Me.I43NetD.DataPropertyName = "I43NetD"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.Format = "N2"
        Me.I43NetD.DefaultCellStyle = DataGridViewCellStyle33
        Me.I43NetD.HeaderText = "Monto Neto Usd"
        Me.I43NetD.Name = "I43NetD"
        Me.I43NetD.ReadOnly = True
        Me.I43NetD.Width = 120
        '
        'I43Situ
        '
        Me.I43Situ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I43Situ.DataPropertyName = "I43Situ"
        Me.I43Situ.HeaderText = "Situacion"
        Me.I43Situ.Name = "I43Situ"
        Me.I43Situ.ReadOnly = True
        '
        'I43Err
        '
        Me.I43Err.DataPropertyName = "I43Err"
        Me.I43Err.HeaderText = "Sit."
        Me.I43Err.Name = "I43Err"
        Me.I43Err.ReadOnly = True
        Me.I43Err.ToolTipText = "Situacion del Doc."
        Me.I43Err.Width = 25
        '
        'BtnDoc
        '
        Me.BtnDoc.DataPropertyName = "BtnDoc"
        Me.BtnDoc.HeaderText = ""
        Me.BtnDoc.Name = "BtnDoc"
        Me.BtnDoc.ReadOnly = True
        Me.BtnDoc.Text = "Doc."
        Me.BtnDoc.UseColumnTextForButtonValue = True
        Me.BtnDoc.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 35
        '
        'In4306a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1224, 701)
        Me.Controls.Add(Me.TxtTrn)
        Me.Controls.Add(Me.LblTotBru)
        Me.Controls.Add(Me.LblTotNet)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.BtnHis)
        Me.Controls.Add(Me.TxtVen)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.ComboSit)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv43)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4306a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4306a - (Sagu)"
        CType(Me.DGInv43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboSit As ComboBox
    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtClt As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv43 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents TxtDiv As TextBox
    Friend WithEvents TxtVen As TextBox
    Friend WithEvents BtnHis As Button
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents LblTotBru As Label
    Friend WithEvents LblTotNet As Label
    Friend WithEvents TxtTrn As TextBox
    Friend WithEvents I43IdeR As DataGridViewTextBoxColumn
    Friend WithEvents I43Age As DataGridViewTextBoxColumn
    Friend WithEvents I43Div As DataGridViewTextBoxColumn
    Friend WithEvents I43Doc As DataGridViewTextBoxColumn
    Friend WithEvents I43Trn As DataGridViewTextBoxColumn
    Friend WithEvents I43Que As DataGridViewTextBoxColumn
    Friend WithEvents I43Aut As DataGridViewTextBoxColumn
    Friend WithEvents I43Fact As DataGridViewTextBoxColumn
    Friend WithEvents I33Rojo As DataGridViewTextBoxColumn
    Friend WithEvents I43Ven As DataGridViewTextBoxColumn
    Friend WithEvents I43Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents I43Feh As DataGridViewTextBoxColumn
    Friend WithEvents I43Itm As DataGridViewTextBoxColumn
    Friend WithEvents I43Net As DataGridViewTextBoxColumn
    Friend WithEvents I43NetD As DataGridViewTextBoxColumn
    Friend WithEvents I43Situ As DataGridViewTextBoxColumn
    Friend WithEvents I43Err As DataGridViewTextBoxColumn
    Friend WithEvents BtnDoc As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
