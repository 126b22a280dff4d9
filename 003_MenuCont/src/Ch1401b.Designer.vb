<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1401b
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
    'Se puede modificar usando el Diseñador  de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Me.TxtC15Cod = New System.Windows.Forms.TextBox()
    Me.BtnGrabar = New System.Windows.Forms.Button()
    Me.BtnSalir = New System.Windows.Forms.Button()
    Me.TxtC15Ide = New System.Windows.Forms.TextBox()
    Me.DGCon15 = New System.Windows.Forms.DataGridView()
    Me.C15IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ct7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15CtaL = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15AUXL = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15CdC = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Nv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Nv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Nv3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Nv4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15CdCl = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C07NOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15fehR = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Clb = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.C15St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
    Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
    Me.TxtMsg = New System.Windows.Forms.TextBox()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.TxtC15Orden = New System.Windows.Forms.TextBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.DateC15FehR = New System.Windows.Forms.DateTimePicker()
    Me.TxtC15Ref = New System.Windows.Forms.TextBox()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.ComboDoH = New System.Windows.Forms.ComboBox()
    Me.TxtC15DoH = New System.Windows.Forms.TextBox()
    Me.TxtC15Mon = New System.Windows.Forms.TextBox()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.TxtC15Nv4 = New System.Windows.Forms.TextBox()
    Me.TxtC15Nv3 = New System.Windows.Forms.TextBox()
    Me.TxtC15Nv2 = New System.Windows.Forms.TextBox()
    Me.TxtC15Nv1 = New System.Windows.Forms.TextBox()
    Me.LblCdCNam = New System.Windows.Forms.Label()
    Me.TxtC15CdC = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.LblAuxNam = New System.Windows.Forms.Label()
    Me.TxtC15Aux = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.LblCtaNam = New System.Windows.Forms.Label()
    Me.TxtC15CtaE = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.TxtC07Nom = New System.Windows.Forms.TextBox()
    Me.LblTitTip = New System.Windows.Forms.Label()
    Me.LblTit = New System.Windows.Forms.Label()
    Me.BoxCtaNro = New System.Windows.Forms.ComboBox()
    Me.BtnCta = New System.Windows.Forms.Button()
    Me.BtnIde = New System.Windows.Forms.Button()
    Me.BtnCdC = New System.Windows.Forms.Button()
    Me.BtnMem = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.CheckBox1 = New System.Windows.Forms.CheckBox()
    Me.LblCanReg = New System.Windows.Forms.Label()
    Me.LblHabe = New System.Windows.Forms.Label()
    Me.LblDebe = New System.Windows.Forms.Label()
    Me.LblDife = New System.Windows.Forms.Label()
    Me.LblC14Mon = New System.Windows.Forms.Label()
    CType(Me.DGCon15, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'TxtC15Cod
    '
    Me.TxtC15Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Cod.Location = New System.Drawing.Point(675, 169)
    Me.TxtC15Cod.MaxLength = 7
    Me.TxtC15Cod.Name = "TxtC15Cod"
    Me.TxtC15Cod.Size = New System.Drawing.Size(91, 22)
    Me.TxtC15Cod.TabIndex = 16
    Me.TxtC15Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'BtnGrabar
    '
    Me.BtnGrabar.AccessibleDescription = "Salir del Sistema"
    Me.BtnGrabar.AccessibleName = "Salir del Sistema"
    Me.BtnGrabar.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnGrabar.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnGrabar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnGrabar.Location = New System.Drawing.Point(824, 188)
    Me.BtnGrabar.Name = "BtnGrabar"
    Me.BtnGrabar.Size = New System.Drawing.Size(114, 30)
    Me.BtnGrabar.TabIndex = 304
    Me.BtnGrabar.Text = "Grabar Asiento"
    Me.BtnGrabar.UseVisualStyleBackColor = False
    '
    'BtnSalir
    '
    Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
    Me.BtnSalir.AccessibleName = "Salir del Sistema"
    Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
    Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnSalir.Location = New System.Drawing.Point(944, 188)
    Me.BtnSalir.Name = "BtnSalir"
    Me.BtnSalir.Size = New System.Drawing.Size(80, 30)
    Me.BtnSalir.TabIndex = 305
    Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnSalir.UseVisualStyleBackColor = False
    '
    'TxtC15Ide
    '
    Me.TxtC15Ide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Ide.Location = New System.Drawing.Point(197, 94)
    Me.TxtC15Ide.MaxLength = 2
    Me.TxtC15Ide.Name = "TxtC15Ide"
    Me.TxtC15Ide.ReadOnly = True
    Me.TxtC15Ide.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15Ide.TabIndex = 321
    Me.TxtC15Ide.TabStop = False
    Me.TxtC15Ide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'DGCon15
    '
    Me.DGCon15.AllowUserToAddRows = False
    Me.DGCon15.AllowUserToDeleteRows = False
    Me.DGCon15.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
    DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DGCon15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
    Me.DGCon15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DGCon15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C15IdeCpb, Me.C15IdeMov, Me.C15Cia, Me.C15Ct1, Me.C15Ct2, Me.C15Ct3, Me.C15Ct4, Me.C15Ct5, Me.C15Ct6, Me.C15Ct7, Me.C15CtaL, Me.C15CtaE, Me.C15Ide, Me.C15Aux, Me.C15AUXL, Me.C15CdC, Me.C15Nv1, Me.C15Nv2, Me.C15Nv3, Me.C15Nv4, Me.C15CdCl, Me.C15Ejr, Me.C15Pdo, Me.C15Tip, Me.C15Nro, Me.C15Cpb, Me.C15Feh, Me.C15DoH, Me.C15Mon, Me.C15MonD, Me.C07NOM, Me.C15Ref, Me.C15fehR, Me.C15Orden, Me.C15Cod, Me.C15Clb, Me.C15Sys, Me.C15St1, Me.BtnDel, Me.BtnSel})
    Me.DGCon15.Location = New System.Drawing.Point(12, 251)
    Me.DGCon15.Name = "DGCon15"
    Me.DGCon15.ReadOnly = True
    Me.DGCon15.Size = New System.Drawing.Size(1011, 342)
    Me.DGCon15.TabIndex = 302
    '
    'C15IdeCpb
    '
    Me.C15IdeCpb.DataPropertyName = "C15IdeCpb"
    Me.C15IdeCpb.HeaderText = "ID Cpb"
    Me.C15IdeCpb.Name = "C15IdeCpb"
    Me.C15IdeCpb.ReadOnly = True
    Me.C15IdeCpb.Visible = False
    Me.C15IdeCpb.Width = 70
    '
    'C15IdeMov
    '
    Me.C15IdeMov.DataPropertyName = "C15IdeMov"
    Me.C15IdeMov.HeaderText = "Nro.IDE."
    Me.C15IdeMov.Name = "C15IdeMov"
    Me.C15IdeMov.ReadOnly = True
    Me.C15IdeMov.Visible = False
    Me.C15IdeMov.Width = 70
    '
    'C15Cia
    '
    Me.C15Cia.DataPropertyName = "C15Cia"
    Me.C15Cia.HeaderText = "Cia."
    Me.C15Cia.Name = "C15Cia"
    Me.C15Cia.ReadOnly = True
    Me.C15Cia.Visible = False
    Me.C15Cia.Width = 30
    '
    'C15Ct1
    '
    Me.C15Ct1.DataPropertyName = "C15Ct1"
    Me.C15Ct1.HeaderText = "Ct1"
    Me.C15Ct1.Name = "C15Ct1"
    Me.C15Ct1.ReadOnly = True
    Me.C15Ct1.Visible = False
    Me.C15Ct1.Width = 30
    '
    'C15Ct2
    '
    Me.C15Ct2.DataPropertyName = "C15Ct2"
    Me.C15Ct2.HeaderText = "Ct2"
    Me.C15Ct2.Name = "C15Ct2"
    Me.C15Ct2.ReadOnly = True
    Me.C15Ct2.Visible = False
    Me.C15Ct2.Width = 30
    '
    'C15Ct3
    '
    Me.C15Ct3.DataPropertyName = "C15Ct3"
    Me.C15Ct3.HeaderText = "Ct3"
    Me.C15Ct3.Name = "C15Ct3"
    Me.C15Ct3.ReadOnly = True
    Me.C15Ct3.Visible = False
    Me.C15Ct3.Width = 30
    '
    'C15Ct4
    '
    Me.C15Ct4.DataPropertyName = "C15Ct4"
    Me.C15Ct4.HeaderText = "Ct4"
    Me.C15Ct4.Name = "C15Ct4"
    Me.C15Ct4.ReadOnly = True
    Me.C15Ct4.Visible = False
    Me.C15Ct4.Width = 30
    '
    'C15Ct5
    '
    Me.C15Ct5.DataPropertyName = "C15Ct5"
    Me.C15Ct5.HeaderText = "Ct5"
    Me.C15Ct5.Name = "C15Ct5"
    Me.C15Ct5.ReadOnly = True
    Me.C15Ct5.Visible = False
    Me.C15Ct5.Width = 30
    '
    'C15Ct6
    '
    Me.C15Ct6.DataPropertyName = "C15Ct6"
    Me.C15Ct6.HeaderText = "Ct6"
    Me.C15Ct6.Name = "C15Ct6"
    Me.C15Ct6.ReadOnly = True
    Me.C15Ct6.Visible = False
    Me.C15Ct6.Width = 30
    '
    'C15Ct7
    '
    Me.C15Ct7.DataPropertyName = "C15Ct7"
    Me.C15Ct7.HeaderText = "Ct7"
    Me.C15Ct7.Name = "C15Ct7"
    Me.C15Ct7.ReadOnly = True
    Me.C15Ct7.Visible = False
    Me.C15Ct7.Width = 30
    '
    'C15CtaL
    '
    Me.C15CtaL.DataPropertyName = "C15CtaL"
    Me.C15CtaL.HeaderText = "Cuenta"
    Me.C15CtaL.Name = "C15CtaL"
    Me.C15CtaL.ReadOnly = True
    Me.C15CtaL.Visible = False
    Me.C15CtaL.Width = 80
    '
    'C15CtaE
    '
    Me.C15CtaE.DataPropertyName = "C15CtaE"
    Me.C15CtaE.HeaderText = "Cuenta"
    Me.C15CtaE.Name = "C15CtaE"
    Me.C15CtaE.ReadOnly = True
    '
    'C15Ide
    '
    Me.C15Ide.DataPropertyName = "C15Ide"
    DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Ide.DefaultCellStyle = DataGridViewCellStyle10
    Me.C15Ide.HeaderText = "Ide."
    Me.C15Ide.Name = "C15Ide"
    Me.C15Ide.ReadOnly = True
    Me.C15Ide.Width = 30
    '
    'C15Aux
    '
    Me.C15Aux.DataPropertyName = "C15Aux"
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    Me.C15Aux.DefaultCellStyle = DataGridViewCellStyle1
    Me.C15Aux.HeaderText = "Auxiliar"
    Me.C15Aux.Name = "C15Aux"
    Me.C15Aux.ReadOnly = True
    Me.C15Aux.Width = 50
    '
    'C15AUXL
    '
    Me.C15AUXL.DataPropertyName = "C15AUXL"
    Me.C15AUXL.HeaderText = "Auxiliar L."
    Me.C15AUXL.Name = "C15AUXL"
    Me.C15AUXL.ReadOnly = True
    Me.C15AUXL.Visible = False
    '
    'C15CdC
    '
    Me.C15CdC.DataPropertyName = "C15CdC"
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15CdC.DefaultCellStyle = DataGridViewCellStyle2
    Me.C15CdC.HeaderText = "CdC"
    Me.C15CdC.Name = "C15CdC"
    Me.C15CdC.ReadOnly = True
    Me.C15CdC.Width = 30
    '
    'C15Nv1
    '
    Me.C15Nv1.DataPropertyName = "C15Nv1"
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Nv1.DefaultCellStyle = DataGridViewCellStyle3
    Me.C15Nv1.HeaderText = "N1"
    Me.C15Nv1.Name = "C15Nv1"
    Me.C15Nv1.ReadOnly = True
    Me.C15Nv1.Width = 30
    '
    'C15Nv2
    '
    Me.C15Nv2.DataPropertyName = "C15Nv2"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Nv2.DefaultCellStyle = DataGridViewCellStyle4
    Me.C15Nv2.HeaderText = "N2"
    Me.C15Nv2.Name = "C15Nv2"
    Me.C15Nv2.ReadOnly = True
    Me.C15Nv2.Width = 30
    '
    'C15Nv3
    '
    Me.C15Nv3.DataPropertyName = "C15Nv3"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Nv3.DefaultCellStyle = DataGridViewCellStyle5
    Me.C15Nv3.HeaderText = "N3"
    Me.C15Nv3.Name = "C15Nv3"
    Me.C15Nv3.ReadOnly = True
    Me.C15Nv3.Width = 30
    '
    'C15Nv4
    '
    Me.C15Nv4.DataPropertyName = "C15Nv4"
    DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Nv4.DefaultCellStyle = DataGridViewCellStyle6
    Me.C15Nv4.HeaderText = "N4"
    Me.C15Nv4.Name = "C15Nv4"
    Me.C15Nv4.ReadOnly = True
    Me.C15Nv4.Width = 30
    '
    'C15CdCl
    '
    Me.C15CdCl.DataPropertyName = "C15CdCl"
    Me.C15CdCl.HeaderText = "C/Costo"
    Me.C15CdCl.Name = "C15CdCl"
    Me.C15CdCl.ReadOnly = True
    Me.C15CdCl.Visible = False
    Me.C15CdCl.Width = 80
    '
    'C15Ejr
    '
    Me.C15Ejr.DataPropertyName = "C15Ejr"
    Me.C15Ejr.HeaderText = "Ejr."
    Me.C15Ejr.Name = "C15Ejr"
    Me.C15Ejr.ReadOnly = True
    Me.C15Ejr.Visible = False
    Me.C15Ejr.Width = 35
    '
    'C15Pdo
    '
    Me.C15Pdo.DataPropertyName = "C15Pdo"
    Me.C15Pdo.HeaderText = "Pdo."
    Me.C15Pdo.Name = "C15Pdo"
    Me.C15Pdo.ReadOnly = True
    Me.C15Pdo.Visible = False
    Me.C15Pdo.Width = 30
    '
    'C15Tip
    '
    Me.C15Tip.DataPropertyName = "C15Tip"
    DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Tip.DefaultCellStyle = DataGridViewCellStyle7
    Me.C15Tip.HeaderText = "Tip.Cpb."
    Me.C15Tip.Name = "C15Tip"
    Me.C15Tip.ReadOnly = True
    Me.C15Tip.Visible = False
    Me.C15Tip.Width = 40
    '
    'C15Nro
    '
    Me.C15Nro.DataPropertyName = "C15Nro"
    DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Nro.DefaultCellStyle = DataGridViewCellStyle8
    Me.C15Nro.HeaderText = "Nro.Aut."
    Me.C15Nro.Name = "C15Nro"
    Me.C15Nro.ReadOnly = True
    Me.C15Nro.Visible = False
    Me.C15Nro.Width = 50
    '
    'C15Cpb
    '
    Me.C15Cpb.DataPropertyName = "C15Cpb"
    DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Cpb.DefaultCellStyle = DataGridViewCellStyle11
    Me.C15Cpb.HeaderText = "Comprobante"
    Me.C15Cpb.Name = "C15Cpb"
    Me.C15Cpb.ReadOnly = True
    Me.C15Cpb.Visible = False
    Me.C15Cpb.Width = 50
    '
    'C15Feh
    '
    Me.C15Feh.DataPropertyName = "C15Feh"
    DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15Feh.DefaultCellStyle = DataGridViewCellStyle12
    Me.C15Feh.HeaderText = "Fecha"
    Me.C15Feh.Name = "C15Feh"
    Me.C15Feh.ReadOnly = True
    Me.C15Feh.Visible = False
    Me.C15Feh.Width = 70
    '
    'C15DoH
    '
    Me.C15DoH.DataPropertyName = "C15DoH"
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15DoH.DefaultCellStyle = DataGridViewCellStyle13
    Me.C15DoH.HeaderText = "D/H"
    Me.C15DoH.Name = "C15DoH"
    Me.C15DoH.ReadOnly = True
    Me.C15DoH.Width = 30
    '
    'C15Mon
    '
    Me.C15Mon.DataPropertyName = "C15Mon"
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle14.Format = "N2"
    Me.C15Mon.DefaultCellStyle = DataGridViewCellStyle14
    Me.C15Mon.HeaderText = "MONTO"
    Me.C15Mon.Name = "C15Mon"
    Me.C15Mon.ReadOnly = True
    Me.C15Mon.Width = 110
    '
    'C15MonD
    '
    Me.C15MonD.DataPropertyName = "C15MonD"
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    Me.C15MonD.DefaultCellStyle = DataGridViewCellStyle15
    Me.C15MonD.HeaderText = "Monto $"
    Me.C15MonD.Name = "C15MonD"
    Me.C15MonD.ReadOnly = True
    Me.C15MonD.Visible = False
    '
    'C07NOM
    '
    Me.C07NOM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.C07NOM.DataPropertyName = "C07NOM"
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    Me.C07NOM.DefaultCellStyle = DataGridViewCellStyle16
    Me.C07NOM.HeaderText = "Concepto o MEMO"
    Me.C07NOM.Name = "C07NOM"
    Me.C07NOM.ReadOnly = True
    '
    'C15Ref
    '
    Me.C15Ref.DataPropertyName = "C15Ref"
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    Me.C15Ref.DefaultCellStyle = DataGridViewCellStyle17
    Me.C15Ref.HeaderText = "Nro.Ref."
    Me.C15Ref.Name = "C15Ref"
    Me.C15Ref.ReadOnly = True
    Me.C15Ref.Width = 60
    '
    'C15fehR
    '
    Me.C15fehR.DataPropertyName = "C15fehR"
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.C15fehR.DefaultCellStyle = DataGridViewCellStyle18
    Me.C15fehR.HeaderText = "Fecha"
    Me.C15fehR.Name = "C15fehR"
    Me.C15fehR.ReadOnly = True
    Me.C15fehR.Width = 70
    '
    'C15Orden
    '
    Me.C15Orden.DataPropertyName = "C15Orden"
    Me.C15Orden.HeaderText = "Ord."
    Me.C15Orden.Name = "C15Orden"
    Me.C15Orden.ReadOnly = True
    Me.C15Orden.Width = 33
    '
    'C15Cod
    '
    Me.C15Cod.DataPropertyName = "C15Cod"
    Me.C15Cod.HeaderText = "Concpt."
    Me.C15Cod.Name = "C15Cod"
    Me.C15Cod.ReadOnly = True
    Me.C15Cod.Visible = False
    Me.C15Cod.Width = 60
    '
    'C15Clb
    '
    Me.C15Clb.DataPropertyName = "C15Clb"
    Me.C15Clb.HeaderText = "Clb"
    Me.C15Clb.Name = "C15Clb"
    Me.C15Clb.ReadOnly = True
    Me.C15Clb.Visible = False
    Me.C15Clb.Width = 30
    '
    'C15Sys
    '
    Me.C15Sys.DataPropertyName = "C15Sys"
    Me.C15Sys.HeaderText = "Sist."
    Me.C15Sys.Name = "C15Sys"
    Me.C15Sys.ReadOnly = True
    Me.C15Sys.Visible = False
    Me.C15Sys.Width = 35
    '
    'C15St1
    '
    Me.C15St1.DataPropertyName = "C15St1"
    Me.C15St1.HeaderText = "St1"
    Me.C15St1.Name = "C15St1"
    Me.C15St1.ReadOnly = True
    Me.C15St1.Visible = False
    Me.C15St1.Width = 30
    '
    'BtnDel
    '
    Me.BtnDel.DataPropertyName = "BtnDel"
    Me.BtnDel.HeaderText = ""
    Me.BtnDel.Name = "BtnDel"
    Me.BtnDel.ReadOnly = True
    Me.BtnDel.Text = "Del."
    Me.BtnDel.UseColumnTextForButtonValue = True
    Me.BtnDel.Width = 40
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
    'TxtMsg
    '
    Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.TxtMsg.Location = New System.Drawing.Point(12, 224)
    Me.TxtMsg.Name = "TxtMsg"
    Me.TxtMsg.ReadOnly = True
    Me.TxtMsg.Size = New System.Drawing.Size(1011, 22)
    Me.TxtMsg.TabIndex = 320
    Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.Location = New System.Drawing.Point(646, 192)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(71, 25)
    Me.Label10.TabIndex = 319
    Me.Label10.Text = "8. Orden:"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC15Orden
    '
    Me.TxtC15Orden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Orden.Location = New System.Drawing.Point(723, 194)
    Me.TxtC15Orden.MaxLength = 5
    Me.TxtC15Orden.Name = "TxtC15Orden"
    Me.TxtC15Orden.Size = New System.Drawing.Size(43, 22)
    Me.TxtC15Orden.TabIndex = 301
    Me.TxtC15Orden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.Location = New System.Drawing.Point(341, 192)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(173, 25)
    Me.Label9.TabIndex = 318
    Me.Label9.Text = "7. Fecha de Referencia:"
    Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'DateC15FehR
    '
    Me.DateC15FehR.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
    Me.DateC15FehR.Location = New System.Drawing.Point(519, 194)
    Me.DateC15FehR.Name = "DateC15FehR"
    Me.DateC15FehR.Size = New System.Drawing.Size(122, 20)
    Me.DateC15FehR.TabIndex = 21
    Me.DateC15FehR.Value = New Date(2015, 1, 11, 16, 56, 59, 0)
    '
    'TxtC15Ref
    '
    Me.TxtC15Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Ref.Location = New System.Drawing.Point(197, 194)
    Me.TxtC15Ref.MaxLength = 7
    Me.TxtC15Ref.Name = "TxtC15Ref"
    Me.TxtC15Ref.Size = New System.Drawing.Size(141, 22)
    Me.TxtC15Ref.TabIndex = 19
    Me.TxtC15Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.Location = New System.Drawing.Point(40, 192)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(152, 25)
    Me.Label8.TabIndex = 317
    Me.Label8.Text = "6. Nro. Referencia:"
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ComboDoH
    '
    Me.ComboDoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.ComboDoH.FormattingEnabled = True
    Me.ComboDoH.Items.AddRange(New Object() {"D: Debe", "H: Haber"})
    Me.ComboDoH.Location = New System.Drawing.Point(344, 145)
    Me.ComboDoH.Name = "ComboDoH"
    Me.ComboDoH.Size = New System.Drawing.Size(170, 21)
    Me.ComboDoH.TabIndex = 12
    '
    'TxtC15DoH
    '
    Me.TxtC15DoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15DoH.Location = New System.Drawing.Point(519, 144)
    Me.TxtC15DoH.MaxLength = 1
    Me.TxtC15DoH.Name = "TxtC15DoH"
    Me.TxtC15DoH.ReadOnly = True
    Me.TxtC15DoH.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15DoH.TabIndex = 316
    Me.TxtC15DoH.TabStop = False
    Me.TxtC15DoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtC15Mon
    '
    Me.TxtC15Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Mon.Location = New System.Drawing.Point(197, 144)
    Me.TxtC15Mon.MaxLength = 12
    Me.TxtC15Mon.Name = "TxtC15Mon"
    Me.TxtC15Mon.Size = New System.Drawing.Size(141, 22)
    Me.TxtC15Mon.TabIndex = 11
    Me.TxtC15Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.Location = New System.Drawing.Point(40, 142)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(152, 25)
    Me.Label7.TabIndex = 315
    Me.Label7.Text = "4. Monto:"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC15Nv4
    '
    Me.TxtC15Nv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Nv4.Location = New System.Drawing.Point(313, 119)
    Me.TxtC15Nv4.MaxLength = 2
    Me.TxtC15Nv4.Name = "TxtC15Nv4"
    Me.TxtC15Nv4.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15Nv4.TabIndex = 8
    Me.TxtC15Nv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtC15Nv3
    '
    Me.TxtC15Nv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Nv3.Location = New System.Drawing.Point(284, 119)
    Me.TxtC15Nv3.MaxLength = 2
    Me.TxtC15Nv3.Name = "TxtC15Nv3"
    Me.TxtC15Nv3.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15Nv3.TabIndex = 7
    Me.TxtC15Nv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtC15Nv2
    '
    Me.TxtC15Nv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Nv2.Location = New System.Drawing.Point(255, 119)
    Me.TxtC15Nv2.MaxLength = 2
    Me.TxtC15Nv2.Name = "TxtC15Nv2"
    Me.TxtC15Nv2.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15Nv2.TabIndex = 6
    Me.TxtC15Nv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'TxtC15Nv1
    '
    Me.TxtC15Nv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Nv1.Location = New System.Drawing.Point(226, 119)
    Me.TxtC15Nv1.MaxLength = 2
    Me.TxtC15Nv1.Name = "TxtC15Nv1"
    Me.TxtC15Nv1.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15Nv1.TabIndex = 5
    Me.TxtC15Nv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'LblCdCNam
    '
    Me.LblCdCNam.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblCdCNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LblCdCNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCdCNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LblCdCNam.Location = New System.Drawing.Point(344, 119)
    Me.LblCdCNam.Name = "LblCdCNam"
    Me.LblCdCNam.Size = New System.Drawing.Size(422, 21)
    Me.LblCdCNam.TabIndex = 314
    Me.LblCdCNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC15CdC
    '
    Me.TxtC15CdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15CdC.Location = New System.Drawing.Point(197, 119)
    Me.TxtC15CdC.MaxLength = 2
    Me.TxtC15CdC.Name = "TxtC15CdC"
    Me.TxtC15CdC.ReadOnly = True
    Me.TxtC15CdC.Size = New System.Drawing.Size(25, 22)
    Me.TxtC15CdC.TabIndex = 312
    Me.TxtC15CdC.TabStop = False
    Me.TxtC15CdC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.Location = New System.Drawing.Point(40, 117)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(152, 25)
    Me.Label6.TabIndex = 313
    Me.Label6.Text = "3. Centro de Costo:"
    Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'LblAuxNam
    '
    Me.LblAuxNam.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblAuxNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LblAuxNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblAuxNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LblAuxNam.Location = New System.Drawing.Point(344, 94)
    Me.LblAuxNam.Name = "LblAuxNam"
    Me.LblAuxNam.Size = New System.Drawing.Size(422, 21)
    Me.LblAuxNam.TabIndex = 311
    Me.LblAuxNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC15Aux
    '
    Me.TxtC15Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15Aux.Location = New System.Drawing.Point(226, 94)
    Me.TxtC15Aux.MaxLength = 7
    Me.TxtC15Aux.Name = "TxtC15Aux"
    Me.TxtC15Aux.Size = New System.Drawing.Size(112, 22)
    Me.TxtC15Aux.TabIndex = 3
    Me.TxtC15Aux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(40, 92)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(152, 25)
    Me.Label3.TabIndex = 310
    Me.Label3.Text = "2. Auxiliar:"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'LblCtaNam
    '
    Me.LblCtaNam.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblCtaNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.LblCtaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCtaNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.LblCtaNam.Location = New System.Drawing.Point(344, 69)
    Me.LblCtaNam.Name = "LblCtaNam"
    Me.LblCtaNam.Size = New System.Drawing.Size(422, 21)
    Me.LblCtaNam.TabIndex = 309
    Me.LblCtaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC15CtaE
    '
    Me.TxtC15CtaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC15CtaE.Location = New System.Drawing.Point(197, 69)
    Me.TxtC15CtaE.MaxLength = 13
    Me.TxtC15CtaE.Name = "TxtC15CtaE"
    Me.TxtC15CtaE.Size = New System.Drawing.Size(141, 22)
    Me.TxtC15CtaE.TabIndex = 1
    Me.TxtC15CtaE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(40, 67)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(152, 25)
    Me.Label2.TabIndex = 308
    Me.Label2.Text = "1. Cuenta:"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'TxtC07Nom
    '
    Me.TxtC07Nom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TxtC07Nom.Location = New System.Drawing.Point(197, 169)
    Me.TxtC07Nom.MaxLength = 40
    Me.TxtC07Nom.Name = "TxtC07Nom"
    Me.TxtC07Nom.Size = New System.Drawing.Size(472, 22)
    Me.TxtC07Nom.TabIndex = 15
    '
    'LblTitTip
    '
    Me.LblTitTip.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblTitTip.Location = New System.Drawing.Point(40, 167)
    Me.LblTitTip.Name = "LblTitTip"
    Me.LblTitTip.Size = New System.Drawing.Size(152, 25)
    Me.LblTitTip.TabIndex = 307
    Me.LblTitTip.Text = "5. Concepto o Memo:"
    Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'LblTit
    '
    Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.LblTit.Location = New System.Drawing.Point(12, 9)
    Me.LblTit.Name = "LblTit"
    Me.LblTit.Size = New System.Drawing.Size(795, 25)
    Me.LblTit.TabIndex = 306
    Me.LblTit.Text = "Grabar o Modificar  Comprobantes de Contabilidad "
    Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BoxCtaNro
    '
    Me.BoxCtaNro.AllowDrop = True
    Me.BoxCtaNro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
    Me.BoxCtaNro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
    Me.BoxCtaNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BoxCtaNro.FormattingEnabled = True
    Me.BoxCtaNro.Location = New System.Drawing.Point(197, 42)
    Me.BoxCtaNro.Name = "BoxCtaNro"
    Me.BoxCtaNro.Size = New System.Drawing.Size(569, 24)
    Me.BoxCtaNro.TabIndex = 0
    '
    'BtnCta
    '
    Me.BtnCta.AccessibleDescription = "Salir del Sistema"
    Me.BtnCta.AccessibleName = "Salir del Sistema"
    Me.BtnCta.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnCta.BackColor = System.Drawing.SystemColors.HotTrack
    Me.BtnCta.BackgroundImage = My.Resources.Resources.Search
    Me.BtnCta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnCta.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnCta.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnCta.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnCta.Location = New System.Drawing.Point(771, 68)
    Me.BtnCta.Name = "BtnCta"
    Me.BtnCta.Size = New System.Drawing.Size(36, 24)
    Me.BtnCta.TabIndex = 327
    Me.BtnCta.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnCta.UseVisualStyleBackColor = False
    '
    'BtnIde
    '
    Me.BtnIde.AccessibleDescription = "Salir del Sistema"
    Me.BtnIde.AccessibleName = "Salir del Sistema"
    Me.BtnIde.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnIde.BackColor = System.Drawing.SystemColors.HotTrack
    Me.BtnIde.BackgroundImage = My.Resources.Resources.Search
    Me.BtnIde.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnIde.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnIde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnIde.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnIde.Location = New System.Drawing.Point(771, 93)
    Me.BtnIde.Name = "BtnIde"
    Me.BtnIde.Size = New System.Drawing.Size(36, 24)
    Me.BtnIde.TabIndex = 328
    Me.BtnIde.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnIde.UseVisualStyleBackColor = False
    '
    'BtnCdC
    '
    Me.BtnCdC.AccessibleDescription = "Salir del Sistema"
    Me.BtnCdC.AccessibleName = "Salir del Sistema"
    Me.BtnCdC.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnCdC.BackColor = System.Drawing.SystemColors.HotTrack
    Me.BtnCdC.BackgroundImage = My.Resources.Resources.Search
    Me.BtnCdC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnCdC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnCdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnCdC.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnCdC.Location = New System.Drawing.Point(771, 118)
    Me.BtnCdC.Name = "BtnCdC"
    Me.BtnCdC.Size = New System.Drawing.Size(36, 24)
    Me.BtnCdC.TabIndex = 329
    Me.BtnCdC.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnCdC.UseVisualStyleBackColor = False
    '
    'BtnMem
    '
    Me.BtnMem.AccessibleDescription = "Salir del Sistema"
    Me.BtnMem.AccessibleName = "Salir del Sistema"
    Me.BtnMem.AccessibleRole = System.Windows.Forms.AccessibleRole.None
    Me.BtnMem.BackColor = System.Drawing.SystemColors.HotTrack
    Me.BtnMem.BackgroundImage = My.Resources.Resources.Search
    Me.BtnMem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnMem.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnMem.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnMem.Location = New System.Drawing.Point(771, 169)
    Me.BtnMem.Name = "BtnMem"
    Me.BtnMem.Size = New System.Drawing.Size(36, 24)
    Me.BtnMem.TabIndex = 330
    Me.BtnMem.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnMem.UseVisualStyleBackColor = False
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(40, 42)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(152, 25)
    Me.Label1.TabIndex = 331
    Me.Label1.Text = "Nro. Cuenta (Auto.):"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'CheckBox1
    '
    Me.CheckBox1.AutoSize = True
    Me.CheckBox1.Checked = True
    Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
    Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CheckBox1.Location = New System.Drawing.Point(825, 156)
    Me.CheckBox1.Name = "CheckBox1"
    Me.CheckBox1.Size = New System.Drawing.Size(196, 19)
    Me.CheckBox1.TabIndex = 332
    Me.CheckBox1.Text = "Actualizar el Mayor al salir"
    Me.CheckBox1.UseVisualStyleBackColor = True
    '
    'LblCanReg
    '
    Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblCanReg.Location = New System.Drawing.Point(824, 9)
    Me.LblCanReg.Name = "LblCanReg"
    Me.LblCanReg.Size = New System.Drawing.Size(200, 25)
    Me.LblCanReg.TabIndex = 334
    Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LblHabe
    '
    Me.LblHabe.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblHabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblHabe.Location = New System.Drawing.Point(824, 93)
    Me.LblHabe.Name = "LblHabe"
    Me.LblHabe.Size = New System.Drawing.Size(200, 25)
    Me.LblHabe.TabIndex = 341
    Me.LblHabe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblDebe
    '
    Me.LblDebe.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblDebe.Location = New System.Drawing.Point(824, 67)
    Me.LblDebe.Name = "LblDebe"
    Me.LblDebe.Size = New System.Drawing.Size(200, 25)
    Me.LblDebe.TabIndex = 340
    Me.LblDebe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblDife
    '
    Me.LblDife.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblDife.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblDife.Location = New System.Drawing.Point(824, 119)
    Me.LblDife.Name = "LblDife"
    Me.LblDife.Size = New System.Drawing.Size(200, 25)
    Me.LblDife.TabIndex = 339
    Me.LblDife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'LblC14Mon
    '
    Me.LblC14Mon.BackColor = System.Drawing.SystemColors.ActiveCaption
    Me.LblC14Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LblC14Mon.Location = New System.Drawing.Point(824, 41)
    Me.LblC14Mon.Name = "LblC14Mon"
    Me.LblC14Mon.Size = New System.Drawing.Size(200, 25)
    Me.LblC14Mon.TabIndex = 338
    Me.LblC14Mon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'Ch1401b
    '
    Me.AcceptButton = Me.BtnGrabar
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(1038, 606)
    Me.Controls.Add(Me.LblHabe)
    Me.Controls.Add(Me.LblDebe)
    Me.Controls.Add(Me.LblDife)
    Me.Controls.Add(Me.LblC14Mon)
    Me.Controls.Add(Me.LblCanReg)
    Me.Controls.Add(Me.CheckBox1)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.BtnMem)
    Me.Controls.Add(Me.BtnCdC)
    Me.Controls.Add(Me.BtnIde)
    Me.Controls.Add(Me.BtnCta)
    Me.Controls.Add(Me.BoxCtaNro)
    Me.Controls.Add(Me.TxtC15Cod)
    Me.Controls.Add(Me.BtnGrabar)
    Me.Controls.Add(Me.BtnSalir)
    Me.Controls.Add(Me.TxtC15Ide)
    Me.Controls.Add(Me.DGCon15)
    Me.Controls.Add(Me.TxtMsg)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.TxtC15Orden)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.DateC15FehR)
    Me.Controls.Add(Me.TxtC15Ref)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.ComboDoH)
    Me.Controls.Add(Me.TxtC15DoH)
    Me.Controls.Add(Me.TxtC15Mon)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.TxtC15Nv4)
    Me.Controls.Add(Me.TxtC15Nv3)
    Me.Controls.Add(Me.TxtC15Nv2)
    Me.Controls.Add(Me.TxtC15Nv1)
    Me.Controls.Add(Me.LblCdCNam)
    Me.Controls.Add(Me.TxtC15CdC)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.LblAuxNam)
    Me.Controls.Add(Me.TxtC15Aux)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.LblCtaNam)
    Me.Controls.Add(Me.TxtC15CtaE)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.TxtC07Nom)
    Me.Controls.Add(Me.LblTitTip)
    Me.Controls.Add(Me.LblTit)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Location = New System.Drawing.Point(250, 220)
    Me.Name = "Ch1401b"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Ch1401b"
    CType(Me.DGCon15, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents TxtC15Cod As System.Windows.Forms.TextBox
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtC15Ide As System.Windows.Forms.TextBox
    Friend WithEvents DGCon15 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtC15Orden As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateC15FehR As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtC15Ref As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboDoH As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC15DoH As System.Windows.Forms.TextBox
    Friend WithEvents TxtC15Mon As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtC15Nv4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC15Nv3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC15Nv2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC15Nv1 As System.Windows.Forms.TextBox
    Friend WithEvents LblCdCNam As System.Windows.Forms.Label
    Friend WithEvents TxtC15CdC As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblAuxNam As System.Windows.Forms.Label
    Friend WithEvents TxtC15Aux As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblCtaNam As System.Windows.Forms.Label
    Friend WithEvents TxtC15CtaE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC07Nom As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BoxCtaNro As System.Windows.Forms.ComboBox
    Friend WithEvents BtnCta As System.Windows.Forms.Button
    Friend WithEvents BtnIde As System.Windows.Forms.Button
    Friend WithEvents BtnCdC As System.Windows.Forms.Button
    Friend WithEvents BtnMem As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C15IdeCpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15IdeMov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ct7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15CtaL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Aux As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15AUXL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15CdC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Nv1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Nv2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Nv3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Nv4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15CdCl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ejr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Nro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Cpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15DoH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07NOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15fehR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Orden As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Clb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15St1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblHabe As Label
    Friend WithEvents LblDebe As Label
    Friend WithEvents LblDife As Label
    Friend WithEvents LblC14Mon As Label
End Class
