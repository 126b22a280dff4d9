<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN4706a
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
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4706a))
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.DGInv47 = New System.Windows.Forms.DataGridView()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.CheckUs = New System.Windows.Forms.CheckBox()
        Me.TxtVen = New System.Windows.Forms.TextBox()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblBru = New System.Windows.Forms.Label()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.LblNet = New System.Windows.Forms.Label()
        Me.I47Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Ven = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Emi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47SubB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47SubD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47CltN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Vcm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I47Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.Location = New System.Drawing.Point(434, 87)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(60, 20)
        Me.TxtDoc.TabIndex = 2
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1129, 88)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(93, 16)
        Me.LblCanReg.TabIndex = 291
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(116, 87)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(60, 20)
        Me.TxtClt.TabIndex = 0
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGInv47
        '
        Me.DGInv47.AllowUserToAddRows = False
        Me.DGInv47.AllowUserToDeleteRows = False
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGInv47.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle30
        Me.DGInv47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv47.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGInv47.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv47.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.DGInv47.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv47.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I47Age, Me.I47Div, Me.I47Clt, Me.C01Nam, Me.I47Doc, Me.I47Ven, Me.I47Emi, Me.I47SubB, Me.I47SubD, Me.I47Imv, Me.I47ImvD, Me.I47Net, Me.I47NetD, Me.I47CltN, Me.I47Vcm, Me.I47Pag, Me.I47Trn, Me.BtnEli, Me.BtnVer, Me.BtnSel})
        Me.DGInv47.Location = New System.Drawing.Point(24, 109)
        Me.DGInv47.Name = "DGInv47"
        Me.DGInv47.ReadOnly = True
        Me.DGInv47.RowHeadersWidth = 20
        Me.DGInv47.Size = New System.Drawing.Size(1200, 552)
        Me.DGInv47.TabIndex = 5
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCia.Location = New System.Drawing.Point(50, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(588, 20)
        Me.LblCia.TabIndex = 287
        Me.LblCia.Text = " Compañia : "
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTit.Location = New System.Drawing.Point(50, 18)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(588, 33)
        Me.LblTit.TabIndex = 286
        Me.LblTit.Text = "COTIZACION DE PRODUCTOS A CLIENTES"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1034, 20)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 27
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1118, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 29
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(47, 87)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(30, 20)
        Me.TxtAge.TabIndex = 11
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDiv
        '
        Me.TxtDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDiv.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(82, 87)
        Me.TxtDiv.MaxLength = 2
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(30, 20)
        Me.TxtDiv.TabIndex = 12
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckUs
        '
        Me.CheckUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckUs.AutoSize = True
        Me.CheckUs.Checked = True
        Me.CheckUs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUs.Location = New System.Drawing.Point(721, 34)
        Me.CheckUs.Name = "CheckUs"
        Me.CheckUs.Size = New System.Drawing.Size(76, 19)
        Me.CheckUs.TabIndex = 21
        Me.CheckUs.Text = "Ver Us$"
        Me.CheckUs.UseVisualStyleBackColor = True
        '
        'TxtVen
        '
        Me.TxtVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtVen.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVen.Location = New System.Drawing.Point(498, 87)
        Me.TxtVen.MaxLength = 5
        Me.TxtVen.Name = "TxtVen"
        Me.TxtVen.Size = New System.Drawing.Size(50, 20)
        Me.TxtVen.TabIndex = 4
        Me.TxtVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnClt
        '
        Me.BtnClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnClt.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnClt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnClt.Location = New System.Drawing.Point(948, 20)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(70, 40)
        Me.BtnClt.TabIndex = 25
        Me.BtnClt.Text = "CLIENTES"
        Me.BtnClt.UseVisualStyleBackColor = False
        '
        'LblBru
        '
        Me.LblBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBru.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBru.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblBru.Location = New System.Drawing.Point(620, 87)
        Me.LblBru.Name = "LblBru"
        Me.LblBru.Size = New System.Drawing.Size(118, 20)
        Me.LblBru.TabIndex = 292
        Me.LblBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIva
        '
        Me.LblIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIva.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIva.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblIva.Location = New System.Drawing.Point(742, 87)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(98, 20)
        Me.LblIva.TabIndex = 293
        Me.LblIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNet
        '
        Me.LblNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNet.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNet.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblNet.Location = New System.Drawing.Point(843, 87)
        Me.LblNet.Name = "LblNet"
        Me.LblNet.Size = New System.Drawing.Size(118, 20)
        Me.LblNet.TabIndex = 294
        Me.LblNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I47Age
        '
        Me.I47Age.DataPropertyName = "I47Age"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Age.DefaultCellStyle = DataGridViewCellStyle32
        Me.I47Age.HeaderText = "Age."
        Me.I47Age.Name = "I47Age"
        Me.I47Age.ReadOnly = True
        Me.I47Age.Width = 35
        '
        'I47Div
        '
        Me.I47Div.DataPropertyName = "I47Div"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Div.DefaultCellStyle = DataGridViewCellStyle33
        Me.I47Div.HeaderText = "Div."
        Me.I47Div.Name = "I47Div"
        Me.I47Div.ReadOnly = True
        Me.I47Div.Width = 35
        '
        'I47Clt
        '
        Me.I47Clt.DataPropertyName = "I47Clt"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Clt.DefaultCellStyle = DataGridViewCellStyle34
        Me.I47Clt.HeaderText = "Cliente"
        Me.I47Clt.Name = "I47Clt"
        Me.I47Clt.ReadOnly = True
        Me.I47Clt.Width = 60
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle35
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.Width = 260
        '
        'I47Doc
        '
        Me.I47Doc.DataPropertyName = "I47Doc"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Doc.DefaultCellStyle = DataGridViewCellStyle36
        Me.I47Doc.HeaderText = "Documto."
        Me.I47Doc.Name = "I47Doc"
        Me.I47Doc.ReadOnly = True
        Me.I47Doc.Width = 60
        '
        'I47Ven
        '
        Me.I47Ven.DataPropertyName = "I47Ven"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Ven.DefaultCellStyle = DataGridViewCellStyle37
        Me.I47Ven.HeaderText = "Vend."
        Me.I47Ven.Name = "I47Ven"
        Me.I47Ven.ReadOnly = True
        Me.I47Ven.ToolTipText = "Vendedor"
        Me.I47Ven.Width = 55
        '
        'I47Emi
        '
        Me.I47Emi.DataPropertyName = "I47Emi"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Emi.DefaultCellStyle = DataGridViewCellStyle38
        Me.I47Emi.HeaderText = "Fecha"
        Me.I47Emi.Name = "I47Emi"
        Me.I47Emi.ReadOnly = True
        Me.I47Emi.Width = 70
        '
        'I47SubB
        '
        Me.I47SubB.DataPropertyName = "I47SubB"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        Me.I47SubB.DefaultCellStyle = DataGridViewCellStyle39
        Me.I47SubB.HeaderText = "Monto Bruto Bs."
        Me.I47SubB.Name = "I47SubB"
        Me.I47SubB.ReadOnly = True
        Me.I47SubB.Width = 120
        '
        'I47SubD
        '
        Me.I47SubD.DataPropertyName = "I47SubD"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "N2"
        Me.I47SubD.DefaultCellStyle = DataGridViewCellStyle40
        Me.I47SubD.HeaderText = "Monto Bruto Us$"
        Me.I47SubD.Name = "I47SubD"
        Me.I47SubD.ReadOnly = True
        Me.I47SubD.Visible = False
        Me.I47SubD.Width = 120
        '
        'I47Imv
        '
        Me.I47Imv.DataPropertyName = "I47Imv"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle41.Format = "N2"
        Me.I47Imv.DefaultCellStyle = DataGridViewCellStyle41
        Me.I47Imv.HeaderText = "IVA Bs."
        Me.I47Imv.Name = "I47Imv"
        Me.I47Imv.ReadOnly = True
        '
        'I47ImvD
        '
        Me.I47ImvD.DataPropertyName = "I47ImvD"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.Format = "N2"
        Me.I47ImvD.DefaultCellStyle = DataGridViewCellStyle42
        Me.I47ImvD.HeaderText = "IVA US$"
        Me.I47ImvD.Name = "I47ImvD"
        Me.I47ImvD.ReadOnly = True
        Me.I47ImvD.Visible = False
        '
        'I47Net
        '
        Me.I47Net.DataPropertyName = "I47Net"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.Format = "N2"
        Me.I47Net.DefaultCellStyle = DataGridViewCellStyle43
        Me.I47Net.HeaderText = "Monto Neto Bs."
        Me.I47Net.Name = "I47Net"
        Me.I47Net.ReadOnly = True
        Me.I47Net.Width = 120
        '
        'I47NetD
        '
        Me.I47NetD.DataPropertyName = "I47NetD"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.Format = "N2"
        Me.I47NetD.DefaultCellStyle = DataGridViewCellStyle44
        Me.I47NetD.HeaderText = "Monto Neto US"
        Me.I47NetD.Name = "I47NetD"
        Me.I47NetD.ReadOnly = True
        Me.I47NetD.Visible = False
        Me.I47NetD.Width = 120
        '
        'I47CltN
        '
        Me.I47CltN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I47CltN.DataPropertyName = "I47CltN"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I47CltN.DefaultCellStyle = DataGridViewCellStyle45
        Me.I47CltN.HeaderText = "Contacto Clt."
        Me.I47CltN.Name = "I47CltN"
        Me.I47CltN.ReadOnly = True
        Me.I47CltN.ToolTipText = "Persona Contacto"
        '
        'I47Vcm
        '
        Me.I47Vcm.DataPropertyName = "I47Vcm"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Vcm.DefaultCellStyle = DataGridViewCellStyle46
        Me.I47Vcm.HeaderText = "Vence"
        Me.I47Vcm.Name = "I47Vcm"
        Me.I47Vcm.ReadOnly = True
        Me.I47Vcm.Visible = False
        Me.I47Vcm.Width = 70
        '
        'I47Pag
        '
        Me.I47Pag.DataPropertyName = "I47Pag"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.I47Pag.DefaultCellStyle = DataGridViewCellStyle47
        Me.I47Pag.HeaderText = "Pago"
        Me.I47Pag.Name = "I47Pag"
        Me.I47Pag.ReadOnly = True
        Me.I47Pag.ToolTipText = "1:Contado, 6:Credito"
        Me.I47Pag.Visible = False
        Me.I47Pag.Width = 40
        '
        'I47Trn
        '
        Me.I47Trn.DataPropertyName = "I47Trn"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I47Trn.DefaultCellStyle = DataGridViewCellStyle48
        Me.I47Trn.HeaderText = "Trn."
        Me.I47Trn.Name = "I47Trn"
        Me.I47Trn.ReadOnly = True
        Me.I47Trn.Visible = False
        Me.I47Trn.Width = 40
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Elim."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 35
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 35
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
        'IN4706a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1244, 691)
        Me.Controls.Add(Me.LblNet)
        Me.Controls.Add(Me.LblIva)
        Me.Controls.Add(Me.LblBru)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.TxtVen)
        Me.Controls.Add(Me.CheckUs)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv47)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4706a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4706a - (Sagu)"
        CType(Me.DGInv47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtClt As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv47 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents TxtDiv As TextBox
    Friend WithEvents CheckUs As CheckBox
    Friend WithEvents TxtVen As TextBox
    Friend WithEvents BtnClt As Button
    Friend WithEvents LblBru As Label
    Friend WithEvents LblIva As Label
    Friend WithEvents LblNet As Label
    Friend WithEvents I47Age As DataGridViewTextBoxColumn
    Friend WithEvents I47Div As DataGridViewTextBoxColumn
    Friend WithEvents I47Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents I47Doc As DataGridViewTextBoxColumn
    Friend WithEvents I47Ven As DataGridViewTextBoxColumn
    Friend WithEvents I47Emi As DataGridViewTextBoxColumn
    Friend WithEvents I47SubB As DataGridViewTextBoxColumn
    Friend WithEvents I47SubD As DataGridViewTextBoxColumn
    Friend WithEvents I47Imv As DataGridViewTextBoxColumn
    Friend WithEvents I47ImvD As DataGridViewTextBoxColumn
    Friend WithEvents I47Net As DataGridViewTextBoxColumn
    Friend WithEvents I47NetD As DataGridViewTextBoxColumn
    Friend WithEvents I47CltN As DataGridViewTextBoxColumn
    Friend WithEvents I47Vcm As DataGridViewTextBoxColumn
    Friend WithEvents I47Pag As DataGridViewTextBoxColumn
    Friend WithEvents I47Trn As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
