<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1601a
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
        Me.TxtDebe = New System.Windows.Forms.TextBox()
        Me.TxtHaber = New System.Windows.Forms.TextBox()
        Me.TxtDifer = New System.Windows.Forms.TextBox()
        Me.TxtCanR = New System.Windows.Forms.TextBox()
        Me.TxtC17Ide = New System.Windows.Forms.TextBox()
        Me.DGCon17 = New System.Windows.Forms.DataGridView()
        Me.C17IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ct7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17CtaL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17IDE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17AUXL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17CdC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Nv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Nv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Nv3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Nv4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17CdCl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07NOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17fehR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Clb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtC17Orden = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateC17FehR = New System.Windows.Forms.DateTimePicker()
        Me.TxtC17Ref = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboDoH = New System.Windows.Forms.ComboBox()
        Me.TxtC17DoH = New System.Windows.Forms.TextBox()
        Me.TxtC17Mon = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtC17Nv4 = New System.Windows.Forms.TextBox()
        Me.TxtC17Nv3 = New System.Windows.Forms.TextBox()
        Me.TxtC17Nv2 = New System.Windows.Forms.TextBox()
        Me.TxtC17Nv1 = New System.Windows.Forms.TextBox()
        Me.LblCdCNam = New System.Windows.Forms.Label()
        Me.TxtC17CdC = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblAuxNam = New System.Windows.Forms.Label()
        Me.TxtC17Aux = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblCtaNam = New System.Windows.Forms.Label()
        Me.TxtC17CtaL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC17Cpt = New System.Windows.Forms.TextBox()
        Me.LblTitTip = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        CType(Me.DGCon17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtDebe
        '
        Me.TxtDebe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDebe.BackColor = System.Drawing.SystemColors.Info
        Me.TxtDebe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDebe.Location = New System.Drawing.Point(244, 559)
        Me.TxtDebe.MaxLength = 2
        Me.TxtDebe.Name = "TxtDebe"
        Me.TxtDebe.ReadOnly = True
        Me.TxtDebe.Size = New System.Drawing.Size(188, 22)
        Me.TxtDebe.TabIndex = 325
        Me.TxtDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHaber
        '
        Me.TxtHaber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtHaber.BackColor = System.Drawing.SystemColors.Info
        Me.TxtHaber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHaber.Location = New System.Drawing.Point(244, 582)
        Me.TxtHaber.MaxLength = 2
        Me.TxtHaber.Name = "TxtHaber"
        Me.TxtHaber.ReadOnly = True
        Me.TxtHaber.Size = New System.Drawing.Size(188, 22)
        Me.TxtHaber.TabIndex = 324
        Me.TxtHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDifer
        '
        Me.TxtDifer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDifer.BackColor = System.Drawing.SystemColors.Info
        Me.TxtDifer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDifer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDifer.Location = New System.Drawing.Point(51, 583)
        Me.TxtDifer.MaxLength = 2
        Me.TxtDifer.Name = "TxtDifer"
        Me.TxtDifer.ReadOnly = True
        Me.TxtDifer.Size = New System.Drawing.Size(188, 22)
        Me.TxtDifer.TabIndex = 323
        Me.TxtDifer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCanR
        '
        Me.TxtCanR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanR.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCanR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCanR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanR.Location = New System.Drawing.Point(51, 559)
        Me.TxtCanR.MaxLength = 2
        Me.TxtCanR.Name = "TxtCanR"
        Me.TxtCanR.ReadOnly = True
        Me.TxtCanR.Size = New System.Drawing.Size(188, 22)
        Me.TxtCanR.TabIndex = 322
        Me.TxtCanR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC17Ide
        '
        Me.TxtC17Ide.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Ide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Ide.Location = New System.Drawing.Point(244, 74)
        Me.TxtC17Ide.MaxLength = 2
        Me.TxtC17Ide.Name = "TxtC17Ide"
        Me.TxtC17Ide.ReadOnly = True
        Me.TxtC17Ide.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17Ide.TabIndex = 321
        Me.TxtC17Ide.TabStop = False
        Me.TxtC17Ide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGCon17
        '
        Me.DGCon17.AllowUserToAddRows = False
        Me.DGCon17.AllowUserToDeleteRows = False
        Me.DGCon17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon17.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon17.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C17IdeCpb, Me.C17IdeMov, Me.C17Cia, Me.C17Ct1, Me.C17Ct2, Me.C17Ct3, Me.C17Ct4, Me.C17Ct5, Me.C17Ct6, Me.C17Ct7, Me.C17CtaL, Me.C17CtaE, Me.C17IDE, Me.C17Aux, Me.C17AUXL, Me.C17CdC, Me.C17Nv1, Me.C17Nv2, Me.C17Nv3, Me.C17Nv4, Me.C17CdCl, Me.C17Ejr, Me.C17Pdo, Me.C17Tip, Me.C17Nro, Me.C17Cpb, Me.C17Feh, Me.C17DoH, Me.C17Mon, Me.C17MonD, Me.C07NOM, Me.C17Ref, Me.C17fehR, Me.C17Orden, Me.C17Cod, Me.C17Clb, Me.C17Sys, Me.C17St1})
        Me.DGCon17.Location = New System.Drawing.Point(51, 231)
        Me.DGCon17.Name = "DGCon17"
        Me.DGCon17.ReadOnly = True
        Me.DGCon17.Size = New System.Drawing.Size(801, 322)
        Me.DGCon17.TabIndex = 302
        '
        'C17IdeCpb
        '
        Me.C17IdeCpb.DataPropertyName = "C17IdeCpb"
        Me.C17IdeCpb.HeaderText = "ID Cpb"
        Me.C17IdeCpb.Name = "C17IdeCpb"
        Me.C17IdeCpb.ReadOnly = True
        Me.C17IdeCpb.Visible = False
        Me.C17IdeCpb.Width = 70
        '
        'C17IdeMov
        '
        Me.C17IdeMov.DataPropertyName = "C17IdeMov"
        Me.C17IdeMov.HeaderText = "C17IdeMov"
        Me.C17IdeMov.Name = "C17IdeMov"
        Me.C17IdeMov.ReadOnly = True
        Me.C17IdeMov.Visible = False
        '
        'C17Cia
        '
        Me.C17Cia.DataPropertyName = "C17Cia"
        Me.C17Cia.HeaderText = "Cia."
        Me.C17Cia.Name = "C17Cia"
        Me.C17Cia.ReadOnly = True
        Me.C17Cia.Visible = False
        Me.C17Cia.Width = 30
        '
        'C17Ct1
        '
        Me.C17Ct1.DataPropertyName = "C17Ct1"
        Me.C17Ct1.HeaderText = "Ct1"
        Me.C17Ct1.Name = "C17Ct1"
        Me.C17Ct1.ReadOnly = True
        Me.C17Ct1.Visible = False
        Me.C17Ct1.Width = 30
        '
        'C17Ct2
        '
        Me.C17Ct2.DataPropertyName = "C17Ct2"
        Me.C17Ct2.HeaderText = "Ct2"
        Me.C17Ct2.Name = "C17Ct2"
        Me.C17Ct2.ReadOnly = True
        Me.C17Ct2.Visible = False
        Me.C17Ct2.Width = 30
        '
        'C17Ct3
        '
        Me.C17Ct3.DataPropertyName = "C17Ct3"
        Me.C17Ct3.HeaderText = "Ct3"
        Me.C17Ct3.Name = "C17Ct3"
        Me.C17Ct3.ReadOnly = True
        Me.C17Ct3.Visible = False
        Me.C17Ct3.Width = 30
        '
        'C17Ct4
        '
        Me.C17Ct4.DataPropertyName = "C17Ct4"
        Me.C17Ct4.HeaderText = "Ct4"
        Me.C17Ct4.Name = "C17Ct4"
        Me.C17Ct4.ReadOnly = True
        Me.C17Ct4.Visible = False
        Me.C17Ct4.Width = 30
        '
        'C17Ct5
        '
        Me.C17Ct5.DataPropertyName = "C17Ct5"
        Me.C17Ct5.HeaderText = "Ct5"
        Me.C17Ct5.Name = "C17Ct5"
        Me.C17Ct5.ReadOnly = True
        Me.C17Ct5.Visible = False
        Me.C17Ct5.Width = 30
        '
        'C17Ct6
        '
        Me.C17Ct6.DataPropertyName = "C17Ct6"
        Me.C17Ct6.HeaderText = "Ct6"
        Me.C17Ct6.Name = "C17Ct6"
        Me.C17Ct6.ReadOnly = True
        Me.C17Ct6.Visible = False
        Me.C17Ct6.Width = 30
        '
        'C17Ct7
        '
        Me.C17Ct7.DataPropertyName = "C17Ct7"
        Me.C17Ct7.HeaderText = "Ct7"
        Me.C17Ct7.Name = "C17Ct7"
        Me.C17Ct7.ReadOnly = True
        Me.C17Ct7.Visible = False
        Me.C17Ct7.Width = 30
        '
        'C17CtaL
        '
        Me.C17CtaL.DataPropertyName = "C17CtaL"
        Me.C17CtaL.HeaderText = "Cuenta"
        Me.C17CtaL.Name = "C17CtaL"
        Me.C17CtaL.ReadOnly = True
        Me.C17CtaL.Visible = False
        Me.C17CtaL.Width = 80
        '
        'C17CtaE
        '
        Me.C17CtaE.DataPropertyName = "C17CtaE"
        Me.C17CtaE.HeaderText = "Cuenta"
        Me.C17CtaE.Name = "C17CtaE"
        Me.C17CtaE.ReadOnly = True
        Me.C17CtaE.Width = 90
        '
        'C17IDE
        '
        Me.C17IDE.DataPropertyName = "C17IDE"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17IDE.DefaultCellStyle = DataGridViewCellStyle2
        Me.C17IDE.HeaderText = "Ide."
        Me.C17IDE.Name = "C17IDE"
        Me.C17IDE.ReadOnly = True
        Me.C17IDE.Width = 30
        '
        'C17Aux
        '
        Me.C17Aux.DataPropertyName = "C17Aux"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C17Aux.DefaultCellStyle = DataGridViewCellStyle3
        Me.C17Aux.HeaderText = "Auxiliar"
        Me.C17Aux.Name = "C17Aux"
        Me.C17Aux.ReadOnly = True
        Me.C17Aux.Width = 50
        '
        'C17AUXL
        '
        Me.C17AUXL.DataPropertyName = "C17AUXL"
        Me.C17AUXL.HeaderText = "Auxiliar L."
        Me.C17AUXL.Name = "C17AUXL"
        Me.C17AUXL.ReadOnly = True
        Me.C17AUXL.Visible = False
        '
        'C17CdC
        '
        Me.C17CdC.DataPropertyName = "C17CdC"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17CdC.DefaultCellStyle = DataGridViewCellStyle4
        Me.C17CdC.HeaderText = "CdC"
        Me.C17CdC.Name = "C17CdC"
        Me.C17CdC.ReadOnly = True
        Me.C17CdC.Width = 30
        '
        'C17Nv1
        '
        Me.C17Nv1.DataPropertyName = "C17Nv1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Nv1.DefaultCellStyle = DataGridViewCellStyle5
        Me.C17Nv1.HeaderText = "N1"
        Me.C17Nv1.Name = "C17Nv1"
        Me.C17Nv1.ReadOnly = True
        Me.C17Nv1.Width = 30
        '
        'C17Nv2
        '
        Me.C17Nv2.DataPropertyName = "C17Nv2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Nv2.DefaultCellStyle = DataGridViewCellStyle6
        Me.C17Nv2.HeaderText = "N2"
        Me.C17Nv2.Name = "C17Nv2"
        Me.C17Nv2.ReadOnly = True
        Me.C17Nv2.Width = 30
        '
        'C17Nv3
        '
        Me.C17Nv3.DataPropertyName = "C17Nv3"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Nv3.DefaultCellStyle = DataGridViewCellStyle7
        Me.C17Nv3.HeaderText = "N3"
        Me.C17Nv3.Name = "C17Nv3"
        Me.C17Nv3.ReadOnly = True
        Me.C17Nv3.Width = 30
        '
        'C17Nv4
        '
        Me.C17Nv4.DataPropertyName = "C17Nv4"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Nv4.DefaultCellStyle = DataGridViewCellStyle8
        Me.C17Nv4.HeaderText = "N4"
        Me.C17Nv4.Name = "C17Nv4"
        Me.C17Nv4.ReadOnly = True
        Me.C17Nv4.Width = 30
        '
        'C17CdCl
        '
        Me.C17CdCl.DataPropertyName = "C17CdCl"
        Me.C17CdCl.HeaderText = "C/Costo"
        Me.C17CdCl.Name = "C17CdCl"
        Me.C17CdCl.ReadOnly = True
        Me.C17CdCl.Visible = False
        Me.C17CdCl.Width = 80
        '
        'C17Ejr
        '
        Me.C17Ejr.DataPropertyName = "C17Ejr"
        Me.C17Ejr.HeaderText = "Ejr."
        Me.C17Ejr.Name = "C17Ejr"
        Me.C17Ejr.ReadOnly = True
        Me.C17Ejr.Visible = False
        Me.C17Ejr.Width = 35
        '
        'C17Pdo
        '
        Me.C17Pdo.DataPropertyName = "C17Pdo"
        Me.C17Pdo.HeaderText = "Pdo."
        Me.C17Pdo.Name = "C17Pdo"
        Me.C17Pdo.ReadOnly = True
        Me.C17Pdo.Visible = False
        Me.C17Pdo.Width = 30
        '
        'C17Tip
        '
        Me.C17Tip.DataPropertyName = "C17Tip"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Tip.DefaultCellStyle = DataGridViewCellStyle9
        Me.C17Tip.HeaderText = "Tip.Cpb."
        Me.C17Tip.Name = "C17Tip"
        Me.C17Tip.ReadOnly = True
        Me.C17Tip.Visible = False
        Me.C17Tip.Width = 40
        '
        'C17Nro
        '
        Me.C17Nro.DataPropertyName = "C17Nro"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Nro.DefaultCellStyle = DataGridViewCellStyle10
        Me.C17Nro.HeaderText = "Nro.Aut."
        Me.C17Nro.Name = "C17Nro"
        Me.C17Nro.ReadOnly = True
        Me.C17Nro.Visible = False
        Me.C17Nro.Width = 50
        '
        'C17Cpb
        '
        Me.C17Cpb.DataPropertyName = "C17Cpb"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Cpb.DefaultCellStyle = DataGridViewCellStyle11
        Me.C17Cpb.HeaderText = "Comprobante"
        Me.C17Cpb.Name = "C17Cpb"
        Me.C17Cpb.ReadOnly = True
        Me.C17Cpb.Visible = False
        Me.C17Cpb.Width = 50
        '
        'C17Feh
        '
        Me.C17Feh.DataPropertyName = "C17Feh"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17Feh.DefaultCellStyle = DataGridViewCellStyle12
        Me.C17Feh.HeaderText = "Fecha"
        Me.C17Feh.Name = "C17Feh"
        Me.C17Feh.ReadOnly = True
        Me.C17Feh.Visible = False
        Me.C17Feh.Width = 70
        '
        'C17DoH
        '
        Me.C17DoH.DataPropertyName = "C17DoH"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17DoH.DefaultCellStyle = DataGridViewCellStyle13
        Me.C17DoH.HeaderText = "D/H"
        Me.C17DoH.Name = "C17DoH"
        Me.C17DoH.ReadOnly = True
        Me.C17DoH.Width = 30
        '
        'C17Mon
        '
        Me.C17Mon.DataPropertyName = "C17Mon"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.C17Mon.DefaultCellStyle = DataGridViewCellStyle14
        Me.C17Mon.HeaderText = "MONTO"
        Me.C17Mon.Name = "C17Mon"
        Me.C17Mon.ReadOnly = True
        Me.C17Mon.Width = 110
        '
        'C17MonD
        '
        Me.C17MonD.DataPropertyName = "C17MonD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C17MonD.DefaultCellStyle = DataGridViewCellStyle15
        Me.C17MonD.HeaderText = "Monto $"
        Me.C17MonD.Name = "C17MonD"
        Me.C17MonD.ReadOnly = True
        Me.C17MonD.Visible = False
        '
        'C07NOM
        '
        Me.C07NOM.DataPropertyName = "C17Cpt"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C07NOM.DefaultCellStyle = DataGridViewCellStyle16
        Me.C07NOM.HeaderText = "Concepto o MEMO"
        Me.C07NOM.Name = "C07NOM"
        Me.C07NOM.ReadOnly = True
        Me.C07NOM.Width = 150
        '
        'C17Ref
        '
        Me.C17Ref.DataPropertyName = "C17Ref"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C17Ref.DefaultCellStyle = DataGridViewCellStyle17
        Me.C17Ref.HeaderText = "Nro.Ref."
        Me.C17Ref.Name = "C17Ref"
        Me.C17Ref.ReadOnly = True
        Me.C17Ref.Width = 60
        '
        'C17fehR
        '
        Me.C17fehR.DataPropertyName = "C17fehR"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17fehR.DefaultCellStyle = DataGridViewCellStyle18
        Me.C17fehR.HeaderText = "Fecha"
        Me.C17fehR.Name = "C17fehR"
        Me.C17fehR.ReadOnly = True
        Me.C17fehR.Width = 70
        '
        'C17Orden
        '
        Me.C17Orden.DataPropertyName = "C17Orden"
        Me.C17Orden.HeaderText = "Ord."
        Me.C17Orden.Name = "C17Orden"
        Me.C17Orden.ReadOnly = True
        Me.C17Orden.Width = 33
        '
        'C17Cod
        '
        Me.C17Cod.DataPropertyName = "C17Cod"
        Me.C17Cod.HeaderText = "Concpt."
        Me.C17Cod.Name = "C17Cod"
        Me.C17Cod.ReadOnly = True
        Me.C17Cod.Width = 60
        '
        'C17Clb
        '
        Me.C17Clb.DataPropertyName = "C17Clb"
        Me.C17Clb.HeaderText = "Clb"
        Me.C17Clb.Name = "C17Clb"
        Me.C17Clb.ReadOnly = True
        Me.C17Clb.Visible = False
        Me.C17Clb.Width = 30
        '
        'C17Sys
        '
        Me.C17Sys.DataPropertyName = "C17Sys"
        Me.C17Sys.HeaderText = "Sist."
        Me.C17Sys.Name = "C17Sys"
        Me.C17Sys.ReadOnly = True
        Me.C17Sys.Visible = False
        Me.C17Sys.Width = 35
        '
        'C17St1
        '
        Me.C17St1.DataPropertyName = "C17St1"
        Me.C17St1.HeaderText = "St1"
        Me.C17St1.Name = "C17St1"
        Me.C17St1.ReadOnly = True
        Me.C17St1.Visible = False
        Me.C17St1.Width = 30
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(51, 204)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(801, 22)
        Me.TxtMsg.TabIndex = 320
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(693, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 25)
        Me.Label10.TabIndex = 319
        Me.Label10.Text = "8. Orden:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17Orden
        '
        Me.TxtC17Orden.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Orden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Orden.Location = New System.Drawing.Point(770, 174)
        Me.TxtC17Orden.MaxLength = 5
        Me.TxtC17Orden.Name = "TxtC17Orden"
        Me.TxtC17Orden.Size = New System.Drawing.Size(43, 22)
        Me.TxtC17Orden.TabIndex = 301
        Me.TxtC17Orden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(388, 172)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(173, 25)
        Me.Label9.TabIndex = 318
        Me.Label9.Text = "7. Fecha de Referencia:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateC17FehR
        '
        Me.DateC17FehR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateC17FehR.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateC17FehR.Location = New System.Drawing.Point(566, 174)
        Me.DateC17FehR.Name = "DateC17FehR"
        Me.DateC17FehR.Size = New System.Drawing.Size(122, 20)
        Me.DateC17FehR.TabIndex = 300
        Me.DateC17FehR.Value = New Date(2015, 1, 11, 16, 56, 59, 0)
        '
        'TxtC17Ref
        '
        Me.TxtC17Ref.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Ref.Location = New System.Drawing.Point(244, 174)
        Me.TxtC17Ref.MaxLength = 7
        Me.TxtC17Ref.Name = "TxtC17Ref"
        Me.TxtC17Ref.Size = New System.Drawing.Size(141, 22)
        Me.TxtC17Ref.TabIndex = 299
        Me.TxtC17Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(87, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(152, 25)
        Me.Label8.TabIndex = 317
        Me.Label8.Text = "6. Nro. Referencia:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboDoH
        '
        Me.ComboDoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboDoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDoH.FormattingEnabled = True
        Me.ComboDoH.Items.AddRange(New Object() {"D: Debe", "H: Haber"})
        Me.ComboDoH.Location = New System.Drawing.Point(391, 125)
        Me.ComboDoH.Name = "ComboDoH"
        Me.ComboDoH.Size = New System.Drawing.Size(170, 21)
        Me.ComboDoH.TabIndex = 296
        '
        'TxtC17DoH
        '
        Me.TxtC17DoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17DoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17DoH.Location = New System.Drawing.Point(566, 124)
        Me.TxtC17DoH.MaxLength = 1
        Me.TxtC17DoH.Name = "TxtC17DoH"
        Me.TxtC17DoH.ReadOnly = True
        Me.TxtC17DoH.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17DoH.TabIndex = 316
        Me.TxtC17DoH.TabStop = False
        Me.TxtC17DoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC17Mon
        '
        Me.TxtC17Mon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Mon.Location = New System.Drawing.Point(244, 124)
        Me.TxtC17Mon.MaxLength = 12
        Me.TxtC17Mon.Name = "TxtC17Mon"
        Me.TxtC17Mon.Size = New System.Drawing.Size(141, 22)
        Me.TxtC17Mon.TabIndex = 295
        Me.TxtC17Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(87, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 25)
        Me.Label7.TabIndex = 315
        Me.Label7.Text = "4. Monto:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17Nv4
        '
        Me.TxtC17Nv4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Nv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Nv4.Location = New System.Drawing.Point(360, 99)
        Me.TxtC17Nv4.MaxLength = 2
        Me.TxtC17Nv4.Name = "TxtC17Nv4"
        Me.TxtC17Nv4.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17Nv4.TabIndex = 294
        Me.TxtC17Nv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC17Nv3
        '
        Me.TxtC17Nv3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Nv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Nv3.Location = New System.Drawing.Point(331, 99)
        Me.TxtC17Nv3.MaxLength = 2
        Me.TxtC17Nv3.Name = "TxtC17Nv3"
        Me.TxtC17Nv3.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17Nv3.TabIndex = 293
        Me.TxtC17Nv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC17Nv2
        '
        Me.TxtC17Nv2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Nv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Nv2.Location = New System.Drawing.Point(302, 99)
        Me.TxtC17Nv2.MaxLength = 2
        Me.TxtC17Nv2.Name = "TxtC17Nv2"
        Me.TxtC17Nv2.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17Nv2.TabIndex = 292
        Me.TxtC17Nv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC17Nv1
        '
        Me.TxtC17Nv1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Nv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Nv1.Location = New System.Drawing.Point(273, 99)
        Me.TxtC17Nv1.MaxLength = 2
        Me.TxtC17Nv1.Name = "TxtC17Nv1"
        Me.TxtC17Nv1.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17Nv1.TabIndex = 291
        Me.TxtC17Nv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCdCNam
        '
        Me.LblCdCNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCdCNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblCdCNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCdCNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCdCNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCdCNam.Location = New System.Drawing.Point(391, 99)
        Me.LblCdCNam.Name = "LblCdCNam"
        Me.LblCdCNam.Size = New System.Drawing.Size(422, 21)
        Me.LblCdCNam.TabIndex = 314
        Me.LblCdCNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17CdC
        '
        Me.TxtC17CdC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17CdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17CdC.Location = New System.Drawing.Point(244, 99)
        Me.TxtC17CdC.MaxLength = 2
        Me.TxtC17CdC.Name = "TxtC17CdC"
        Me.TxtC17CdC.ReadOnly = True
        Me.TxtC17CdC.Size = New System.Drawing.Size(25, 22)
        Me.TxtC17CdC.TabIndex = 312
        Me.TxtC17CdC.TabStop = False
        Me.TxtC17CdC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(87, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 25)
        Me.Label6.TabIndex = 313
        Me.Label6.Text = "3. Centro de Costo:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAuxNam
        '
        Me.LblAuxNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAuxNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblAuxNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblAuxNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAuxNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAuxNam.Location = New System.Drawing.Point(391, 74)
        Me.LblAuxNam.Name = "LblAuxNam"
        Me.LblAuxNam.Size = New System.Drawing.Size(422, 21)
        Me.LblAuxNam.TabIndex = 311
        Me.LblAuxNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17Aux
        '
        Me.TxtC17Aux.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Aux.Location = New System.Drawing.Point(273, 74)
        Me.TxtC17Aux.MaxLength = 7
        Me.TxtC17Aux.Name = "TxtC17Aux"
        Me.TxtC17Aux.Size = New System.Drawing.Size(112, 22)
        Me.TxtC17Aux.TabIndex = 290
        Me.TxtC17Aux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(87, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 25)
        Me.Label3.TabIndex = 310
        Me.Label3.Text = "2. Auxiliar:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCtaNam
        '
        Me.LblCtaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCtaNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblCtaNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCtaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCtaNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCtaNam.Location = New System.Drawing.Point(391, 49)
        Me.LblCtaNam.Name = "LblCtaNam"
        Me.LblCtaNam.Size = New System.Drawing.Size(422, 21)
        Me.LblCtaNam.TabIndex = 309
        Me.LblCtaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17CtaL
        '
        Me.TxtC17CtaL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17CtaL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17CtaL.Location = New System.Drawing.Point(244, 49)
        Me.TxtC17CtaL.MaxLength = 13
        Me.TxtC17CtaL.Name = "TxtC17CtaL"
        Me.TxtC17CtaL.Size = New System.Drawing.Size(141, 22)
        Me.TxtC17CtaL.TabIndex = 289
        Me.TxtC17CtaL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(87, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 25)
        Me.Label2.TabIndex = 308
        Me.Label2.Text = "1. Cuenta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC17Cpt
        '
        Me.TxtC17Cpt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC17Cpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC17Cpt.Location = New System.Drawing.Point(244, 149)
        Me.TxtC17Cpt.MaxLength = 40
        Me.TxtC17Cpt.Name = "TxtC17Cpt"
        Me.TxtC17Cpt.Size = New System.Drawing.Size(569, 22)
        Me.TxtC17Cpt.TabIndex = 297
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.Location = New System.Drawing.Point(87, 147)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(152, 25)
        Me.LblTitTip.TabIndex = 307
        Me.LblTitTip.Text = "5. Concepto o Memo:"
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(51, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(801, 25)
        Me.Label1.TabIndex = 306
        Me.Label1.Text = "Grabar o Modificar  Comprobantes de Contabilidad "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEliminar
        '
        Me.BtnEliminar.AccessibleDescription = "Salir del Sistema"
        Me.BtnEliminar.AccessibleName = "Salir del Sistema"
        Me.BtnEliminar.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(459, 559)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(120, 46)
        Me.BtnEliminar.TabIndex = 303
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.AccessibleDescription = "Salir del Sistema"
        Me.BtnGrabar.AccessibleName = "Salir del Sistema"
        Me.BtnGrabar.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnGrabar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Forward
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGrabar.Location = New System.Drawing.Point(596, 559)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(120, 46)
        Me.BtnGrabar.TabIndex = 304
        Me.BtnGrabar.Text = "&Modificar"
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(732, 559)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 46)
        Me.BtnSalir.TabIndex = 305
        Me.BtnSalir.Text = "&Grabar y Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Ch1601a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(908, 623)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.TxtDebe)
        Me.Controls.Add(Me.TxtHaber)
        Me.Controls.Add(Me.TxtDifer)
        Me.Controls.Add(Me.TxtCanR)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtC17Ide)
        Me.Controls.Add(Me.DGCon17)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtC17Orden)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateC17FehR)
        Me.Controls.Add(Me.TxtC17Ref)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboDoH)
        Me.Controls.Add(Me.TxtC17DoH)
        Me.Controls.Add(Me.TxtC17Mon)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtC17Nv4)
        Me.Controls.Add(Me.TxtC17Nv3)
        Me.Controls.Add(Me.TxtC17Nv2)
        Me.Controls.Add(Me.TxtC17Nv1)
        Me.Controls.Add(Me.LblCdCNam)
        Me.Controls.Add(Me.TxtC17CdC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblAuxNam)
        Me.Controls.Add(Me.TxtC17Aux)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblCtaNam)
        Me.Controls.Add(Me.TxtC17CtaL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC17Cpt)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Ch1601a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1601a"
        CType(Me.DGCon17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents TxtDebe As System.Windows.Forms.TextBox
    Friend WithEvents TxtHaber As System.Windows.Forms.TextBox
    Friend WithEvents TxtDifer As System.Windows.Forms.TextBox
    Friend WithEvents TxtCanR As System.Windows.Forms.TextBox
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtC17Ide As System.Windows.Forms.TextBox
    Friend WithEvents DGCon17 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtC17Orden As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateC17FehR As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtC17Ref As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboDoH As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC17DoH As System.Windows.Forms.TextBox
    Friend WithEvents TxtC17Mon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtC17Nv4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC17Nv3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC17Nv2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC17Nv1 As System.Windows.Forms.TextBox
    Friend WithEvents LblCdCNam As System.Windows.Forms.Label
    Friend WithEvents TxtC17CdC As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblAuxNam As System.Windows.Forms.Label
    Friend WithEvents TxtC17Aux As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblCtaNam As System.Windows.Forms.Label
    Friend WithEvents TxtC17CtaL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC17Cpt As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C17IdeCpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17IdeMov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ct7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17CtaL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17IDE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Aux As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17AUXL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17CdC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Nv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Nv2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Nv3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Nv4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17CdCl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ejr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Nro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Cpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17DoH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07NOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17fehR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Orden As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Clb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17St1 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
