<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1105a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1105a))
        Me.TxtFac = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.LblIVA = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TxtC11FEmi = New System.Windows.Forms.TextBox()
        Me.TxtC11TRN = New System.Windows.Forms.TextBox()
        Me.TxtC11Ven = New System.Windows.Forms.TextBox()
        Me.TxtC11COD = New System.Windows.Forms.TextBox()
        Me.TxtC11AGE = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgClt12 = New System.Windows.Forms.DataGridView()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12FEmi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Tasa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Caja = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Ven = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Chq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12CpbU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblTrnNam = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtC11Div = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC11FVcm = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtC11Atraso = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtC11Chq = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtC11BcoCta = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblDocu = New System.Windows.Forms.Label()
        Me.LblRojo = New System.Windows.Forms.Label()
        Me.LblIdeR = New System.Windows.Forms.Label()
        Me.LblCpb = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.LblMonUS = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC11Ped = New System.Windows.Forms.TextBox()
        Me.TxtC11Qud = New System.Windows.Forms.TextBox()
        Me.TxtSeq = New System.Windows.Forms.TextBox()
        Me.TxtQue = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnElimina = New System.Windows.Forms.Button()
        Me.BtnProximo = New System.Windows.Forms.Button()
        Me.BtnAnterior = New System.Windows.Forms.Button()
        Me.BtnCalcula = New System.Windows.Forms.Button()
        Me.LblC11Sal = New System.Windows.Forms.Label()
        Me.LblC11SalD = New System.Windows.Forms.Label()
        Me.LblC11TotD = New System.Windows.Forms.Label()
        Me.LblC11Tot = New System.Windows.Forms.Label()
        Me.LblC11MovD = New System.Windows.Forms.Label()
        Me.LblC11Mov = New System.Windows.Forms.Label()
        Me.LblC11NetD = New System.Windows.Forms.Label()
        Me.LblC11Net = New System.Windows.Forms.Label()
        Me.LblC11BruD = New System.Windows.Forms.Label()
        Me.LblC11Bru = New System.Windows.Forms.Label()
        Me.LblC11DctD = New System.Windows.Forms.Label()
        Me.LblC11Dct = New System.Windows.Forms.Label()
        Me.LblC11IsrD = New System.Windows.Forms.Label()
        Me.LblC11Isr = New System.Windows.Forms.Label()
        Me.LblC11Dic1D = New System.Windows.Forms.Label()
        Me.LblC11Dic1 = New System.Windows.Forms.Label()
        Me.LblC11AjuD = New System.Windows.Forms.Label()
        Me.LblC11Dic2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtC11Cla = New System.Windows.Forms.TextBox()
        Me.Rich11Txt = New System.Windows.Forms.RichTextBox()
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtFac
        '
        Me.TxtFac.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtFac.BackColor = System.Drawing.Color.LightGray
        Me.TxtFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFac.Location = New System.Drawing.Point(243, 159)
        Me.TxtFac.Name = "TxtFac"
        Me.TxtFac.ReadOnly = True
        Me.TxtFac.Size = New System.Drawing.Size(84, 21)
        Me.TxtFac.TabIndex = 155
        Me.TxtFac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(82, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 21)
        Me.Label5.TabIndex = 154
        Me.Label5.Text = "Factura/Docum. : "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label62.Location = New System.Drawing.Point(753, 289)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(90, 21)
        Me.Label62.TabIndex = 150
        Me.Label62.Text = "Saldo : "
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label61.Location = New System.Drawing.Point(753, 267)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(90, 21)
        Me.Label61.TabIndex = 149
        Me.Label61.Text = "Cobrado: "
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label60.Location = New System.Drawing.Point(753, 245)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(90, 21)
        Me.Label60.TabIndex = 148
        Me.Label60.Text = "Total : "
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblIVA
        '
        Me.LblIVA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIVA.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIVA.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIVA.Location = New System.Drawing.Point(753, 157)
        Me.LblIVA.Name = "LblIVA"
        Me.LblIVA.Size = New System.Drawing.Size(90, 21)
        Me.LblIVA.TabIndex = 147
        Me.LblIVA.Text = "I.V.A. : "
        Me.LblIVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label55.Location = New System.Drawing.Point(753, 179)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 21)
        Me.Label55.TabIndex = 144
        Me.Label55.Text = "Neto : "
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label54.Location = New System.Drawing.Point(753, 135)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(90, 21)
        Me.Label54.TabIndex = 143
        Me.Label54.Text = "Descuento: "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label52.Location = New System.Drawing.Point(753, 113)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 21)
        Me.Label52.TabIndex = 142
        Me.Label52.Text = "Bruto : "
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC11FEmi
        '
        Me.TxtC11FEmi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11FEmi.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11FEmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11FEmi.Location = New System.Drawing.Point(222, 251)
        Me.TxtC11FEmi.Name = "TxtC11FEmi"
        Me.TxtC11FEmi.ReadOnly = True
        Me.TxtC11FEmi.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11FEmi.TabIndex = 129
        Me.TxtC11FEmi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC11TRN
        '
        Me.TxtC11TRN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11TRN.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11TRN.Location = New System.Drawing.Point(222, 182)
        Me.TxtC11TRN.Name = "TxtC11TRN"
        Me.TxtC11TRN.ReadOnly = True
        Me.TxtC11TRN.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11TRN.TabIndex = 128
        Me.TxtC11TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC11Ven
        '
        Me.TxtC11Ven.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Ven.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Ven.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Ven.Location = New System.Drawing.Point(222, 205)
        Me.TxtC11Ven.Name = "TxtC11Ven"
        Me.TxtC11Ven.ReadOnly = True
        Me.TxtC11Ven.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11Ven.TabIndex = 127
        Me.TxtC11Ven.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC11COD
        '
        Me.TxtC11COD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11COD.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11COD.Location = New System.Drawing.Point(222, 135)
        Me.TxtC11COD.Name = "TxtC11COD"
        Me.TxtC11COD.ReadOnly = True
        Me.TxtC11COD.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11COD.TabIndex = 123
        Me.TxtC11COD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC11AGE
        '
        Me.TxtC11AGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11AGE.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11AGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11AGE.Location = New System.Drawing.Point(222, 113)
        Me.TxtC11AGE.Name = "TxtC11AGE"
        Me.TxtC11AGE.ReadOnly = True
        Me.TxtC11AGE.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11AGE.TabIndex = 121
        Me.TxtC11AGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.BackColor = System.Drawing.SystemColors.Window
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNam.Location = New System.Drawing.Point(331, 135)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(410, 21)
        Me.LblCltNam.TabIndex = 124
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(82, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 21)
        Me.Label6.TabIndex = 140
        Me.Label6.Text = "Cliente  : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.BackColor = System.Drawing.Color.LightGray
        Me.LblAgeNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAgeNam.Location = New System.Drawing.Point(331, 113)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(410, 21)
        Me.LblAgeNam.TabIndex = 122
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(82, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(138, 21)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "Sucursal o Age. : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(82, 53)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(660, 57)
        Me.LblTit.TabIndex = 130
        Me.LblTit.Text = "Documento de Cuentas por Cobrar a Clientes"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgClt12
        '
        Me.DgClt12.AllowUserToAddRows = False
        Me.DgClt12.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Gainsboro
        Me.DgClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgClt12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgClt12.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DgClt12.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Trn, Me.I05Nom, Me.C12FEmi, Me.C12Mon, Me.C12Tasa, Me.C12MonD, Me.C12Mon1, Me.C12Caja, Me.C12Ven, Me.C12Doc, Me.C12Bco, Me.C12Cta, Me.C12Chq, Me.C12CpbU, Me.BtnEli, Me.BtnVer})
        Me.DgClt12.Location = New System.Drawing.Point(44, 363)
        Me.DgClt12.Name = "DgClt12"
        Me.DgClt12.ReadOnly = True
        Me.DgClt12.RowHeadersWidth = 21
        Me.DgClt12.Size = New System.Drawing.Size(1150, 300)
        Me.DgClt12.TabIndex = 0
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12Trn.HeaderText = "Trn."
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.ReadOnly = True
        Me.C12Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Concepto / Operacion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 200
        '
        'C12FEmi
        '
        Me.C12FEmi.DataPropertyName = "C12FEmi"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12FEmi.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12FEmi.HeaderText = "Fecha"
        Me.C12FEmi.Name = "C12FEmi"
        Me.C12FEmi.ReadOnly = True
        Me.C12FEmi.Width = 90
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N2"
        Me.C12Mon.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12Mon.HeaderText = "Monto Bs."
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.ReadOnly = True
        Me.C12Mon.Width = 120
        '
        'C12Tasa
        '
        Me.C12Tasa.DataPropertyName = "C12Tasa"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C12Tasa.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12Tasa.HeaderText = "Tasa"
        Me.C12Tasa.Name = "C12Tasa"
        Me.C12Tasa.ReadOnly = True
        Me.C12Tasa.Width = 70
        '
        'C12MonD
        '
        Me.C12MonD.DataPropertyName = "C12MonD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C12MonD.DefaultCellStyle = DataGridViewCellStyle7
        Me.C12MonD.HeaderText = "Monto US$"
        Me.C12MonD.Name = "C12MonD"
        Me.C12MonD.ReadOnly = True
        Me.C12MonD.Width = 90
        '
        'C12Mon1
        '
        Me.C12Mon1.DataPropertyName = "C12Mon1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.C12Mon1.DefaultCellStyle = DataGridViewCellStyle8
        Me.C12Mon1.HeaderText = "IGTF"
        Me.C12Mon1.Name = "C12Mon1"
        Me.C12Mon1.ReadOnly = True
        Me.C12Mon1.Width = 80
        '
        'C12Caja
        '
        Me.C12Caja.DataPropertyName = "C12Caja"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Caja.DefaultCellStyle = DataGridViewCellStyle9
        Me.C12Caja.HeaderText = "Caja"
        Me.C12Caja.Name = "C12Caja"
        Me.C12Caja.ReadOnly = True
        Me.C12Caja.Width = 40
        '
        'C12Ven
        '
        Me.C12Ven.DataPropertyName = "C12Ven"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle10.Format = "N0"
        Me.C12Ven.DefaultCellStyle = DataGridViewCellStyle10
        Me.C12Ven.HeaderText = "Cobr."
        Me.C12Ven.Name = "C12Ven"
        Me.C12Ven.ReadOnly = True
        Me.C12Ven.Visible = False
        Me.C12Ven.Width = 50
        '
        'C12Doc
        '
        Me.C12Doc.DataPropertyName = "C12Doc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C12Doc.DefaultCellStyle = DataGridViewCellStyle11
        Me.C12Doc.HeaderText = "Docmto."
        Me.C12Doc.Name = "C12Doc"
        Me.C12Doc.ReadOnly = True
        Me.C12Doc.Width = 60
        '
        'C12Bco
        '
        Me.C12Bco.DataPropertyName = "C12Bco"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Bco.DefaultCellStyle = DataGridViewCellStyle12
        Me.C12Bco.HeaderText = "Bco."
        Me.C12Bco.Name = "C12Bco"
        Me.C12Bco.ReadOnly = True
        Me.C12Bco.Width = 40
        '
        'C12Cta
        '
        Me.C12Cta.DataPropertyName = "C12Cta"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Cta.DefaultCellStyle = DataGridViewCellStyle13
        Me.C12Cta.HeaderText = "Cta."
        Me.C12Cta.Name = "C12Cta"
        Me.C12Cta.ReadOnly = True
        Me.C12Cta.ToolTipText = "Numero de Cuenta de Banco"
        Me.C12Cta.Width = 40
        '
        'C12Chq
        '
        Me.C12Chq.DataPropertyName = "C12Chq"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.C12Chq.DefaultCellStyle = DataGridViewCellStyle14
        Me.C12Chq.HeaderText = "Nro./Ref."
        Me.C12Chq.Name = "C12Chq"
        Me.C12Chq.ReadOnly = True
        Me.C12Chq.Width = 70
        '
        'C12CpbU
        '
        Me.C12CpbU.DataPropertyName = "C12CpbU"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.NullValue = Nothing
        Me.C12CpbU.DefaultCellStyle = DataGridViewCellStyle15
        Me.C12CpbU.HeaderText = "Comprobante"
        Me.C12CpbU.Name = "C12CpbU"
        Me.C12CpbU.ReadOnly = True
        Me.C12CpbU.Width = 90
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 35
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(82, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 21)
        Me.Label2.TabIndex = 156
        Me.Label2.Text = "Transaccion : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrnNam
        '
        Me.LblTrnNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrnNam.BackColor = System.Drawing.Color.LightGray
        Me.LblTrnNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTrnNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(331, 182)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(410, 21)
        Me.LblTrnNam.TabIndex = 157
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(82, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 21)
        Me.Label7.TabIndex = 158
        Me.Label7.Text = "Vendedor : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVenNam
        '
        Me.LblVenNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVenNam.BackColor = System.Drawing.Color.LightGray
        Me.LblVenNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVenNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(331, 205)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(410, 21)
        Me.LblVenNam.TabIndex = 159
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(82, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(138, 21)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "Division : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC11Div
        '
        Me.TxtC11Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Div.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Div.Location = New System.Drawing.Point(222, 228)
        Me.TxtC11Div.Name = "TxtC11Div"
        Me.TxtC11Div.ReadOnly = True
        Me.TxtC11Div.Size = New System.Drawing.Size(105, 21)
        Me.TxtC11Div.TabIndex = 161
        Me.TxtC11Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(82, 251)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 21)
        Me.Label10.TabIndex = 162
        Me.Label10.Text = "Fecha Emision: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(332, 251)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 21)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "Fecha Vencimiento:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC11FVcm
        '
        Me.TxtC11FVcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11FVcm.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11FVcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11FVcm.Location = New System.Drawing.Point(463, 251)
        Me.TxtC11FVcm.Name = "TxtC11FVcm"
        Me.TxtC11FVcm.ReadOnly = True
        Me.TxtC11FVcm.Size = New System.Drawing.Size(94, 21)
        Me.TxtC11FVcm.TabIndex = 163
        Me.TxtC11FVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(566, 251)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 21)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "Dias Atraso:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC11Atraso
        '
        Me.TxtC11Atraso.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Atraso.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Atraso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Atraso.Location = New System.Drawing.Point(655, 250)
        Me.TxtC11Atraso.Name = "TxtC11Atraso"
        Me.TxtC11Atraso.ReadOnly = True
        Me.TxtC11Atraso.Size = New System.Drawing.Size(86, 21)
        Me.TxtC11Atraso.TabIndex = 165
        Me.TxtC11Atraso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(566, 228)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 21)
        Me.Label13.TabIndex = 170
        Me.Label13.Text = "Nro. Ref.:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC11Chq
        '
        Me.TxtC11Chq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Chq.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Chq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Chq.Location = New System.Drawing.Point(655, 227)
        Me.TxtC11Chq.Name = "TxtC11Chq"
        Me.TxtC11Chq.ReadOnly = True
        Me.TxtC11Chq.Size = New System.Drawing.Size(86, 21)
        Me.TxtC11Chq.TabIndex = 169
        Me.TxtC11Chq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AccessibleRole = System.Windows.Forms.AccessibleRole.IpAddress
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(332, 228)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 21)
        Me.Label14.TabIndex = 168
        Me.Label14.Text = "Banco - Cuenta :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC11BcoCta
        '
        Me.TxtC11BcoCta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11BcoCta.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11BcoCta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11BcoCta.Location = New System.Drawing.Point(463, 228)
        Me.TxtC11BcoCta.Name = "TxtC11BcoCta"
        Me.TxtC11BcoCta.ReadOnly = True
        Me.TxtC11BcoCta.Size = New System.Drawing.Size(94, 21)
        Me.TxtC11BcoCta.TabIndex = 167
        Me.TxtC11BcoCta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(82, 340)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1048, 21)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = "Detalle de la Cobranza"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDocu
        '
        Me.LblDocu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDocu.BackColor = System.Drawing.Color.LightGray
        Me.LblDocu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDocu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocu.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDocu.Location = New System.Drawing.Point(386, 159)
        Me.LblDocu.Name = "LblDocu"
        Me.LblDocu.Size = New System.Drawing.Size(232, 21)
        Me.LblDocu.TabIndex = 172
        Me.LblDocu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRojo
        '
        Me.LblRojo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRojo.BackColor = System.Drawing.SystemColors.Window
        Me.LblRojo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRojo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRojo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblRojo.Location = New System.Drawing.Point(207, 28)
        Me.LblRojo.Name = "LblRojo"
        Me.LblRojo.Size = New System.Drawing.Size(250, 21)
        Me.LblRojo.TabIndex = 173
        Me.LblRojo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIdeR
        '
        Me.LblIdeR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIdeR.BackColor = System.Drawing.Color.Maroon
        Me.LblIdeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblIdeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdeR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIdeR.Location = New System.Drawing.Point(85, 28)
        Me.LblIdeR.Name = "LblIdeR"
        Me.LblIdeR.Size = New System.Drawing.Size(119, 21)
        Me.LblIdeR.TabIndex = 174
        Me.LblIdeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCpb
        '
        Me.LblCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCpb.BackColor = System.Drawing.SystemColors.Window
        Me.LblCpb.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCpb.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCpb.Location = New System.Drawing.Point(460, 28)
        Me.LblCpb.Name = "LblCpb"
        Me.LblCpb.Size = New System.Drawing.Size(280, 21)
        Me.LblCpb.TabIndex = 176
        Me.LblCpb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(753, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 21)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "I.G.T. F.: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMonBs
        '
        Me.LblMonBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonBs.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMonBs.Location = New System.Drawing.Point(845, 92)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(150, 19)
        Me.LblMonBs.TabIndex = 186
        Me.LblMonBs.Text = "Monto en Bs. "
        Me.LblMonBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonUS
        '
        Me.LblMonUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonUS.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblMonUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonUS.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMonUS.Location = New System.Drawing.Point(1000, 92)
        Me.LblMonUS.Name = "LblMonUS"
        Me.LblMonUS.Size = New System.Drawing.Size(130, 19)
        Me.LblMonUS.TabIndex = 187
        Me.LblMonUS.Text = "Tasa:"
        Me.LblMonUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(753, 223)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 21)
        Me.Label4.TabIndex = 190
        Me.Label4.Text = "Ajustes: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC11Ped
        '
        Me.TxtC11Ped.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Ped.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Ped.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Ped.Location = New System.Drawing.Point(654, 159)
        Me.TxtC11Ped.Name = "TxtC11Ped"
        Me.TxtC11Ped.ReadOnly = True
        Me.TxtC11Ped.Size = New System.Drawing.Size(86, 21)
        Me.TxtC11Ped.TabIndex = 192
        Me.TxtC11Ped.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC11Qud
        '
        Me.TxtC11Qud.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Qud.BackColor = System.Drawing.Color.LightGray
        Me.TxtC11Qud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Qud.Location = New System.Drawing.Point(621, 159)
        Me.TxtC11Qud.Name = "TxtC11Qud"
        Me.TxtC11Qud.ReadOnly = True
        Me.TxtC11Qud.Size = New System.Drawing.Size(30, 21)
        Me.TxtC11Qud.TabIndex = 193
        Me.TxtC11Qud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSeq
        '
        Me.TxtSeq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSeq.BackColor = System.Drawing.Color.LightGray
        Me.TxtSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSeq.Location = New System.Drawing.Point(331, 159)
        Me.TxtSeq.Name = "TxtSeq"
        Me.TxtSeq.ReadOnly = True
        Me.TxtSeq.Size = New System.Drawing.Size(51, 21)
        Me.TxtSeq.TabIndex = 194
        Me.TxtSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtQue
        '
        Me.TxtQue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtQue.BackColor = System.Drawing.Color.LightGray
        Me.TxtQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQue.Location = New System.Drawing.Point(222, 159)
        Me.TxtQue.Name = "TxtQue"
        Me.TxtQue.ReadOnly = True
        Me.TxtQue.Size = New System.Drawing.Size(19, 21)
        Me.TxtQue.TabIndex = 195
        Me.TxtQue.TabStop = False
        Me.TxtQue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1069, 48)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 40)
        Me.BtnSalir.TabIndex = 161
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnElimina
        '
        Me.BtnElimina.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnElimina.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnElimina.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnElimina.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnElimina.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnElimina.Location = New System.Drawing.Point(945, 48)
        Me.BtnElimina.Name = "BtnElimina"
        Me.BtnElimina.Size = New System.Drawing.Size(50, 40)
        Me.BtnElimina.TabIndex = 155
        Me.BtnElimina.UseVisualStyleBackColor = False
        Me.BtnElimina.Visible = False
        '
        'BtnProximo
        '
        Me.BtnProximo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnProximo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnProximo.BackgroundImage = My.Resources.Resources.Forward
        Me.BtnProximo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnProximo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnProximo.Location = New System.Drawing.Point(893, 48)
        Me.BtnProximo.Name = "BtnProximo"
        Me.BtnProximo.Size = New System.Drawing.Size(50, 40)
        Me.BtnProximo.TabIndex = 152
        Me.BtnProximo.UseVisualStyleBackColor = False
        '
        'BtnAnterior
        '
        Me.BtnAnterior.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAnterior.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnAnterior.BackgroundImage = My.Resources.Resources.Back
        Me.BtnAnterior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnterior.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAnterior.Location = New System.Drawing.Point(840, 48)
        Me.BtnAnterior.Name = "BtnAnterior"
        Me.BtnAnterior.Size = New System.Drawing.Size(50, 40)
        Me.BtnAnterior.TabIndex = 151
        Me.BtnAnterior.UseVisualStyleBackColor = False
        '
        'BtnCalcula
        '
        Me.BtnCalcula.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCalcula.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnCalcula.BackgroundImage = My.Resources.Resources.HP_Control
        Me.BtnCalcula.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCalcula.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCalcula.Location = New System.Drawing.Point(1000, 48)
        Me.BtnCalcula.Name = "BtnCalcula"
        Me.BtnCalcula.Size = New System.Drawing.Size(60, 40)
        Me.BtnCalcula.TabIndex = 157
        Me.BtnCalcula.UseVisualStyleBackColor = False
        '
        'LblC11Sal
        '
        Me.LblC11Sal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Sal.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11Sal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Sal.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11Sal.Location = New System.Drawing.Point(845, 290)
        Me.LblC11Sal.Name = "LblC11Sal"
        Me.LblC11Sal.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Sal.TabIndex = 197
        Me.LblC11Sal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11SalD
        '
        Me.LblC11SalD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11SalD.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11SalD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11SalD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11SalD.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11SalD.Location = New System.Drawing.Point(1000, 290)
        Me.LblC11SalD.Name = "LblC11SalD"
        Me.LblC11SalD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11SalD.TabIndex = 198
        Me.LblC11SalD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11TotD
        '
        Me.LblC11TotD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11TotD.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11TotD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11TotD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11TotD.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11TotD.Location = New System.Drawing.Point(1000, 246)
        Me.LblC11TotD.Name = "LblC11TotD"
        Me.LblC11TotD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11TotD.TabIndex = 200
        Me.LblC11TotD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Tot
        '
        Me.LblC11Tot.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Tot.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11Tot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Tot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Tot.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11Tot.Location = New System.Drawing.Point(845, 246)
        Me.LblC11Tot.Name = "LblC11Tot"
        Me.LblC11Tot.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Tot.TabIndex = 199
        Me.LblC11Tot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11MovD
        '
        Me.LblC11MovD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11MovD.BackColor = System.Drawing.Color.IndianRed
        Me.LblC11MovD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11MovD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11MovD.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC11MovD.Location = New System.Drawing.Point(1000, 268)
        Me.LblC11MovD.Name = "LblC11MovD"
        Me.LblC11MovD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11MovD.TabIndex = 202
        Me.LblC11MovD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Mov
        '
        Me.LblC11Mov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Mov.BackColor = System.Drawing.Color.IndianRed
        Me.LblC11Mov.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Mov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Mov.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC11Mov.Location = New System.Drawing.Point(845, 268)
        Me.LblC11Mov.Name = "LblC11Mov"
        Me.LblC11Mov.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Mov.TabIndex = 201
        Me.LblC11Mov.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11NetD
        '
        Me.LblC11NetD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11NetD.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11NetD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11NetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11NetD.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11NetD.Location = New System.Drawing.Point(1000, 180)
        Me.LblC11NetD.Name = "LblC11NetD"
        Me.LblC11NetD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11NetD.TabIndex = 204
        Me.LblC11NetD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Net
        '
        Me.LblC11Net.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Net.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblC11Net.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Net.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.LblC11Net.Location = New System.Drawing.Point(845, 180)
        Me.LblC11Net.Name = "LblC11Net"
        Me.LblC11Net.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Net.TabIndex = 203
        Me.LblC11Net.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11BruD
        '
        Me.LblC11BruD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11BruD.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11BruD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11BruD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11BruD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11BruD.Location = New System.Drawing.Point(1000, 114)
        Me.LblC11BruD.Name = "LblC11BruD"
        Me.LblC11BruD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11BruD.TabIndex = 206
        Me.LblC11BruD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Bru
        '
        Me.LblC11Bru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Bru.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Bru.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Bru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Bru.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Bru.Location = New System.Drawing.Point(845, 114)
        Me.LblC11Bru.Name = "LblC11Bru"
        Me.LblC11Bru.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Bru.TabIndex = 205
        Me.LblC11Bru.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11DctD
        '
        Me.LblC11DctD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11DctD.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11DctD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11DctD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11DctD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11DctD.Location = New System.Drawing.Point(1000, 136)
        Me.LblC11DctD.Name = "LblC11DctD"
        Me.LblC11DctD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11DctD.TabIndex = 208
        Me.LblC11DctD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Dct
        '
        Me.LblC11Dct.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Dct.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Dct.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Dct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Dct.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Dct.Location = New System.Drawing.Point(845, 136)
        Me.LblC11Dct.Name = "LblC11Dct"
        Me.LblC11Dct.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Dct.TabIndex = 207
        Me.LblC11Dct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11IsrD
        '
        Me.LblC11IsrD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11IsrD.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11IsrD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11IsrD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11IsrD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11IsrD.Location = New System.Drawing.Point(1000, 158)
        Me.LblC11IsrD.Name = "LblC11IsrD"
        Me.LblC11IsrD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11IsrD.TabIndex = 210
        Me.LblC11IsrD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Isr
        '
        Me.LblC11Isr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Isr.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Isr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Isr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Isr.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Isr.Location = New System.Drawing.Point(845, 158)
        Me.LblC11Isr.Name = "LblC11Isr"
        Me.LblC11Isr.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Isr.TabIndex = 209
        Me.LblC11Isr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Dic1D
        '
        Me.LblC11Dic1D.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Dic1D.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Dic1D.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Dic1D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Dic1D.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Dic1D.Location = New System.Drawing.Point(999, 202)
        Me.LblC11Dic1D.Name = "LblC11Dic1D"
        Me.LblC11Dic1D.Size = New System.Drawing.Size(130, 21)
        Me.LblC11Dic1D.TabIndex = 212
        Me.LblC11Dic1D.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Dic1
        '
        Me.LblC11Dic1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Dic1.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Dic1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Dic1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Dic1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Dic1.Location = New System.Drawing.Point(844, 202)
        Me.LblC11Dic1.Name = "LblC11Dic1"
        Me.LblC11Dic1.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Dic1.TabIndex = 211
        Me.LblC11Dic1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11AjuD
        '
        Me.LblC11AjuD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11AjuD.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11AjuD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11AjuD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11AjuD.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11AjuD.Location = New System.Drawing.Point(999, 224)
        Me.LblC11AjuD.Name = "LblC11AjuD"
        Me.LblC11AjuD.Size = New System.Drawing.Size(130, 21)
        Me.LblC11AjuD.TabIndex = 214
        Me.LblC11AjuD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Dic2
        '
        Me.LblC11Dic2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC11Dic2.BackColor = System.Drawing.SystemColors.Window
        Me.LblC11Dic2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC11Dic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblC11Dic2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC11Dic2.Location = New System.Drawing.Point(844, 224)
        Me.LblC11Dic2.Name = "LblC11Dic2"
        Me.LblC11Dic2.Size = New System.Drawing.Size(150, 21)
        Me.LblC11Dic2.TabIndex = 213
        Me.LblC11Dic2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(753, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 21)
        Me.Label15.TabIndex = 215
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(753, 315)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 22)
        Me.Label16.TabIndex = 217
        Me.Label16.Text = "Operador : "
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC11Cla
        '
        Me.TxtC11Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC11Cla.BackColor = System.Drawing.SystemColors.Control
        Me.TxtC11Cla.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtC11Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Cla.ForeColor = System.Drawing.Color.Black
        Me.TxtC11Cla.Location = New System.Drawing.Point(845, 320)
        Me.TxtC11Cla.Name = "TxtC11Cla"
        Me.TxtC11Cla.ReadOnly = True
        Me.TxtC11Cla.Size = New System.Drawing.Size(337, 13)
        Me.TxtC11Cla.TabIndex = 216
        Me.TxtC11Cla.Text = " "
        '
        'Rich11Txt
        '
        Me.Rich11Txt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Rich11Txt.BackColor = System.Drawing.SystemColors.Window
        Me.Rich11Txt.Location = New System.Drawing.Point(82, 277)
        Me.Rich11Txt.Name = "Rich11Txt"
        Me.Rich11Txt.ReadOnly = True
        Me.Rich11Txt.Size = New System.Drawing.Size(659, 59)
        Me.Rich11Txt.TabIndex = 218
        Me.Rich11Txt.Text = ""
        '
        'CC1105a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1232, 677)
        Me.Controls.Add(Me.Rich11Txt)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtC11Cla)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.LblC11AjuD)
        Me.Controls.Add(Me.LblC11Dic2)
        Me.Controls.Add(Me.LblC11Dic1D)
        Me.Controls.Add(Me.LblC11Dic1)
        Me.Controls.Add(Me.LblC11IsrD)
        Me.Controls.Add(Me.LblC11Isr)
        Me.Controls.Add(Me.LblC11DctD)
        Me.Controls.Add(Me.LblC11Dct)
        Me.Controls.Add(Me.LblC11BruD)
        Me.Controls.Add(Me.LblC11Bru)
        Me.Controls.Add(Me.LblC11NetD)
        Me.Controls.Add(Me.LblC11Net)
        Me.Controls.Add(Me.LblC11MovD)
        Me.Controls.Add(Me.LblC11Mov)
        Me.Controls.Add(Me.LblC11TotD)
        Me.Controls.Add(Me.LblC11Tot)
        Me.Controls.Add(Me.LblC11SalD)
        Me.Controls.Add(Me.LblC11Sal)
        Me.Controls.Add(Me.BtnCalcula)
        Me.Controls.Add(Me.BtnElimina)
        Me.Controls.Add(Me.TxtQue)
        Me.Controls.Add(Me.TxtSeq)
        Me.Controls.Add(Me.TxtC11Qud)
        Me.Controls.Add(Me.TxtC11Ped)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblMonUS)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCpb)
        Me.Controls.Add(Me.LblIdeR)
        Me.Controls.Add(Me.LblRojo)
        Me.Controls.Add(Me.LblDocu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtC11Chq)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtC11BcoCta)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtC11Atraso)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC11FVcm)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtC11Div)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblVenNam)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblTrnNam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DgClt12)
        Me.Controls.Add(Me.TxtFac)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnProximo)
        Me.Controls.Add(Me.BtnAnterior)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.LblIVA)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.TxtC11FEmi)
        Me.Controls.Add(Me.TxtC11TRN)
        Me.Controls.Add(Me.TxtC11Ven)
        Me.Controls.Add(Me.TxtC11COD)
        Me.Controls.Add(Me.TxtC11AGE)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1105a (Sagu) Cuentas x Cobrar"
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtFac As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnProximo As System.Windows.Forms.Button
    Friend WithEvents BtnAnterior As System.Windows.Forms.Button
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents LblIVA As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents TxtC11FEmi As System.Windows.Forms.TextBox
    Friend WithEvents TxtC11TRN As System.Windows.Forms.TextBox
    Friend WithEvents TxtC11Ven As System.Windows.Forms.TextBox
    Friend WithEvents TxtC11COD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC11AGE As System.Windows.Forms.TextBox
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents DgClt12 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblTrnNam As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblVenNam As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Div As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC11FVcm As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Atraso As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Chq As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtC11BcoCta As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblDocu As System.Windows.Forms.Label
    Friend WithEvents LblRojo As System.Windows.Forms.Label
    Friend WithEvents LblIdeR As System.Windows.Forms.Label
    Friend WithEvents LblCpb As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents LblMonUS As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Ped As System.Windows.Forms.TextBox
    Friend WithEvents TxtC11Qud As System.Windows.Forms.TextBox
    Friend WithEvents TxtSeq As System.Windows.Forms.TextBox
    Friend WithEvents TxtQue As System.Windows.Forms.TextBox
    Friend WithEvents BtnElimina As System.Windows.Forms.Button
    Friend WithEvents BtnCalcula As System.Windows.Forms.Button
    Friend WithEvents LblC11Sal As System.Windows.Forms.Label
    Friend WithEvents LblC11SalD As System.Windows.Forms.Label
    Friend WithEvents LblC11TotD As System.Windows.Forms.Label
    Friend WithEvents LblC11Tot As System.Windows.Forms.Label
    Friend WithEvents LblC11MovD As System.Windows.Forms.Label
    Friend WithEvents LblC11Mov As System.Windows.Forms.Label
    Friend WithEvents LblC11NetD As System.Windows.Forms.Label
    Friend WithEvents LblC11Net As System.Windows.Forms.Label
    Friend WithEvents LblC11BruD As System.Windows.Forms.Label
    Friend WithEvents LblC11Bru As System.Windows.Forms.Label
    Friend WithEvents LblC11DctD As System.Windows.Forms.Label
    Friend WithEvents LblC11Dct As System.Windows.Forms.Label
    Friend WithEvents LblC11IsrD As System.Windows.Forms.Label
    Friend WithEvents LblC11Isr As System.Windows.Forms.Label
    Friend WithEvents LblC11Dic1D As System.Windows.Forms.Label
    Friend WithEvents LblC11Dic1 As System.Windows.Forms.Label
    Friend WithEvents LblC11AjuD As System.Windows.Forms.Label
    Friend WithEvents LblC11Dic2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Cla As System.Windows.Forms.TextBox
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12FEmi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Tasa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Caja As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Ven As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Bco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Cta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Chq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12CpbU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Rich11Txt As System.Windows.Forms.RichTextBox
End Class
