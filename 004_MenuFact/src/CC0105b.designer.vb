<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0105b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0105b))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DGClt05 = New System.Windows.Forms.DataGridView()
        Me.C05Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Zvt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V04nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGClt04 = New System.Windows.Forms.DataGridView()
        Me.C04Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Pers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Ldc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Fel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Lpr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Apr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Cnd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04ZCb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGClt02 = New System.Windows.Forms.DataGridView()
        Me.C02Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Cd1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Cd2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Sts = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblC01Tde = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblC01Cod = New System.Windows.Forms.Label()
        Me.LblUltMod = New System.Windows.Forms.Label()
        Me.LblC01CCt = New System.Windows.Forms.Label()
        Me.LblC01Dcm = New System.Windows.Forms.Label()
        Me.LblTelf1 = New System.Windows.Forms.Label()
        Me.LblC01Sit = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblFehInc = New System.Windows.Forms.Label()
        Me.LblIde = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblDireccion = New System.Windows.Forms.Label()
        Me.LblEdoPob = New System.Windows.Forms.Label()
        Me.CmdSalir = New System.Windows.Forms.Button()
        Me.LblC01Mail = New System.Windows.Forms.Label()
        CType(Me.DGClt05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGClt04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGClt02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(558, 482)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(450, 20)
        Me.Label6.TabIndex = 379
        Me.Label6.Text = "Datos de Accionistas"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(77, 482)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(450, 20)
        Me.Label4.TabIndex = 378
        Me.Label4.Text = "Zonas de Venta por Cia. Div."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(79, 365)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(930, 20)
        Me.Label3.TabIndex = 377
        Me.Label3.Text = "Compañias Asociadas a este cliente"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGClt05
        '
        Me.DGClt05.AllowUserToAddRows = False
        Me.DGClt05.AllowUserToDeleteRows = False
        Me.DGClt05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt05.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DGClt05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05Cia, Me.C05Tip, Me.C05Zvt, Me.V04nam})
        Me.DGClt05.Location = New System.Drawing.Point(77, 503)
        Me.DGClt05.Name = "DGClt05"
        Me.DGClt05.Size = New System.Drawing.Size(450, 90)
        Me.DGClt05.TabIndex = 376
        '
        'C05Cia
        '
        Me.C05Cia.DataPropertyName = "C05Cia"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Cia.DefaultCellStyle = DataGridViewCellStyle1
        Me.C05Cia.HeaderText = "Cia"
        Me.C05Cia.Name = "C05Cia"
        Me.C05Cia.Width = 40
        '
        'C05Tip
        '
        Me.C05Tip.DataPropertyName = "C05Tip"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Tip.DefaultCellStyle = DataGridViewCellStyle2
        Me.C05Tip.HeaderText = "Div"
        Me.C05Tip.Name = "C05Tip"
        Me.C05Tip.Width = 40
        '
        'C05Zvt
        '
        Me.C05Zvt.DataPropertyName = "C05Zvt"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C05Zvt.DefaultCellStyle = DataGridViewCellStyle3
        Me.C05Zvt.HeaderText = "Zona"
        Me.C05Zvt.Name = "C05Zvt"
        Me.C05Zvt.Width = 50
        '
        'V04nam
        '
        Me.V04nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.V04nam.DataPropertyName = "V04nam"
        Me.V04nam.HeaderText = "Descripcion de Zona"
        Me.V04nam.Name = "V04nam"
        '
        'DGClt04
        '
        Me.DGClt04.AllowUserToAddRows = False
        Me.DGClt04.AllowUserToDeleteRows = False
        Me.DGClt04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt04.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DGClt04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C04Cia, Me.C04Age, Me.C04Pers, Me.C04Ldc, Me.C04Fel, Me.C04Lpr, Me.C04Sit, Me.C04Apr, Me.C04Cnd, Me.C04ZCb, Me.C04Tip})
        Me.DGClt04.Location = New System.Drawing.Point(77, 387)
        Me.DGClt04.Name = "DGClt04"
        Me.DGClt04.Size = New System.Drawing.Size(931, 92)
        Me.DGClt04.TabIndex = 375
        '
        'C04Cia
        '
        Me.C04Cia.DataPropertyName = "C04Cia"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Cia.DefaultCellStyle = DataGridViewCellStyle5
        Me.C04Cia.HeaderText = "Cia."
        Me.C04Cia.Name = "C04Cia"
        Me.C04Cia.Width = 40
        '
        'C04Age
        '
        Me.C04Age.DataPropertyName = "C04Age"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Age.DefaultCellStyle = DataGridViewCellStyle6
        Me.C04Age.HeaderText = "Age."
        Me.C04Age.Name = "C04Age"
        Me.C04Age.Width = 40
        '
        'C04Pers
        '
        Me.C04Pers.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C04Pers.DataPropertyName = "C04Pers"
        Me.C04Pers.HeaderText = "Persona Contacto"
        Me.C04Pers.Name = "C04Pers"
        '
        'C04Ldc
        '
        Me.C04Ldc.DataPropertyName = "C04Ldc"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        Me.C04Ldc.DefaultCellStyle = DataGridViewCellStyle7
        Me.C04Ldc.HeaderText = "Limite Cr."
        Me.C04Ldc.Name = "C04Ldc"
        '
        'C04Fel
        '
        Me.C04Fel.DataPropertyName = "C04Fel"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Fel.DefaultCellStyle = DataGridViewCellStyle8
        Me.C04Fel.HeaderText = "Fecha Cr."
        Me.C04Fel.Name = "C04Fel"
        Me.C04Fel.Width = 86
        '
        'C04Lpr
        '
        Me.C04Lpr.DataPropertyName = "C04Lpr"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Lpr.DefaultCellStyle = DataGridViewCellStyle9
        Me.C04Lpr.HeaderText = "PVP"
        Me.C04Lpr.Name = "C04Lpr"
        Me.C04Lpr.Width = 40
        '
        'C04Sit
        '
        Me.C04Sit.DataPropertyName = "C04Sit"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Sit.DefaultCellStyle = DataGridViewCellStyle10
        Me.C04Sit.HeaderText = "Sit"
        Me.C04Sit.Name = "C04Sit"
        Me.C04Sit.Width = 40
        '
        'C04Apr
        '
        Me.C04Apr.DataPropertyName = "C04Apr"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Apr.DefaultCellStyle = DataGridViewCellStyle11
        Me.C04Apr.HeaderText = "Aprobacion"
        Me.C04Apr.Name = "C04Apr"
        Me.C04Apr.Width = 80
        '
        'C04Cnd
        '
        Me.C04Cnd.DataPropertyName = "C04Cnd"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Cnd.DefaultCellStyle = DataGridViewCellStyle12
        Me.C04Cnd.HeaderText = "Condicion"
        Me.C04Cnd.Name = "C04Cnd"
        Me.C04Cnd.Width = 80
        '
        'C04ZCb
        '
        Me.C04ZCb.DataPropertyName = "C04ZCb"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C04ZCb.DefaultCellStyle = DataGridViewCellStyle13
        Me.C04ZCb.HeaderText = "Zona/C."
        Me.C04ZCb.Name = "C04ZCb"
        Me.C04ZCb.Width = 80
        '
        'C04Tip
        '
        Me.C04Tip.DataPropertyName = "C04Tip"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C04Tip.DefaultCellStyle = DataGridViewCellStyle14
        Me.C04Tip.HeaderText = "Tipo"
        Me.C04Tip.Name = "C04Tip"
        Me.C04Tip.Width = 40
        '
        'DGClt02
        '
        Me.DGClt02.AllowUserToAddRows = False
        Me.DGClt02.AllowUserToDeleteRows = False
        Me.DGClt02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt02.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DGClt02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C02Nam, Me.C02Cd1, Me.C02Cd2, Me.C02Sts})
        Me.DGClt02.Location = New System.Drawing.Point(558, 503)
        Me.DGClt02.Name = "DGClt02"
        Me.DGClt02.Size = New System.Drawing.Size(450, 90)
        Me.DGClt02.TabIndex = 374
        '
        'C02Nam
        '
        Me.C02Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C02Nam.DataPropertyName = "C02Nam"
        Me.C02Nam.HeaderText = "Nombre Accionista"
        Me.C02Nam.Name = "C02Nam"
        '
        'C02Cd1
        '
        Me.C02Cd1.DataPropertyName = "C02Cd1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02Cd1.DefaultCellStyle = DataGridViewCellStyle15
        Me.C02Cd1.HeaderText = "V/E"
        Me.C02Cd1.Name = "C02Cd1"
        Me.C02Cd1.Width = 40
        '
        'C02Cd2
        '
        Me.C02Cd2.DataPropertyName = "C02Cd2"
        Me.C02Cd2.HeaderText = "Cedula"
        Me.C02Cd2.Name = "C02Cd2"
        Me.C02Cd2.Width = 75
        '
        'C02Sts
        '
        Me.C02Sts.DataPropertyName = "C02Sts"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02Sts.DefaultCellStyle = DataGridViewCellStyle16
        Me.C02Sts.HeaderText = "Sts"
        Me.C02Sts.Name = "C02Sts"
        Me.C02Sts.Width = 40
        '
        'LblC01Tde
        '
        Me.LblC01Tde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01Tde.AutoSize = True
        Me.LblC01Tde.BackColor = System.Drawing.SystemColors.Control
        Me.LblC01Tde.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblC01Tde.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC01Tde.Location = New System.Drawing.Point(86, 318)
        Me.LblC01Tde.Name = "LblC01Tde"
        Me.LblC01Tde.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01Tde.Size = New System.Drawing.Size(244, 15)
        Me.LblC01Tde.TabIndex = 373
        Me.LblC01Tde.Text = "Tipo de Establecimiento Comercial:  "
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(86, 202)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(81, 15)
        Me.Label2.TabIndex = 372
        Me.Label2.Text = "Direccion : "
        '
        'LblC01Cod
        '
        Me.LblC01Cod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01Cod.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblC01Cod.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01Cod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC01Cod.Location = New System.Drawing.Point(230, 102)
        Me.LblC01Cod.Name = "LblC01Cod"
        Me.LblC01Cod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01Cod.Size = New System.Drawing.Size(600, 18)
        Me.LblC01Cod.TabIndex = 371
        Me.LblC01Cod.Text = "Codigo y Nombre"
        Me.LblC01Cod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUltMod
        '
        Me.LblUltMod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblUltMod.BackColor = System.Drawing.SystemColors.Control
        Me.LblUltMod.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblUltMod.Location = New System.Drawing.Point(558, 338)
        Me.LblUltMod.Name = "LblUltMod"
        Me.LblUltMod.Size = New System.Drawing.Size(448, 15)
        Me.LblUltMod.TabIndex = 370
        Me.LblUltMod.Text = "Modificado Por: "
        Me.LblUltMod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC01CCt
        '
        Me.LblC01CCt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01CCt.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblC01CCt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01CCt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC01CCt.Location = New System.Drawing.Point(229, 146)
        Me.LblC01CCt.Name = "LblC01CCt"
        Me.LblC01CCt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01CCt.Size = New System.Drawing.Size(600, 18)
        Me.LblC01CCt.TabIndex = 369
        Me.LblC01CCt.Text = "Cliente Matriz: "
        '
        'LblC01Dcm
        '
        Me.LblC01Dcm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01Dcm.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblC01Dcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01Dcm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC01Dcm.Location = New System.Drawing.Point(230, 124)
        Me.LblC01Dcm.Name = "LblC01Dcm"
        Me.LblC01Dcm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01Dcm.Size = New System.Drawing.Size(600, 18)
        Me.LblC01Dcm.TabIndex = 368
        Me.LblC01Dcm.Text = "Denominacion Comercial: "
        Me.LblC01Dcm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTelf1
        '
        Me.LblTelf1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTelf1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTelf1.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblTelf1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTelf1.Location = New System.Drawing.Point(230, 242)
        Me.LblTelf1.Name = "LblTelf1"
        Me.LblTelf1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTelf1.Size = New System.Drawing.Size(600, 18)
        Me.LblTelf1.TabIndex = 367
        Me.LblTelf1.Text = "Telefono: "
        Me.LblTelf1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC01Sit
        '
        Me.LblC01Sit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01Sit.BackColor = System.Drawing.Color.Maroon
        Me.LblC01Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01Sit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC01Sit.Location = New System.Drawing.Point(864, 102)
        Me.LblC01Sit.Name = "LblC01Sit"
        Me.LblC01Sit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01Sit.Size = New System.Drawing.Size(140, 20)
        Me.LblC01Sit.TabIndex = 358
        Me.LblC01Sit.Text = "Situacion"
        Me.LblC01Sit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(79, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(844, 34)
        Me.Label5.TabIndex = 366
        Me.Label5.Text = "Consulta de Clientes"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatus
        '
        Me.LblStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblStatus.AutoSize = True
        Me.LblStatus.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.Location = New System.Drawing.Point(86, 338)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(163, 15)
        Me.LblStatus.TabIndex = 365
        Me.LblStatus.Text = "Tipo de Contribuyente:   "
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblFehInc
        '
        Me.LblFehInc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehInc.BackColor = System.Drawing.SystemColors.Control
        Me.LblFehInc.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehInc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFehInc.Location = New System.Drawing.Point(676, 318)
        Me.LblFehInc.Name = "LblFehInc"
        Me.LblFehInc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblFehInc.Size = New System.Drawing.Size(330, 15)
        Me.LblFehInc.TabIndex = 364
        Me.LblFehInc.Text = "Incorporado el: "
        Me.LblFehInc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblIde
        '
        Me.LblIde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIde.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblIde.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblIde.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblIde.Location = New System.Drawing.Point(230, 262)
        Me.LblIde.Name = "LblIde"
        Me.LblIde.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblIde.Size = New System.Drawing.Size(600, 18)
        Me.LblIde.TabIndex = 363
        Me.LblIde.Text = "N° de R.I.F.: "
        Me.LblIde.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodigo
        '
        Me.LblCodigo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCodigo.AutoSize = True
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(84, 102)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(139, 16)
        Me.LblCodigo.TabIndex = 362
        Me.LblCodigo.Text = "Código de Cliente :"
        Me.LblCodigo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(79, 173)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(930, 20)
        Me.Label1.TabIndex = 361
        Me.Label1.Text = "U B I C A C I O N  y  D O C U M E N T O S"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDireccion
        '
        Me.LblDireccion.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDireccion.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDireccion.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDireccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDireccion.Location = New System.Drawing.Point(230, 202)
        Me.LblDireccion.Name = "LblDireccion"
        Me.LblDireccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblDireccion.Size = New System.Drawing.Size(600, 18)
        Me.LblDireccion.TabIndex = 359
        Me.LblDireccion.Text = "Direccion : "
        Me.LblDireccion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblEdoPob
        '
        Me.LblEdoPob.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblEdoPob.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblEdoPob.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblEdoPob.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEdoPob.Location = New System.Drawing.Point(230, 222)
        Me.LblEdoPob.Name = "LblEdoPob"
        Me.LblEdoPob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblEdoPob.Size = New System.Drawing.Size(600, 18)
        Me.LblEdoPob.TabIndex = 360
        Me.LblEdoPob.Text = "Estado y Poblacion"
        Me.LblEdoPob.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmdSalir
        '
        Me.CmdSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CmdSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.CmdSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.CmdSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CmdSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CmdSalir.Location = New System.Drawing.Point(929, 53)
        Me.CmdSalir.Name = "CmdSalir"
        Me.CmdSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSalir.Size = New System.Drawing.Size(80, 36)
        Me.CmdSalir.TabIndex = 357
        Me.CmdSalir.UseVisualStyleBackColor = False
        '
        'LblC01Mail
        '
        Me.LblC01Mail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01Mail.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblC01Mail.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!)
        Me.LblC01Mail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC01Mail.Location = New System.Drawing.Point(230, 282)
        Me.LblC01Mail.Name = "LblC01Mail"
        Me.LblC01Mail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01Mail.Size = New System.Drawing.Size(600, 18)
        Me.LblC01Mail.TabIndex = 380
        Me.LblC01Mail.Text = "EMail: "
        Me.LblC01Mail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CC0105b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.CmdSalir
        Me.ClientSize = New System.Drawing.Size(1084, 661)
        Me.Controls.Add(Me.LblC01Mail)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DGClt05)
        Me.Controls.Add(Me.DGClt04)
        Me.Controls.Add(Me.DGClt02)
        Me.Controls.Add(Me.LblC01Tde)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblC01Cod)
        Me.Controls.Add(Me.LblUltMod)
        Me.Controls.Add(Me.LblC01CCt)
        Me.Controls.Add(Me.LblC01Dcm)
        Me.Controls.Add(Me.LblTelf1)
        Me.Controls.Add(Me.LblC01Sit)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.LblFehInc)
        Me.Controls.Add(Me.LblIde)
        Me.Controls.Add(Me.LblCodigo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblDireccion)
        Me.Controls.Add(Me.LblEdoPob)
        Me.Controls.Add(Me.CmdSalir)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0105b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0105b - (Sagu)"
        CType(Me.DGClt05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGClt04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGClt02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label6 As Windows.Forms.Label
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents DGClt05 As Windows.Forms.DataGridView
    Friend WithEvents DGClt04 As Windows.Forms.DataGridView
    Friend WithEvents DGClt02 As Windows.Forms.DataGridView
    Public WithEvents LblC01Tde As Windows.Forms.Label
    Public WithEvents Label2 As Windows.Forms.Label
    Public WithEvents LblC01Cod As Windows.Forms.Label
    Public WithEvents LblUltMod As Windows.Forms.Label
    Public WithEvents LblC01CCt As Windows.Forms.Label
    Public WithEvents LblC01Dcm As Windows.Forms.Label
    Public WithEvents LblTelf1 As Windows.Forms.Label
    Public WithEvents LblC01Sit As Windows.Forms.Label
    Public WithEvents Label5 As Windows.Forms.Label
    Public WithEvents LblStatus As Windows.Forms.Label
    Public WithEvents LblFehInc As Windows.Forms.Label
    Public WithEvents LblIde As Windows.Forms.Label
    Public WithEvents LblCodigo As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Public WithEvents LblDireccion As Windows.Forms.Label
    Public WithEvents LblEdoPob As Windows.Forms.Label
    Public WithEvents CmdSalir As Windows.Forms.Button
    Friend WithEvents C05Cia As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Tip As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Zvt As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V04nam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Cia As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Age As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Pers As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Ldc As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Fel As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Lpr As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Sit As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Apr As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Cnd As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04ZCb As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C04Tip As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C02Nam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C02Cd1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C02Cd2 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C02Sts As Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents LblC01Mail As Windows.Forms.Label
End Class
