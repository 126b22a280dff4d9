<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IN4357
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4357))
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv43 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtTexto = New System.Windows.Forms.TextBox()
        Me.RadioRechazado = New System.Windows.Forms.RadioButton()
        Me.RadioAprobado = New System.Windows.Forms.RadioButton()
        Me.BtnMarca = New System.Windows.Forms.Button()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.Panel_Upd = New System.Windows.Forms.Panel()
        Me.LblpFac = New System.Windows.Forms.Label()
        Me.LblpClt = New System.Windows.Forms.Label()
        Me.CBVerTodo = New System.Windows.Forms.CheckBox()
        Me.I43IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Err = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I43Situ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Upd.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TxtDoc.Location = New System.Drawing.Point(410, 105)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(60, 20)
        Me.TxtDoc.TabIndex = 280
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(965, 105)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(57, 16)
        Me.LblCanReg.TabIndex = 291
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(91, 105)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(60, 20)
        Me.TxtClt.TabIndex = 279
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
        Me.BtnBuscar.Location = New System.Drawing.Point(868, 47)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 284
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv43
        '
        Me.DGInv43.AllowUserToAddRows = False
        Me.DGInv43.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DGInv43.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv43.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv43.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv43.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv43.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I43IdeR, Me.I43Age, Me.I43Clt, Me.C01Nam, Me.I43Doc, Me.I43Fact, Me.I43Sub, Me.I43Imv, Me.I43Net, Me.I43Err, Me.I43Situ, Me.BtnSel})
        Me.DGInv43.Location = New System.Drawing.Point(29, 128)
        Me.DGInv43.Name = "DGInv43"
        Me.DGInv43.ReadOnly = True
        Me.DGInv43.RowHeadersWidth = 21
        Me.DGInv43.Size = New System.Drawing.Size(1023, 380)
        Me.DGInv43.TabIndex = 1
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
        Me.BtnSalir.Location = New System.Drawing.Point(965, 47)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 285
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(54, 72)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(624, 25)
        Me.LblCia.TabIndex = 287
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(54, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(624, 25)
        Me.Label1.TabIndex = 286
        Me.Label1.Text = "Aprobacion de Facturas con Venta a Credito"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTexto
        '
        Me.TxtTexto.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTexto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTexto.Location = New System.Drawing.Point(25, 65)
        Me.TxtTexto.MaxLength = 40
        Me.TxtTexto.Name = "TxtTexto"
        Me.TxtTexto.Size = New System.Drawing.Size(461, 20)
        Me.TxtTexto.TabIndex = 3
        '
        'RadioRechazado
        '
        Me.RadioRechazado.BackColor = System.Drawing.Color.Brown
        Me.RadioRechazado.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioRechazado.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioRechazado.Location = New System.Drawing.Point(492, 46)
        Me.RadioRechazado.Name = "RadioRechazado"
        Me.RadioRechazado.Size = New System.Drawing.Size(145, 22)
        Me.RadioRechazado.TabIndex = 5
        Me.RadioRechazado.TabStop = True
        Me.RadioRechazado.Text = "Rechazar Credito"
        Me.RadioRechazado.UseVisualStyleBackColor = False
        '
        'RadioAprobado
        '
        Me.RadioAprobado.BackColor = System.Drawing.Color.Brown
        Me.RadioAprobado.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioAprobado.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioAprobado.Location = New System.Drawing.Point(492, 18)
        Me.RadioAprobado.Name = "RadioAprobado"
        Me.RadioAprobado.Size = New System.Drawing.Size(145, 22)
        Me.RadioAprobado.TabIndex = 4
        Me.RadioAprobado.TabStop = True
        Me.RadioAprobado.Text = "Aprobar Credito"
        Me.RadioAprobado.UseVisualStyleBackColor = False
        '
        'BtnMarca
        '
        Me.BtnMarca.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnMarca.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMarca.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMarca.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnMarca.Location = New System.Drawing.Point(646, 15)
        Me.BtnMarca.Name = "BtnMarca"
        Me.BtnMarca.Size = New System.Drawing.Size(100, 70)
        Me.BtnMarca.TabIndex = 6
        Me.BtnMarca.Text = "Colocar Marca"
        Me.BtnMarca.UseVisualStyleBackColor = False
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(54, 105)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(34, 20)
        Me.TxtAge.TabIndex = 293
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_Upd
        '
        Me.Panel_Upd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel_Upd.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel_Upd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Upd.Controls.Add(Me.LblpFac)
        Me.Panel_Upd.Controls.Add(Me.LblpClt)
        Me.Panel_Upd.Controls.Add(Me.BtnMarca)
        Me.Panel_Upd.Controls.Add(Me.RadioAprobado)
        Me.Panel_Upd.Controls.Add(Me.RadioRechazado)
        Me.Panel_Upd.Controls.Add(Me.TxtTexto)
        Me.Panel_Upd.Location = New System.Drawing.Point(29, 513)
        Me.Panel_Upd.Name = "Panel_Upd"
        Me.Panel_Upd.Size = New System.Drawing.Size(773, 102)
        Me.Panel_Upd.TabIndex = 294
        '
        'LblpFac
        '
        Me.LblpFac.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblpFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblpFac.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblpFac.Location = New System.Drawing.Point(25, 39)
        Me.LblpFac.Name = "LblpFac"
        Me.LblpFac.Size = New System.Drawing.Size(461, 22)
        Me.LblpFac.TabIndex = 297
        Me.LblpFac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblpClt
        '
        Me.LblpClt.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblpClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblpClt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblpClt.Location = New System.Drawing.Point(25, 15)
        Me.LblpClt.Name = "LblpClt"
        Me.LblpClt.Size = New System.Drawing.Size(461, 22)
        Me.LblpClt.TabIndex = 296
        Me.LblpClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CBVerTodo
        '
        Me.CBVerTodo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBVerTodo.AutoSize = True
        Me.CBVerTodo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBVerTodo.Location = New System.Drawing.Point(70, 20)
        Me.CBVerTodo.Name = "CBVerTodo"
        Me.CBVerTodo.Size = New System.Drawing.Size(197, 19)
        Me.CBVerTodo.TabIndex = 295
        Me.CBVerTodo.Text = "Ver Todos los Documentos"
        Me.CBVerTodo.UseVisualStyleBackColor = True
        '
        'I43IdeR
        '
        Me.I43IdeR.DataPropertyName = "I43IdeR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43IdeR.DefaultCellStyle = DataGridViewCellStyle3
        Me.I43IdeR.HeaderText = "ID"
        Me.I43IdeR.Name = "I43IdeR"
        Me.I43IdeR.ReadOnly = True
        Me.I43IdeR.ToolTipText = "ID Unico"
        Me.I43IdeR.Visible = False
        Me.I43IdeR.Width = 40
        '
        'I43Age
        '
        Me.I43Age.DataPropertyName = "I43Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I43Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I43Age.HeaderText = "Age."
        Me.I43Age.Name = "I43Age"
        Me.I43Age.ReadOnly = True
        Me.I43Age.ToolTipText = "Agencia"
        Me.I43Age.Width = 40
        '
        'I43Clt
        '
        Me.I43Clt.DataPropertyName = "I43Clt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.I43Clt.DefaultCellStyle = DataGridViewCellStyle5
        Me.I43Clt.HeaderText = "Cliente"
        Me.I43Clt.Name = "I43Clt"
        Me.I43Clt.ReadOnly = True
        Me.I43Clt.ToolTipText = "Ver Ed. Cta."
        Me.I43Clt.Width = 60
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle6
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.ToolTipText = "Nombre del Cliente"
        Me.C01Nam.Width = 260
        '
        'I43Doc
        '
        Me.I43Doc.DataPropertyName = "I43Doc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        Me.I43Doc.DefaultCellStyle = DataGridViewCellStyle7
        Me.I43Doc.HeaderText = "Documto."
        Me.I43Doc.Name = "I43Doc"
        Me.I43Doc.ReadOnly = True
        Me.I43Doc.ToolTipText = "Ver. Doc."
        Me.I43Doc.Width = 60
        '
        'I43Fact
        '
        Me.I43Fact.DataPropertyName = "I43Fact"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "#-#######"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.I43Fact.DefaultCellStyle = DataGridViewCellStyle8
        Me.I43Fact.HeaderText = "Factura"
        Me.I43Fact.Name = "I43Fact"
        Me.I43Fact.ReadOnly = True
        Me.I43Fact.ToolTipText = "Ver Fact."
        Me.I43Fact.Width = 80
        '
        'I43Sub
        '
        Me.I43Sub.DataPropertyName = "I43Sub"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I43Sub.DefaultCellStyle = DataGridViewCellStyle9
        Me.I43Sub.HeaderText = "MONTO Bs."
        Me.I43Sub.Name = "I43Sub"
        Me.I43Sub.ReadOnly = True
        Me.I43Sub.ToolTipText = "Monto Bruto en Bs."
        Me.I43Sub.Width = 110
        '
        'I43Imv
        '
        Me.I43Imv.DataPropertyName = "I43Imv"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.I43Imv.DefaultCellStyle = DataGridViewCellStyle10
        Me.I43Imv.HeaderText = "I.V.A."
        Me.I43Imv.Name = "I43Imv"
        Me.I43Imv.ReadOnly = True
        Me.I43Imv.ToolTipText = "IVA en Bs."
        '
        'I43Net
        '
        Me.I43Net.DataPropertyName = "I43Net"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N2"
        Me.I43Net.DefaultCellStyle = DataGridViewCellStyle11
        Me.I43Net.HeaderText = "Monto Neto Bs."
        Me.I43Net.Name = "I43Net"
        Me.I43Net.ReadOnly = True
        Me.I43Net.ToolTipText = "Monto Neto en Bs."
        Me.I43Net.Width = 110
        '
        'I43Err
        '
        Me.I43Err.DataPropertyName = "I43Err"
        Me.I43Err.HeaderText = "Sit."
        Me.I43Err.Name = "I43Err"
        Me.I43Err.ReadOnly = True
        Me.I43Err.ToolTipText = "Situacion o Status"
        Me.I43Err.Width = 25
        '
        'I43Situ
        '
        Me.I43Situ.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I43Situ.DataPropertyName = "I43Situ"
        Me.I43Situ.HeaderText = "Situacion"
        Me.I43Situ.Name = "I43Situ"
        Me.I43Situ.ReadOnly = True
        Me.I43Situ.ToolTipText = "Descripcion Sit."
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'IN4357
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1084, 631)
        Me.Controls.Add(Me.CBVerTodo)
        Me.Controls.Add(Me.Panel_Upd)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv43)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4357"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4357 - (Sagu) "
        CType(Me.DGInv43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Upd.ResumeLayout(False)
        Me.Panel_Upd.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtClt As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv43 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtTexto As TextBox
    Friend WithEvents RadioRechazado As RadioButton
    Friend WithEvents RadioAprobado As RadioButton
    Friend WithEvents BtnMarca As Button
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents I43Fac As DataGridViewTextBoxColumn
    Friend WithEvents I43Trn As DataGridViewTextBoxColumn
    Friend WithEvents Panel_Upd As Panel
    Friend WithEvents CBVerTodo As CheckBox
    Friend WithEvents LblpClt As Label
    Friend WithEvents LblpFac As Label
    Friend WithEvents I43IdeR As DataGridViewTextBoxColumn
    Friend WithEvents I43Age As DataGridViewTextBoxColumn
    Friend WithEvents I43Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents I43Doc As DataGridViewTextBoxColumn
    Friend WithEvents I43Fact As DataGridViewTextBoxColumn
    Friend WithEvents I43Sub As DataGridViewTextBoxColumn
    Friend WithEvents I43Imv As DataGridViewTextBoxColumn
    Friend WithEvents I43Net As DataGridViewTextBoxColumn
    Friend WithEvents I43Err As DataGridViewTextBoxColumn
    Friend WithEvents I43Situ As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
