<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1406b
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1406b))
        Me.LblSaldoUs = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblSaldoBs = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DGClt11 = New System.Windows.Forms.DataGridView()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.C14IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14AgeN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Docu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Ped = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Base = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Isr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14SalD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblSaldoUs
        '
        Me.LblSaldoUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoUs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblSaldoUs.Location = New System.Drawing.Point(1012, 99)
        Me.LblSaldoUs.Name = "LblSaldoUs"
        Me.LblSaldoUs.Size = New System.Drawing.Size(125, 23)
        Me.LblSaldoUs.TabIndex = 36
        Me.LblSaldoUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(49, 24)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(389, 33)
        Me.LblCia.TabIndex = 33
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.Color.OliveDrab
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblClt.Location = New System.Drawing.Point(49, 58)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(764, 33)
        Me.LblClt.TabIndex = 32
        Me.LblClt.Text = "Cliente"
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnClt
        '
        Me.BtnClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClt.Location = New System.Drawing.Point(1028, 62)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(161, 23)
        Me.BtnClt.TabIndex = 31
        Me.BtnClt.Text = "Ver Directorio de Clientes"
        Me.BtnClt.UseVisualStyleBackColor = True
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(849, 24)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(156, 20)
        Me.LblCanReg.TabIndex = 30
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSaldoBs
        '
        Me.LblSaldoBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoBs.BackColor = System.Drawing.Color.LightCoral
        Me.LblSaldoBs.Location = New System.Drawing.Point(880, 99)
        Me.LblSaldoBs.Name = "LblSaldoBs"
        Me.LblSaldoBs.Size = New System.Drawing.Size(125, 23)
        Me.LblSaldoBs.TabIndex = 29
        Me.LblSaldoBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Location = New System.Drawing.Point(73, 102)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(30, 20)
        Me.TxtAge.TabIndex = 26
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(444, 24)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(369, 33)
        Me.LblTit.TabIndex = 25
        Me.LblTit.Text = "DOCUMENTOS NUEVOS"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGClt11
        '
        Me.DGClt11.AllowUserToAddRows = False
        Me.DGClt11.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGClt11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGClt11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C14IdeR, Me.C14Clt, Me.C14Cia, Me.C14Age, Me.C14AgeN, Me.C14Que, Me.C14Fac, Me.C14Seq, Me.C14Docu, Me.C14Ped, Me.C14Trn, Me.I05Nom, Me.C14Femi, Me.C14Base, Me.C14Isr, Me.C14Sal, Me.C14SalD, Me.BtnVer})
        Me.DGClt11.Location = New System.Drawing.Point(29, 126)
        Me.DGClt11.Name = "DGClt11"
        Me.DGClt11.ReadOnly = True
        Me.DGClt11.RowHeadersWidth = 21
        Me.DGClt11.Size = New System.Drawing.Size(1185, 633)
        Me.DGClt11.TabIndex = 24
        '
        'BtnRef
        '
        Me.BtnRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Location = New System.Drawing.Point(1032, 24)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.Size = New System.Drawing.Size(70, 28)
        Me.BtnRef.TabIndex = 28
        Me.BtnRef.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(1118, 24)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(70, 28)
        Me.BtnExit.TabIndex = 27
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'C14IdeR
        '
        Me.C14IdeR.DataPropertyName = "C14IdeR"
        Me.C14IdeR.HeaderText = "I.D."
        Me.C14IdeR.Name = "C14IdeR"
        Me.C14IdeR.ReadOnly = True
        Me.C14IdeR.Visible = False
        '
        'C14Clt
        '
        Me.C14Clt.DataPropertyName = "C14Clt"
        Me.C14Clt.HeaderText = "CLIENTE"
        Me.C14Clt.Name = "C14Clt"
        Me.C14Clt.ReadOnly = True
        Me.C14Clt.Visible = False
        '
        'C14Cia
        '
        Me.C14Cia.DataPropertyName = "C14Cia"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N0"
        Me.C14Cia.DefaultCellStyle = DataGridViewCellStyle14
        Me.C14Cia.HeaderText = "Cia."
        Me.C14Cia.Name = "C14Cia"
        Me.C14Cia.ReadOnly = True
        Me.C14Cia.Visible = False
        Me.C14Cia.Width = 50
        '
        'C14Age
        '
        Me.C14Age.DataPropertyName = "C14Age"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N0"
        Me.C14Age.DefaultCellStyle = DataGridViewCellStyle15
        Me.C14Age.HeaderText = "Age."
        Me.C14Age.Name = "C14Age"
        Me.C14Age.ReadOnly = True
        Me.C14Age.Visible = False
        Me.C14Age.Width = 50
        '
        'C14AgeN
        '
        Me.C14AgeN.DataPropertyName = "C14AgeN"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14AgeN.DefaultCellStyle = DataGridViewCellStyle16
        Me.C14AgeN.HeaderText = "Agencia"
        Me.C14AgeN.Name = "C14AgeN"
        Me.C14AgeN.ReadOnly = True
        Me.C14AgeN.Width = 70
        '
        'C14Que
        '
        Me.C14Que.DataPropertyName = "C14Que"
        Me.C14Que.HeaderText = "Tipo"
        Me.C14Que.Name = "C14Que"
        Me.C14Que.ReadOnly = True
        Me.C14Que.Visible = False
        '
        'C14Fac
        '
        Me.C14Fac.DataPropertyName = "C14Fac"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        Me.C14Fac.DefaultCellStyle = DataGridViewCellStyle17
        Me.C14Fac.HeaderText = "Factura"
        Me.C14Fac.Name = "C14Fac"
        Me.C14Fac.ReadOnly = True
        Me.C14Fac.Visible = False
        Me.C14Fac.Width = 80
        '
        'C14Seq
        '
        Me.C14Seq.DataPropertyName = "C14Seq"
        Me.C14Seq.HeaderText = "Cuota"
        Me.C14Seq.Name = "C14Seq"
        Me.C14Seq.ReadOnly = True
        Me.C14Seq.Visible = False
        '
        'C14Docu
        '
        Me.C14Docu.DataPropertyName = "C14Docu"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Docu.DefaultCellStyle = DataGridViewCellStyle18
        Me.C14Docu.HeaderText = "FACTURA"
        Me.C14Docu.Name = "C14Docu"
        Me.C14Docu.ReadOnly = True
        Me.C14Docu.ToolTipText = "Nro. Factura/Documento"
        Me.C14Docu.Width = 90
        '
        'C14Ped
        '
        Me.C14Ped.DataPropertyName = "C14Ped"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Ped.DefaultCellStyle = DataGridViewCellStyle19
        Me.C14Ped.HeaderText = "Documento"
        Me.C14Ped.Name = "C14Ped"
        Me.C14Ped.ReadOnly = True
        Me.C14Ped.ToolTipText = "Nro. Documento"
        Me.C14Ped.Width = 70
        '
        'C14Trn
        '
        Me.C14Trn.DataPropertyName = "C14Trn"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Trn.DefaultCellStyle = DataGridViewCellStyle20
        Me.C14Trn.HeaderText = "Trn."
        Me.C14Trn.Name = "C14Trn"
        Me.C14Trn.ReadOnly = True
        Me.C14Trn.ToolTipText = "Tipo de Operacion"
        Me.C14Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 230
        '
        'C14Femi
        '
        Me.C14Femi.DataPropertyName = "C14Femi"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Femi.DefaultCellStyle = DataGridViewCellStyle21
        Me.C14Femi.HeaderText = "Fecha-Emi."
        Me.C14Femi.Name = "C14Femi"
        Me.C14Femi.ReadOnly = True
        Me.C14Femi.Width = 90
        '
        'C14Base
        '
        Me.C14Base.DataPropertyName = "C14Base"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "n2"
        Me.C14Base.DefaultCellStyle = DataGridViewCellStyle22
        Me.C14Base.HeaderText = "Monto BRUTO"
        Me.C14Base.Name = "C14Base"
        Me.C14Base.ReadOnly = True
        Me.C14Base.ToolTipText = "Monto - Descuento"
        Me.C14Base.Width = 120
        '
        'C14Isr
        '
        Me.C14Isr.DataPropertyName = "C14Isr"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.C14Isr.DefaultCellStyle = DataGridViewCellStyle23
        Me.C14Isr.HeaderText = "I.V.A."
        Me.C14Isr.Name = "C14Isr"
        Me.C14Isr.ReadOnly = True
        Me.C14Isr.ToolTipText = "IVA / Impuesto"
        Me.C14Isr.Width = 120
        '
        'C14Sal
        '
        Me.C14Sal.DataPropertyName = "C14Sal"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.C14Sal.DefaultCellStyle = DataGridViewCellStyle24
        Me.C14Sal.HeaderText = "Monto NETO Bs."
        Me.C14Sal.Name = "C14Sal"
        Me.C14Sal.ReadOnly = True
        Me.C14Sal.ToolTipText = "Saldo del Doc. en Bs."
        Me.C14Sal.Width = 130
        '
        'C14SalD
        '
        Me.C14SalD.DataPropertyName = "C14SalD"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.C14SalD.DefaultCellStyle = DataGridViewCellStyle25
        Me.C14SalD.HeaderText = "Monto NETO US$"
        Me.C14SalD.Name = "C14SalD"
        Me.C14SalD.ReadOnly = True
        Me.C14SalD.ToolTipText = "Saldo del Doc. en Us$."
        Me.C14SalD.Width = 130
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Facturas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'CC1406b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1244, 783)
        Me.Controls.Add(Me.LblSaldoUs)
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
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1406b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1406b"
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblSaldoUs As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents LblClt As Label
    Friend WithEvents BtnClt As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblSaldoBs As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents BtnRef As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents DGClt11 As DataGridView
    Friend WithEvents C14IdeR As DataGridViewTextBoxColumn
    Friend WithEvents C14Clt As DataGridViewTextBoxColumn
    Friend WithEvents C14Cia As DataGridViewTextBoxColumn
    Friend WithEvents C14Age As DataGridViewTextBoxColumn
    Friend WithEvents C14AgeN As DataGridViewTextBoxColumn
    Friend WithEvents C14Que As DataGridViewTextBoxColumn
    Friend WithEvents C14Fac As DataGridViewTextBoxColumn
    Friend WithEvents C14Seq As DataGridViewTextBoxColumn
    Friend WithEvents C14Docu As DataGridViewTextBoxColumn
    Friend WithEvents C14Ped As DataGridViewTextBoxColumn
    Friend WithEvents C14Trn As DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C14Femi As DataGridViewTextBoxColumn
    Friend WithEvents C14Base As DataGridViewTextBoxColumn
    Friend WithEvents C14Isr As DataGridViewTextBoxColumn
    Friend WithEvents C14Sal As DataGridViewTextBoxColumn
    Friend WithEvents C14SalD As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
