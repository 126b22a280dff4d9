<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3306a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3306a))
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.TxtTrn = New System.Windows.Forms.TextBox()
        Me.TxtAut = New System.Windows.Forms.TextBox()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.TxtQue = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv33 = New System.Windows.Forms.DataGridView()
        Me.I33IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Naml = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Ven = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33SubD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I33NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDoc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.LblTotNet = New System.Windows.Forms.Label()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.LblTotBru = New System.Windows.Forms.Label()
        Me.TxtVen = New System.Windows.Forms.TextBox()
        Me.BtnPrint = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGInv33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(62, 41)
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
        Me.Label2.Location = New System.Drawing.Point(723, 39)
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
        Me.DateHasta.Location = New System.Drawing.Point(794, 39)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 2
        '
        'TxtTrn
        '
        Me.TxtTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrn.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn.Location = New System.Drawing.Point(743, 96)
        Me.TxtTrn.MaxLength = 3
        Me.TxtTrn.Name = "TxtTrn"
        Me.TxtTrn.Size = New System.Drawing.Size(37, 20)
        Me.TxtTrn.TabIndex = 17
        Me.TxtTrn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAut
        '
        Me.TxtAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAut.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAut.Location = New System.Drawing.Point(521, 96)
        Me.TxtAut.MaxLength = 7
        Me.TxtAut.Name = "TxtAut"
        Me.TxtAut.Size = New System.Drawing.Size(63, 20)
        Me.TxtAut.TabIndex = 15
        Me.TxtAut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(794, 63)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(111, 20)
        Me.DateDesde.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(723, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 22)
        Me.Label8.TabIndex = 241
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.Location = New System.Drawing.Point(591, 96)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(70, 20)
        Me.TxtDoc.TabIndex = 16
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtQue
        '
        Me.TxtQue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtQue.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQue.Location = New System.Drawing.Point(499, 96)
        Me.TxtQue.MaxLength = 1
        Me.TxtQue.Name = "TxtQue"
        Me.TxtQue.Size = New System.Drawing.Size(20, 20)
        Me.TxtQue.TabIndex = 14
        Me.TxtQue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(572, 15)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(109, 17)
        Me.LblCanReg.TabIndex = 240
        Me.LblCanReg.Text = "Registros:  "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(60, 96)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(67, 20)
        Me.TxtClt.TabIndex = 11
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.DarkGray
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1076, 41)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 38
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv33
        '
        Me.DGInv33.AllowUserToAddRows = False
        Me.DGInv33.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.DGInv33.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv33.BackgroundColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv33.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv33.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv33.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I33IdeR, Me.I33Clt, Me.C01Naml, Me.I33Age, Me.I33Div, Me.I33Fac, Me.I33Doc, Me.I33Feh, Me.I33Trn, Me.I33Ven, Me.I33Itm, Me.I33Sub, Me.I33Net, Me.I33SubD, Me.I33NetD, Me.BtnDoc, Me.BtnSel})
        Me.DGInv33.Location = New System.Drawing.Point(34, 119)
        Me.DGInv33.Name = "DGInv33"
        Me.DGInv33.ReadOnly = True
        Me.DGInv33.RowHeadersWidth = 21
        Me.DGInv33.Size = New System.Drawing.Size(1220, 610)
        Me.DGInv33.TabIndex = 239
        '
        'I33IdeR
        '
        Me.I33IdeR.DataPropertyName = "I33IdeR"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33IdeR.DefaultCellStyle = DataGridViewCellStyle3
        Me.I33IdeR.HeaderText = "ID.Unico"
        Me.I33IdeR.Name = "I33IdeR"
        Me.I33IdeR.ReadOnly = True
        Me.I33IdeR.ToolTipText = "ID. Unico"
        Me.I33IdeR.Visible = False
        Me.I33IdeR.Width = 60
        '
        'I33Clt
        '
        Me.I33Clt.DataPropertyName = "I33Clt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        Me.I33Clt.DefaultCellStyle = DataGridViewCellStyle4
        Me.I33Clt.HeaderText = "Cliente"
        Me.I33Clt.Name = "I33Clt"
        Me.I33Clt.ReadOnly = True
        Me.I33Clt.ToolTipText = "Codigo de Cliente"
        Me.I33Clt.Width = 70
        '
        'C01Naml
        '
        Me.C01Naml.DataPropertyName = "C01Naml"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Naml.DefaultCellStyle = DataGridViewCellStyle5
        Me.C01Naml.HeaderText = "Nombre del Cliente"
        Me.C01Naml.Name = "C01Naml"
        Me.C01Naml.ReadOnly = True
        Me.C01Naml.ToolTipText = "Nombre del Cliente"
        Me.C01Naml.Width = 300
        '
        'I33Age
        '
        Me.I33Age.DataPropertyName = "I33Age"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Age.DefaultCellStyle = DataGridViewCellStyle6
        Me.I33Age.HeaderText = "Age."
        Me.I33Age.Name = "I33Age"
        Me.I33Age.ReadOnly = True
        Me.I33Age.Width = 40
        '
        'I33Div
        '
        Me.I33Div.DataPropertyName = "I33Div"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Div.DefaultCellStyle = DataGridViewCellStyle7
        Me.I33Div.HeaderText = "Div"
        Me.I33Div.Name = "I33Div"
        Me.I33Div.ReadOnly = True
        Me.I33Div.Width = 30
        '
        'I33Fac
        '
        Me.I33Fac.DataPropertyName = "I33Fac"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I33Fac.DefaultCellStyle = DataGridViewCellStyle8
        Me.I33Fac.HeaderText = "FACTURA"
        Me.I33Fac.Name = "I33Fac"
        Me.I33Fac.ReadOnly = True
        Me.I33Fac.ToolTipText = "Numero de Factura o N/Cr."
        Me.I33Fac.Width = 90
        '
        'I33Doc
        '
        Me.I33Doc.DataPropertyName = "I33Doc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N0"
        Me.I33Doc.DefaultCellStyle = DataGridViewCellStyle9
        Me.I33Doc.HeaderText = "Documento"
        Me.I33Doc.Name = "I33Doc"
        Me.I33Doc.ReadOnly = True
        Me.I33Doc.Width = 80
        '
        'I33Feh
        '
        Me.I33Feh.DataPropertyName = "I33Feh"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Feh.DefaultCellStyle = DataGridViewCellStyle10
        Me.I33Feh.HeaderText = "Fecha"
        Me.I33Feh.Name = "I33Feh"
        Me.I33Feh.ReadOnly = True
        Me.I33Feh.Width = 80
        '
        'I33Trn
        '
        Me.I33Trn.DataPropertyName = "I33Trn"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Trn.DefaultCellStyle = DataGridViewCellStyle11
        Me.I33Trn.HeaderText = "Trn."
        Me.I33Trn.Name = "I33Trn"
        Me.I33Trn.ReadOnly = True
        Me.I33Trn.ToolTipText = "Codigo de Operacion o Transaccion"
        Me.I33Trn.Width = 40
        '
        'I33Ven
        '
        Me.I33Ven.DataPropertyName = "I33Ven"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I33Ven.DefaultCellStyle = DataGridViewCellStyle12
        Me.I33Ven.HeaderText = "Vend."
        Me.I33Ven.Name = "I33Ven"
        Me.I33Ven.ReadOnly = True
        Me.I33Ven.ToolTipText = "Codigo del Vendedor"
        Me.I33Ven.Width = 50
        '
        'I33Itm
        '
        Me.I33Itm.DataPropertyName = "I33Itm"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.I33Itm.DefaultCellStyle = DataGridViewCellStyle13
        Me.I33Itm.HeaderText = "Items"
        Me.I33Itm.Name = "I33Itm"
        Me.I33Itm.ReadOnly = True
        Me.I33Itm.Width = 50
        '
        'I33Sub
        '
        Me.I33Sub.DataPropertyName = "I33Sub"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I33Sub.DefaultCellStyle = DataGridViewCellStyle14
        Me.I33Sub.HeaderText = "Monto Bruto Bs."
        Me.I33Sub.Name = "I33Sub"
        Me.I33Sub.ReadOnly = True
        Me.I33Sub.Width = 130
        '
        'I33Net
        '
        Me.I33Net.DataPropertyName = "I33Net"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I33Net.DefaultCellStyle = DataGridViewCellStyle15
        Me.I33Net.HeaderText = "Monto Neto Bs."
        Me.I33Net.Name = "I33Net"
        Me.I33Net.ReadOnly = True
        Me.I33Net.ToolTipText = "Monto Facturado en Bs."
        Me.I33Net.Width = 130
        '
        'I33SubD
        '
        Me.I33SubD.DataPropertyName = "I33SubD"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I33SubD.DefaultCellStyle = DataGridViewCellStyle16
        Me.I33SubD.HeaderText = "Monto Bruto USD"
        Me.I33SubD.Name = "I33SubD"
        Me.I33SubD.ReadOnly = True
        Me.I33SubD.Visible = False
        Me.I33SubD.Width = 130
        '
        'I33NetD
        '
        Me.I33NetD.DataPropertyName = "I33NetD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I33NetD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I33NetD.HeaderText = "Monto Neto USD"
        Me.I33NetD.Name = "I33NetD"
        Me.I33NetD.ReadOnly = True
        Me.I33NetD.ToolTipText = "Monto Facturado en US$"
        Me.I33NetD.Visible = False
        Me.I33NetD.Width = 130
        '
        'BtnDoc
        '
        Me.BtnDoc.DataPropertyName = "BtnDoc"
        Me.BtnDoc.HeaderText = ""
        Me.BtnDoc.Name = "BtnDoc"
        Me.BtnDoc.ReadOnly = True
        Me.BtnDoc.Text = "Doc."
        Me.BtnDoc.UseColumnTextForButtonValue = True
        Me.BtnDoc.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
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
        Me.BtnSalir.Location = New System.Drawing.Point(1162, 41)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 39
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(138, 63)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(543, 24)
        Me.LblCia.TabIndex = 238
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(432, 96)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(30, 20)
        Me.TxtAge.TabIndex = 12
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(138, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(543, 24)
        Me.Label1.TabIndex = 237
        Me.Label1.Text = "Documentos de VENTA  de Productos y Servicios"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Checked = True
        Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(141, 14)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(108, 19)
        Me.CBUsd.TabIndex = 30
        Me.CBUsd.Text = "Mostrar USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'LblTotNet
        '
        Me.LblTotNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotNet.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotNet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotNet.Location = New System.Drawing.Point(1019, 94)
        Me.LblTotNet.Name = "LblTotNet"
        Me.LblTotNet.Size = New System.Drawing.Size(125, 23)
        Me.LblTotNet.TabIndex = 247
        Me.LblTotNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtDiv
        '
        Me.TxtDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDiv.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(467, 96)
        Me.TxtDiv.MaxLength = 1
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(30, 20)
        Me.TxtDiv.TabIndex = 13
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTotBru
        '
        Me.LblTotBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotBru.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotBru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotBru.Location = New System.Drawing.Point(886, 93)
        Me.LblTotBru.Name = "LblTotBru"
        Me.LblTotBru.Size = New System.Drawing.Size(125, 23)
        Me.LblTotBru.TabIndex = 249
        Me.LblTotBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtVen
        '
        Me.TxtVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtVen.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVen.Location = New System.Drawing.Point(783, 96)
        Me.TxtVen.MaxLength = 5
        Me.TxtVen.Name = "TxtVen"
        Me.TxtVen.Size = New System.Drawing.Size(50, 20)
        Me.TxtVen.TabIndex = 18
        Me.TxtVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.Color.DarkGray
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(990, 41)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(80, 40)
        Me.BtnPrint.TabIndex = 37
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'In3306a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 751)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.TxtVen)
        Me.Controls.Add(Me.LblTotBru)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.LblTotNet)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.TxtTrn)
        Me.Controls.Add(Me.TxtAut)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.TxtQue)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv33)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3306a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3306a"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGInv33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtTrn As System.Windows.Forms.TextBox
    Friend WithEvents TxtAut As System.Windows.Forms.TextBox
    Friend WithEvents DateDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtDoc As System.Windows.Forms.TextBox
    Friend WithEvents TxtQue As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Public WithEvents DGInv33 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CBUsd As System.Windows.Forms.CheckBox
    Friend WithEvents LblTotNet As System.Windows.Forms.Label
    Friend WithEvents TxtDiv As System.Windows.Forms.TextBox
    Friend WithEvents LblTotBru As System.Windows.Forms.Label
    Friend WithEvents TxtVen As System.Windows.Forms.TextBox
    Friend WithEvents I33IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Naml As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Div As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Ven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Itm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Sub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33SubD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I33NetD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDoc As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
End Class
