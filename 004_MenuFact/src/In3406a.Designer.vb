<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3406a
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3406a))
        Me.DgInv34 = New System.Windows.Forms.DataGridView()
        Me.I34IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Ider1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Bru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34BruD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CotD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34IMT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34ImtD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosNetB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosNetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDoc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblPrdNam = New System.Windows.Forms.Label()
        Me.LblCodFab = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.TxtTrn = New System.Windows.Forms.TextBox()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBDolar = New System.Windows.Forms.CheckBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.RadioB1 = New System.Windows.Forms.RadioButton()
        Me.RadioB2 = New System.Windows.Forms.RadioButton()
        Me.RadioB3 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CBFechas = New System.Windows.Forms.CheckBox()
        Me.PanelFechas = New System.Windows.Forms.Panel()
        Me.CBCosto_Tot = New System.Windows.Forms.CheckBox()
        Me.TxtNet = New System.Windows.Forms.Label()
        Me.TxtIva = New System.Windows.Forms.Label()
        Me.TxtBru = New System.Windows.Forms.Label()
        Me.TxtCan = New System.Windows.Forms.Label()
        Me.TxtCodPrd = New System.Windows.Forms.Label()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.CBCosto_Uni = New System.Windows.Forms.CheckBox()
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PanelFechas.SuspendLayout()
        Me.SuspendLayout()
        '
        'DgInv34
        '
        Me.DgInv34.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DgInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv34.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgInv34.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34IdeR, Me.I34Ider1, Me.I34Age, Me.I34Feh, Me.I34Doc, Me.I34Can, Me.I34Clt, Me.C01Nam, Me.I34Cos, Me.I34CosD, Me.I34Bru, Me.I34BruD, Me.I34Imv, Me.I34ImvD, Me.I34Net, Me.I34NetD, Me.I34Cot, Me.I34CotD, Me.I34IMT, Me.I34ImtD, Me.I34CosNetB, Me.I34CosNetD, Me.I34Trn, Me.I05Nom, Me.BtnDoc})
        Me.DgInv34.Location = New System.Drawing.Point(20, 148)
        Me.DgInv34.Name = "DgInv34"
        Me.DgInv34.RowHeadersWidth = 21
        Me.DgInv34.RowTemplate.Height = 24
        Me.DgInv34.Size = New System.Drawing.Size(1240, 545)
        Me.DgInv34.TabIndex = 21
        '
        'I34IdeR
        '
        Me.I34IdeR.DataPropertyName = "I34IdeR"
        Me.I34IdeR.HeaderText = "Ide.H"
        Me.I34IdeR.Name = "I34IdeR"
        Me.I34IdeR.Visible = False
        '
        'I34Ider1
        '
        Me.I34Ider1.DataPropertyName = "I34Ider1"
        Me.I34Ider1.HeaderText = "Ide.M"
        Me.I34Ider1.Name = "I34Ider1"
        Me.I34Ider1.Visible = False
        '
        'I34Age
        '
        Me.I34Age.DataPropertyName = "I34Age"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.I34Age.DefaultCellStyle = DataGridViewCellStyle3
        Me.I34Age.HeaderText = "Age."
        Me.I34Age.Name = "I34Age"
        Me.I34Age.Width = 40
        '
        'I34Feh
        '
        Me.I34Feh.DataPropertyName = "I34Feh"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Feh.DefaultCellStyle = DataGridViewCellStyle4
        Me.I34Feh.HeaderText = "Fecha"
        Me.I34Feh.Name = "I34Feh"
        Me.I34Feh.Width = 70
        '
        'I34Doc
        '
        Me.I34Doc.DataPropertyName = "I34Doc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Doc.DefaultCellStyle = DataGridViewCellStyle5
        Me.I34Doc.HeaderText = "Docmto."
        Me.I34Doc.Name = "I34Doc"
        Me.I34Doc.ToolTipText = "Numero de Documento"
        Me.I34Doc.Width = 60
        '
        'I34Can
        '
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle6
        Me.I34Can.HeaderText = "Cantidad"
        Me.I34Can.Name = "I34Can"
        Me.I34Can.Width = 60
        '
        'I34Clt
        '
        Me.I34Clt.DataPropertyName = "I34Clt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.I34Clt.DefaultCellStyle = DataGridViewCellStyle7
        Me.I34Clt.HeaderText = "Cliente"
        Me.I34Clt.Name = "I34Clt"
        Me.I34Clt.Width = 70
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle8
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ToolTipText = "Nombre del Cliente"
        Me.C01Nam.Width = 300
        '
        'I34Cos
        '
        Me.I34Cos.DataPropertyName = "I34Cos"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I34Cos.DefaultCellStyle = DataGridViewCellStyle9
        Me.I34Cos.HeaderText = "Costo Unitario Bs."
        Me.I34Cos.Name = "I34Cos"
        Me.I34Cos.ToolTipText = "Costo Unitario Real"
        Me.I34Cos.Visible = False
        Me.I34Cos.Width = 150
        '
        'I34CosD
        '
        Me.I34CosD.DataPropertyName = "I34CosD"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.I34CosD.DefaultCellStyle = DataGridViewCellStyle10
        Me.I34CosD.HeaderText = "Costo Unitario USD"
        Me.I34CosD.Name = "I34CosD"
        Me.I34CosD.ToolTipText = "Costo Unitario Real"
        Me.I34CosD.Visible = False
        Me.I34CosD.Width = 150
        '
        'I34Bru
        '
        Me.I34Bru.DataPropertyName = "I34Bru"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.I34Bru.DefaultCellStyle = DataGridViewCellStyle11
        Me.I34Bru.HeaderText = "Venta Bruta Bs."
        Me.I34Bru.Name = "I34Bru"
        Me.I34Bru.ToolTipText = "Venta Total sin IVA"
        Me.I34Bru.Width = 140
        '
        'I34BruD
        '
        Me.I34BruD.DataPropertyName = "I34BruD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I34BruD.DefaultCellStyle = DataGridViewCellStyle12
        Me.I34BruD.HeaderText = "Venta Bruta Us$"
        Me.I34BruD.Name = "I34BruD"
        Me.I34BruD.ToolTipText = "Venta Total sin IVA"
        Me.I34BruD.Visible = False
        Me.I34BruD.Width = 140
        '
        'I34Imv
        '
        Me.I34Imv.DataPropertyName = "I34Imv"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.I34Imv.DefaultCellStyle = DataGridViewCellStyle13
        Me.I34Imv.HeaderText = "I.V.A. Bs."
        Me.I34Imv.Name = "I34Imv"
        Me.I34Imv.ToolTipText = "I.V.A."
        Me.I34Imv.Width = 110
        '
        'I34ImvD
        '
        Me.I34ImvD.DataPropertyName = "I34ImvD"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I34ImvD.DefaultCellStyle = DataGridViewCellStyle14
        Me.I34ImvD.HeaderText = "I.V.A. Us$"
        Me.I34ImvD.Name = "I34ImvD"
        Me.I34ImvD.ToolTipText = "I.V.A."
        Me.I34ImvD.Visible = False
        Me.I34ImvD.Width = 110
        '
        'I34Net
        '
        Me.I34Net.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.I34Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.I34Net.DefaultCellStyle = DataGridViewCellStyle15
        Me.I34Net.HeaderText = "Venta Neta Bs."
        Me.I34Net.Name = "I34Net"
        Me.I34Net.ToolTipText = "Venta Neta Bs."
        Me.I34Net.Width = 150
        '
        'I34NetD
        '
        Me.I34NetD.DataPropertyName = "I34NetD"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I34NetD.DefaultCellStyle = DataGridViewCellStyle16
        Me.I34NetD.HeaderText = "Venta Neta US$"
        Me.I34NetD.Name = "I34NetD"
        Me.I34NetD.ToolTipText = "Venta Neta US$"
        Me.I34NetD.Visible = False
        Me.I34NetD.Width = 150
        '
        'I34Cot
        '
        Me.I34Cot.DataPropertyName = "I34Cot"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I34Cot.DefaultCellStyle = DataGridViewCellStyle17
        Me.I34Cot.HeaderText = "Costo Bruto Bs."
        Me.I34Cot.Name = "I34Cot"
        Me.I34Cot.ToolTipText = "Costo Total Bruto Bs."
        Me.I34Cot.Visible = False
        Me.I34Cot.Width = 140
        '
        'I34CotD
        '
        Me.I34CotD.DataPropertyName = "I34CotD"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I34CotD.DefaultCellStyle = DataGridViewCellStyle18
        Me.I34CotD.HeaderText = "Costo Bruto Us$"
        Me.I34CotD.Name = "I34CotD"
        Me.I34CotD.ToolTipText = "Costo Total Bruto Us$"
        Me.I34CotD.Visible = False
        Me.I34CotD.Width = 140
        '
        'I34IMT
        '
        Me.I34IMT.DataPropertyName = "I34Imt"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.I34IMT.DefaultCellStyle = DataGridViewCellStyle19
        Me.I34IMT.HeaderText = "Costo IVA Bs."
        Me.I34IMT.Name = "I34IMT"
        Me.I34IMT.Visible = False
        Me.I34IMT.Width = 110
        '
        'I34ImtD
        '
        Me.I34ImtD.DataPropertyName = "I34ImtD"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.I34ImtD.DefaultCellStyle = DataGridViewCellStyle20
        Me.I34ImtD.HeaderText = "Costo IVA Us$"
        Me.I34ImtD.Name = "I34ImtD"
        Me.I34ImtD.Visible = False
        Me.I34ImtD.Width = 110
        '
        'I34CosNetB
        '
        Me.I34CosNetB.DataPropertyName = "I34CosNetB"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.I34CosNetB.DefaultCellStyle = DataGridViewCellStyle21
        Me.I34CosNetB.HeaderText = "Costo Neto Bs."
        Me.I34CosNetB.Name = "I34CosNetB"
        Me.I34CosNetB.ToolTipText = "Costo Total Neto Bs."
        Me.I34CosNetB.Visible = False
        Me.I34CosNetB.Width = 150
        '
        'I34CosNetD
        '
        Me.I34CosNetD.DataPropertyName = "I34CosNetD"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.I34CosNetD.DefaultCellStyle = DataGridViewCellStyle22
        Me.I34CosNetD.HeaderText = "Costo Neto Us$"
        Me.I34CosNetD.Name = "I34CosNetD"
        Me.I34CosNetD.ToolTipText = "Costo Total Neto Usd"
        Me.I34CosNetD.Visible = False
        Me.I34CosNetD.Width = 150
        '
        'I34Trn
        '
        Me.I34Trn.DataPropertyName = "I34Trn"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.NullValue = Nothing
        Me.I34Trn.DefaultCellStyle = DataGridViewCellStyle23
        Me.I34Trn.HeaderText = "Trn."
        Me.I34Trn.Name = "I34Trn"
        Me.I34Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I05Nom.DataPropertyName = "I05Nom"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I05Nom.DefaultCellStyle = DataGridViewCellStyle24
        Me.I05Nom.HeaderText = "Transac."
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ToolTipText = "Descripcion de la Transaccion"
        '
        'BtnDoc
        '
        Me.BtnDoc.DataPropertyName = "BtnDoc"
        Me.BtnDoc.HeaderText = ""
        Me.BtnDoc.Name = "BtnDoc"
        Me.BtnDoc.Text = "Doc."
        Me.BtnDoc.ToolTipText = "Ver Documento"
        Me.BtnDoc.UseColumnTextForButtonValue = True
        Me.BtnDoc.Width = 40
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1083, 40)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(76, 50)
        Me.BtnBuscar.TabIndex = 31
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1173, 39)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(76, 50)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblPrdNam
        '
        Me.LblPrdNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblPrdNam.BackColor = System.Drawing.Color.LightGray
        Me.LblPrdNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrdNam.ForeColor = System.Drawing.Color.Maroon
        Me.LblPrdNam.Location = New System.Drawing.Point(298, 92)
        Me.LblPrdNam.Name = "LblPrdNam"
        Me.LblPrdNam.Size = New System.Drawing.Size(431, 22)
        Me.LblPrdNam.TabIndex = 113
        Me.LblPrdNam.Text = "Descripcion del Producto"
        Me.LblPrdNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodFab
        '
        Me.LblCodFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCodFab.BackColor = System.Drawing.Color.LightGray
        Me.LblCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodFab.ForeColor = System.Drawing.Color.Maroon
        Me.LblCodFab.Location = New System.Drawing.Point(174, 92)
        Me.LblCodFab.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCodFab.Name = "LblCodFab"
        Me.LblCodFab.Size = New System.Drawing.Size(123, 22)
        Me.LblCodFab.TabIndex = 104
        Me.LblCodFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(72, 38)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(658, 54)
        Me.LblTit.TabIndex = 98
        Me.LblTit.Text = "Consulta: Historico Detallado de Ventas y Mov. Interno"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(44, 125)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(30, 21)
        Me.TxtAge.TabIndex = 1
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrn
        '
        Me.TxtTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn.ForeColor = System.Drawing.Color.Navy
        Me.TxtTrn.Location = New System.Drawing.Point(1041, 125)
        Me.TxtTrn.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTrn.MaxLength = 3
        Me.TxtTrn.Name = "TxtTrn"
        Me.TxtTrn.Size = New System.Drawing.Size(39, 21)
        Me.TxtTrn.TabIndex = 3
        Me.TxtTrn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.ForeColor = System.Drawing.Color.Navy
        Me.TxtClt.Location = New System.Drawing.Point(277, 125)
        Me.TxtClt.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(60, 21)
        Me.TxtClt.TabIndex = 2
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 29)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 20)
        Me.Label14.TabIndex = 132
        Me.Label14.Text = "Fecha Desde:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DateDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(99, 27)
        Me.DateDesde.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateDesde.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(112, 22)
        Me.DateDesde.TabIndex = 13
        Me.DateDesde.Value = New Date(2023, 5, 12, 0, 0, 0, 0)
        '
        'DateHasta
        '
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(99, 3)
        Me.DateHasta.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.MinDate = New Date(1980, 1, 1, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(112, 22)
        Me.DateHasta.TabIndex = 15
        Me.DateHasta.Value = New Date(2023, 5, 12, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 5)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 20)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Fecha Hasta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CBDolar
        '
        Me.CBDolar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBDolar.AutoSize = True
        Me.CBDolar.Checked = True
        Me.CBDolar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBDolar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBDolar.Location = New System.Drawing.Point(75, 12)
        Me.CBDolar.Name = "CBDolar"
        Me.CBDolar.Size = New System.Drawing.Size(78, 19)
        Me.CBDolar.TabIndex = 139
        Me.CBDolar.Text = "Ver US$"
        Me.CBDolar.UseVisualStyleBackColor = True
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.Control
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1122, 123)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(128, 22)
        Me.LblCanReg.TabIndex = 140
        Me.LblCanReg.Text = "Regis.: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioB1
        '
        Me.RadioB1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioB1.Checked = True
        Me.RadioB1.Location = New System.Drawing.Point(9, 9)
        Me.RadioB1.Name = "RadioB1"
        Me.RadioB1.Size = New System.Drawing.Size(90, 17)
        Me.RadioB1.TabIndex = 141
        Me.RadioB1.TabStop = True
        Me.RadioB1.Text = "Ver todos"
        Me.RadioB1.UseVisualStyleBackColor = False
        '
        'RadioB2
        '
        Me.RadioB2.BackColor = System.Drawing.SystemColors.Control
        Me.RadioB2.Location = New System.Drawing.Point(9, 27)
        Me.RadioB2.Name = "RadioB2"
        Me.RadioB2.Size = New System.Drawing.Size(90, 17)
        Me.RadioB2.TabIndex = 142
        Me.RadioB2.Text = "Ver Mov.Inv"
        Me.RadioB2.UseVisualStyleBackColor = False
        '
        'RadioB3
        '
        Me.RadioB3.BackColor = System.Drawing.SystemColors.Control
        Me.RadioB3.Location = New System.Drawing.Point(9, 46)
        Me.RadioB3.Name = "RadioB3"
        Me.RadioB3.Size = New System.Drawing.Size(90, 17)
        Me.RadioB3.TabIndex = 143
        Me.RadioB3.Text = "Ver Ventas"
        Me.RadioB3.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RadioB1)
        Me.Panel1.Controls.Add(Me.RadioB3)
        Me.Panel1.Controls.Add(Me.RadioB2)
        Me.Panel1.Location = New System.Drawing.Point(736, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(115, 74)
        Me.Panel1.TabIndex = 144
        '
        'CBFechas
        '
        Me.CBFechas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBFechas.AutoSize = True
        Me.CBFechas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBFechas.Location = New System.Drawing.Point(857, 99)
        Me.CBFechas.Name = "CBFechas"
        Me.CBFechas.Size = New System.Drawing.Size(122, 19)
        Me.CBFechas.TabIndex = 145
        Me.CBFechas.Text = "Ignorar Fechas"
        Me.CBFechas.UseVisualStyleBackColor = True
        '
        'PanelFechas
        '
        Me.PanelFechas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelFechas.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelFechas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelFechas.Controls.Add(Me.Label2)
        Me.PanelFechas.Controls.Add(Me.DateHasta)
        Me.PanelFechas.Controls.Add(Me.DateDesde)
        Me.PanelFechas.Controls.Add(Me.Label14)
        Me.PanelFechas.Location = New System.Drawing.Point(854, 38)
        Me.PanelFechas.Name = "PanelFechas"
        Me.PanelFechas.Size = New System.Drawing.Size(219, 58)
        Me.PanelFechas.TabIndex = 146
        '
        'CBCosto_Tot
        '
        Me.CBCosto_Tot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBCosto_Tot.AutoSize = True
        Me.CBCosto_Tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCosto_Tot.Location = New System.Drawing.Point(379, 12)
        Me.CBCosto_Tot.Name = "CBCosto_Tot"
        Me.CBCosto_Tot.Size = New System.Drawing.Size(133, 19)
        Me.CBCosto_Tot.TabIndex = 147
        Me.CBCosto_Tot.Text = "Ver COSTO Total"
        Me.CBCosto_Tot.UseVisualStyleBackColor = True
        '
        'TxtNet
        '
        Me.TxtNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNet.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.Location = New System.Drawing.Point(890, 125)
        Me.TxtNet.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.Size = New System.Drawing.Size(147, 22)
        Me.TxtNet.TabIndex = 148
        Me.TxtNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtIva
        '
        Me.TxtIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIva.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIva.Location = New System.Drawing.Point(783, 125)
        Me.TxtIva.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxtIva.Name = "TxtIva"
        Me.TxtIva.Size = New System.Drawing.Size(103, 22)
        Me.TxtIva.TabIndex = 149
        Me.TxtIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtBru
        '
        Me.TxtBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtBru.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBru.Location = New System.Drawing.Point(640, 125)
        Me.TxtBru.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxtBru.Name = "TxtBru"
        Me.TxtBru.Size = New System.Drawing.Size(138, 22)
        Me.TxtBru.TabIndex = 150
        Me.TxtBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCan
        '
        Me.TxtCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCan.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCan.Location = New System.Drawing.Point(215, 125)
        Me.TxtCan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxtCan.Name = "TxtCan"
        Me.TxtCan.Size = New System.Drawing.Size(56, 22)
        Me.TxtCan.TabIndex = 151
        Me.TxtCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCodPrd
        '
        Me.TxtCodPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodPrd.BackColor = System.Drawing.Color.LightGray
        Me.TxtCodPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodPrd.ForeColor = System.Drawing.Color.Maroon
        Me.TxtCodPrd.Location = New System.Drawing.Point(72, 92)
        Me.TxtCodPrd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TxtCodPrd.Name = "TxtCodPrd"
        Me.TxtCodPrd.Size = New System.Drawing.Size(101, 22)
        Me.TxtCodPrd.TabIndex = 152
        Me.TxtCodPrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.ForeColor = System.Drawing.Color.Navy
        Me.TxtDoc.Location = New System.Drawing.Point(151, 125)
        Me.TxtDoc.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(60, 21)
        Me.TxtDoc.TabIndex = 153
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBCosto_Uni
        '
        Me.CBCosto_Uni.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBCosto_Uni.AutoSize = True
        Me.CBCosto_Uni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCosto_Uni.Location = New System.Drawing.Point(186, 12)
        Me.CBCosto_Uni.Name = "CBCosto_Uni"
        Me.CBCosto_Uni.Size = New System.Drawing.Size(152, 19)
        Me.CBCosto_Uni.TabIndex = 154
        Me.CBCosto_Uni.Text = "Ver COSTO Unitario"
        Me.CBCosto_Uni.UseVisualStyleBackColor = True
        '
        'In3406a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1280, 717)
        Me.Controls.Add(Me.CBCosto_Uni)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.TxtCodPrd)
        Me.Controls.Add(Me.TxtCan)
        Me.Controls.Add(Me.TxtBru)
        Me.Controls.Add(Me.TxtIva)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.CBCosto_Tot)
        Me.Controls.Add(Me.PanelFechas)
        Me.Controls.Add(Me.CBFechas)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.CBDolar)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.TxtTrn)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.DgInv34)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblPrdNam)
        Me.Controls.Add(Me.LblCodFab)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3406a - (OBTARIX) Facturacion e Inventario de Productos"
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.PanelFechas.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DgInv34 As Windows.Forms.DataGridView
    Friend WithEvents BtnBuscar As Windows.Forms.Button
    Friend WithEvents BtnSalir As Windows.Forms.Button
    Friend WithEvents LblPrdNam As Windows.Forms.Label
    Friend WithEvents LblCodFab As Windows.Forms.Label
    Friend WithEvents LblTit As Windows.Forms.Label
    Friend WithEvents TxtAge As Windows.Forms.TextBox
    Friend WithEvents TxtTrn As Windows.Forms.TextBox
    Friend WithEvents TxtClt As Windows.Forms.TextBox
    Friend WithEvents Label14 As Windows.Forms.Label
    Friend WithEvents DateDesde As Windows.Forms.DateTimePicker
    Friend WithEvents DateHasta As Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents CBDolar As Windows.Forms.CheckBox
    Friend WithEvents LblCanReg As Windows.Forms.Label
    Friend WithEvents RadioB1 As Windows.Forms.RadioButton
    Friend WithEvents RadioB2 As Windows.Forms.RadioButton
    Friend WithEvents RadioB3 As Windows.Forms.RadioButton
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents CBFechas As Windows.Forms.CheckBox
    Friend WithEvents PanelFechas As Windows.Forms.Panel
    Friend WithEvents CBCosto_Tot As Windows.Forms.CheckBox
    Friend WithEvents TxtNet As Windows.Forms.Label
    Friend WithEvents TxtIva As Windows.Forms.Label
    Friend WithEvents TxtBru As Windows.Forms.Label
    Friend WithEvents TxtCan As Windows.Forms.Label
    Friend WithEvents TxtCodPrd As Windows.Forms.Label
    Friend WithEvents TxtDoc As Windows.Forms.TextBox
    Friend WithEvents CBCosto_Uni As Windows.Forms.CheckBox
    Friend WithEvents I34IdeR As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Ider1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Age As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Feh As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Doc As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Can As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Clt As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Cos As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CosD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Bru As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34BruD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Imv As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34ImvD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Net As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34NetD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Cot As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CotD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34IMT As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34ImtD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CosNetB As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CosNetD As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Trn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDoc As Windows.Forms.DataGridViewButtonColumn
End Class
