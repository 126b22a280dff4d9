<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CC1106b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1106b))
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblSaldoBs = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DGClt11 = New System.Windows.Forms.DataGridView()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.RadioB2 = New System.Windows.Forms.RadioButton()
        Me.RadioB1 = New System.Windows.Forms.RadioButton()
        Me.LblSaldoUs = New System.Windows.Forms.Label()
        Me.TxtFac = New System.Windows.Forms.TextBox()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.TxtTrn = New System.Windows.Forms.TextBox()
        Me.C11IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11QFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Ped = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Tot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Mov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnClt
        '
        Me.BtnClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClt.Location = New System.Drawing.Point(986, 58)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(161, 23)
        Me.BtnClt.TabIndex = 18
        Me.BtnClt.Text = "Ver Directorio de Clientes"
        Me.BtnClt.UseVisualStyleBackColor = True
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(990, 745)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(156, 20)
        Me.LblCanReg.TabIndex = 17
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSaldoBs
        '
        Me.LblSaldoBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoBs.BackColor = System.Drawing.Color.LightCoral
        Me.LblSaldoBs.Location = New System.Drawing.Point(853, 95)
        Me.LblSaldoBs.Name = "LblSaldoBs"
        Me.LblSaldoBs.Size = New System.Drawing.Size(120, 23)
        Me.LblSaldoBs.TabIndex = 15
        Me.LblSaldoBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Location = New System.Drawing.Point(60, 98)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(33, 20)
        Me.TxtAge.TabIndex = 11
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnRef
        '
        Me.BtnRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Location = New System.Drawing.Point(986, 20)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.Size = New System.Drawing.Size(75, 28)
        Me.BtnRef.TabIndex = 14
        Me.BtnRef.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(1072, 20)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 28)
        Me.BtnExit.TabIndex = 12
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(457, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(369, 33)
        Me.LblTit.TabIndex = 10
        Me.LblTit.Text = "ESTADO DE CUENTA"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGClt11
        '
        Me.DGClt11.AllowUserToAddRows = False
        Me.DGClt11.AllowUserToDeleteRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DGClt11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DGClt11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11IdeR, Me.C11Cod, Me.C11Cia, Me.C11Age, Me.I02Ini, Me.C11Que, Me.C11Fac, Me.C11Seq, Me.C11QFac, Me.C11Ped, Me.C11Trn, Me.I05Nom, Me.C11Femi, Me.C11Tot, Me.C11Mov, Me.C11Sal, Me.C11SalD, Me.BtnVer, Me.BtnSel})
        Me.DGClt11.Location = New System.Drawing.Point(22, 122)
        Me.DGClt11.Name = "DGClt11"
        Me.DGClt11.ReadOnly = True
        Me.DGClt11.RowHeadersWidth = 21
        Me.DGClt11.Size = New System.Drawing.Size(1160, 619)
        Me.DGClt11.TabIndex = 8
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.Color.OliveDrab
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblClt.Location = New System.Drawing.Point(62, 54)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(764, 33)
        Me.LblClt.TabIndex = 19
        Me.LblClt.Text = "Cliente"
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(62, 20)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(389, 33)
        Me.LblCia.TabIndex = 20
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioB2
        '
        Me.RadioB2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioB2.AutoSize = True
        Me.RadioB2.Location = New System.Drawing.Point(832, 46)
        Me.RadioB2.Name = "RadioB2"
        Me.RadioB2.Size = New System.Drawing.Size(77, 17)
        Me.RadioB2.TabIndex = 21
        Me.RadioB2.Text = "Ver Todas "
        Me.RadioB2.UseVisualStyleBackColor = True
        '
        'RadioB1
        '
        Me.RadioB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioB1.AutoSize = True
        Me.RadioB1.Checked = True
        Me.RadioB1.Location = New System.Drawing.Point(832, 23)
        Me.RadioB1.Name = "RadioB1"
        Me.RadioB1.Size = New System.Drawing.Size(119, 17)
        Me.RadioB1.TabIndex = 22
        Me.RadioB1.TabStop = True
        Me.RadioB1.Text = "Ver solo Pendientes"
        Me.RadioB1.UseVisualStyleBackColor = True
        '
        'LblSaldoUs
        '
        Me.LblSaldoUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoUs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblSaldoUs.Location = New System.Drawing.Point(982, 95)
        Me.LblSaldoUs.Name = "LblSaldoUs"
        Me.LblSaldoUs.Size = New System.Drawing.Size(110, 23)
        Me.LblSaldoUs.TabIndex = 23
        Me.LblSaldoUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtFac
        '
        Me.TxtFac.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtFac.Location = New System.Drawing.Point(122, 98)
        Me.TxtFac.MaxLength = 7
        Me.TxtFac.Name = "TxtFac"
        Me.TxtFac.Size = New System.Drawing.Size(63, 20)
        Me.TxtFac.TabIndex = 12
        Me.TxtFac.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.Location = New System.Drawing.Point(193, 98)
        Me.TxtDoc.MaxLength = 7
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(63, 20)
        Me.TxtDoc.TabIndex = 13
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTrn
        '
        Me.TxtTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrn.Location = New System.Drawing.Point(262, 98)
        Me.TxtTrn.MaxLength = 3
        Me.TxtTrn.Name = "TxtTrn"
        Me.TxtTrn.Size = New System.Drawing.Size(36, 20)
        Me.TxtTrn.TabIndex = 14
        Me.TxtTrn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C11IdeR
        '
        Me.C11IdeR.DataPropertyName = "C11IdeR"
        Me.C11IdeR.HeaderText = "I.D."
        Me.C11IdeR.Name = "C11IdeR"
        Me.C11IdeR.ReadOnly = True
        Me.C11IdeR.Visible = False
        '
        'C11Cod
        '
        Me.C11Cod.DataPropertyName = "C11Cod"
        Me.C11Cod.HeaderText = "CLIENTE"
        Me.C11Cod.Name = "C11Cod"
        Me.C11Cod.ReadOnly = True
        Me.C11Cod.Visible = False
        '
        'C11Cia
        '
        Me.C11Cia.DataPropertyName = "C11Cia"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Format = "N0"
        Me.C11Cia.DefaultCellStyle = DataGridViewCellStyle20
        Me.C11Cia.HeaderText = "Cia."
        Me.C11Cia.Name = "C11Cia"
        Me.C11Cia.ReadOnly = True
        Me.C11Cia.Visible = False
        Me.C11Cia.Width = 50
        '
        'C11Age
        '
        Me.C11Age.DataPropertyName = "C11Age"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N0"
        Me.C11Age.DefaultCellStyle = DataGridViewCellStyle21
        Me.C11Age.HeaderText = "Age."
        Me.C11Age.Name = "C11Age"
        Me.C11Age.ReadOnly = True
        Me.C11Age.Visible = False
        Me.C11Age.Width = 50
        '
        'I02Ini
        '
        Me.I02Ini.DataPropertyName = "I02Ini"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Ini.DefaultCellStyle = DataGridViewCellStyle22
        Me.I02Ini.HeaderText = "Agencia"
        Me.I02Ini.Name = "I02Ini"
        Me.I02Ini.ReadOnly = True
        Me.I02Ini.Width = 65
        '
        'C11Que
        '
        Me.C11Que.DataPropertyName = "C11Que"
        Me.C11Que.HeaderText = "Tipo"
        Me.C11Que.Name = "C11Que"
        Me.C11Que.ReadOnly = True
        Me.C11Que.Visible = False
        '
        'C11Fac
        '
        Me.C11Fac.DataPropertyName = "C11Fac"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N0"
        Me.C11Fac.DefaultCellStyle = DataGridViewCellStyle23
        Me.C11Fac.HeaderText = "Factura"
        Me.C11Fac.Name = "C11Fac"
        Me.C11Fac.ReadOnly = True
        Me.C11Fac.Visible = False
        Me.C11Fac.Width = 80
        '
        'C11Seq
        '
        Me.C11Seq.DataPropertyName = "C11Seq"
        Me.C11Seq.HeaderText = "Cuota"
        Me.C11Seq.Name = "C11Seq"
        Me.C11Seq.ReadOnly = True
        Me.C11Seq.Visible = False
        '
        'C11QFac
        '
        Me.C11QFac.DataPropertyName = "C11QFac"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11QFac.DefaultCellStyle = DataGridViewCellStyle24
        Me.C11QFac.HeaderText = "FACTURA"
        Me.C11QFac.Name = "C11QFac"
        Me.C11QFac.ReadOnly = True
        Me.C11QFac.ToolTipText = "Nro. Factura/Documento"
        Me.C11QFac.Width = 80
        '
        'C11Ped
        '
        Me.C11Ped.DataPropertyName = "C11Ped"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Ped.DefaultCellStyle = DataGridViewCellStyle25
        Me.C11Ped.HeaderText = "Docmto."
        Me.C11Ped.Name = "C11Ped"
        Me.C11Ped.ReadOnly = True
        Me.C11Ped.Width = 70
        '
        'C11Trn
        '
        Me.C11Trn.DataPropertyName = "C11Trn"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Trn.DefaultCellStyle = DataGridViewCellStyle26
        Me.C11Trn.HeaderText = "Trn."
        Me.C11Trn.Name = "C11Trn"
        Me.C11Trn.ReadOnly = True
        Me.C11Trn.ToolTipText = "Tipo de Operacion"
        Me.C11Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 220
        '
        'C11Femi
        '
        Me.C11Femi.DataPropertyName = "C11Femi"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Femi.DefaultCellStyle = DataGridViewCellStyle27
        Me.C11Femi.HeaderText = "Fecha-Emi."
        Me.C11Femi.Name = "C11Femi"
        Me.C11Femi.ReadOnly = True
        Me.C11Femi.Width = 90
        '
        'C11Tot
        '
        Me.C11Tot.DataPropertyName = "C11Tot"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "n2"
        Me.C11Tot.DefaultCellStyle = DataGridViewCellStyle28
        Me.C11Tot.HeaderText = "Monto Neto"
        Me.C11Tot.Name = "C11Tot"
        Me.C11Tot.ReadOnly = True
        Me.C11Tot.Width = 120
        '
        'C11Mov
        '
        Me.C11Mov.DataPropertyName = "C11Mov"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        Me.C11Mov.DefaultCellStyle = DataGridViewCellStyle29
        Me.C11Mov.HeaderText = "Cobrado"
        Me.C11Mov.Name = "C11Mov"
        Me.C11Mov.ReadOnly = True
        Me.C11Mov.Width = 120
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        Me.C11Sal.DefaultCellStyle = DataGridViewCellStyle30
        Me.C11Sal.HeaderText = "Saldo Bs."
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.ReadOnly = True
        Me.C11Sal.ToolTipText = "Saldo Pendiente en Bs."
        Me.C11Sal.Width = 130
        '
        'C11SalD
        '
        Me.C11SalD.DataPropertyName = "C11SalD"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        Me.C11SalD.DefaultCellStyle = DataGridViewCellStyle31
        Me.C11SalD.HeaderText = "Saldo US$"
        Me.C11SalD.Name = "C11SalD"
        Me.C11SalD.ReadOnly = True
        Me.C11SalD.Width = 120
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Facturas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 35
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
        'CC1106b
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1204, 782)
        Me.Controls.Add(Me.TxtTrn)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.TxtFac)
        Me.Controls.Add(Me.LblSaldoUs)
        Me.Controls.Add(Me.RadioB1)
        Me.Controls.Add(Me.RadioB2)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblSaldoBs)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DGClt11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1106b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1106b"
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnClt As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblSaldoBs As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents BtnRef As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents DGClt11 As DataGridView
    Friend WithEvents LblClt As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents RadioB2 As RadioButton
    Friend WithEvents RadioB1 As RadioButton
    Friend WithEvents LblSaldoUs As Label
    Friend WithEvents TxtFac As TextBox
    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents TxtTrn As TextBox
    Friend WithEvents C11IdeR As DataGridViewTextBoxColumn
    Friend WithEvents C11Cod As DataGridViewTextBoxColumn
    Friend WithEvents C11Cia As DataGridViewTextBoxColumn
    Friend WithEvents C11Age As DataGridViewTextBoxColumn
    Friend WithEvents I02Ini As DataGridViewTextBoxColumn
    Friend WithEvents C11Que As DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As DataGridViewTextBoxColumn
    Friend WithEvents C11Seq As DataGridViewTextBoxColumn
    Friend WithEvents C11QFac As DataGridViewTextBoxColumn
    Friend WithEvents C11Ped As DataGridViewTextBoxColumn
    Friend WithEvents C11Trn As DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C11Femi As DataGridViewTextBoxColumn
    Friend WithEvents C11Tot As DataGridViewTextBoxColumn
    Friend WithEvents C11Mov As DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As DataGridViewTextBoxColumn
    Friend WithEvents C11SalD As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
