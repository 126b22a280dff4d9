<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1106a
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
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1106a))
        Me.DGClt11 = New System.Windows.Forms.DataGridView()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.LblSaldoBs = New System.Windows.Forms.Label()
        Me.LblCanDoc = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnMoney = New System.Windows.Forms.Button()
        Me.LblSaldoUs = New System.Windows.Forms.Label()
        Me.TxtNombre = New System.Windows.Forms.TextBox()
        Me.RdNotas = New System.Windows.Forms.RadioButton()
        Me.RdDevol = New System.Windows.Forms.RadioButton()
        Me.RdVentas = New System.Windows.Forms.RadioButton()
        Me.RdTodos = New System.Windows.Forms.RadioButton()
        Me.C11Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGClt11
        '
        Me.DGClt11.AllowUserToAddRows = False
        Me.DGClt11.AllowUserToDeleteRows = False
        DataGridViewCellStyle53.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle53
        Me.DGClt11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle54.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.DGClt11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Cia, Me.C11Age, Me.I02Ini, Me.C11Clt, Me.C01Nam, Me.C11SalBs, Me.C11SalUs, Me.CanFac, Me.BtnVer, Me.BtnSel})
        Me.DGClt11.Location = New System.Drawing.Point(40, 121)
        Me.DGClt11.Name = "DGClt11"
        Me.DGClt11.ReadOnly = True
        Me.DGClt11.RowHeadersWidth = 21
        Me.DGClt11.Size = New System.Drawing.Size(1065, 650)
        Me.DGClt11.TabIndex = 0
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(76, 35)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(658, 55)
        Me.LblTit.TabIndex = 1
        Me.LblTit.Text = "Cuentas por Cobrar a Clientes y Relacionados."
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Location = New System.Drawing.Point(81, 97)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(33, 20)
        Me.TxtAge.TabIndex = 2
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtClt
        '
        Me.TxtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtClt.Location = New System.Drawing.Point(137, 97)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(75, 20)
        Me.TxtClt.TabIndex = 3
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSaldoBs
        '
        Me.LblSaldoBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoBs.BackColor = System.Drawing.Color.LightCoral
        Me.LblSaldoBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LblSaldoBs.Location = New System.Drawing.Point(595, 93)
        Me.LblSaldoBs.Name = "LblSaldoBs"
        Me.LblSaldoBs.Size = New System.Drawing.Size(140, 23)
        Me.LblSaldoBs.TabIndex = 4
        Me.LblSaldoBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanDoc
        '
        Me.LblCanDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanDoc.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanDoc.Location = New System.Drawing.Point(901, 93)
        Me.LblCanDoc.Name = "LblCanDoc"
        Me.LblCanDoc.Size = New System.Drawing.Size(54, 23)
        Me.LblCanDoc.TabIndex = 5
        Me.LblCanDoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(949, 774)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(156, 20)
        Me.LblCanReg.TabIndex = 6
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnClt
        '
        Me.BtnClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnClt.Location = New System.Drawing.Point(498, 95)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(80, 23)
        Me.BtnClt.TabIndex = 7
        Me.BtnClt.Text = "Ver Directorio"
        Me.BtnClt.UseVisualStyleBackColor = True
        '
        'BtnRef
        '
        Me.BtnRef.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Location = New System.Drawing.Point(965, 35)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.Size = New System.Drawing.Size(60, 50)
        Me.BtnRef.TabIndex = 3
        Me.BtnRef.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(1041, 35)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(60, 50)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnMoney
        '
        Me.BtnMoney.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMoney.BackgroundImage = My.Resources.Resources.Dinero5
        Me.BtnMoney.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMoney.Location = New System.Drawing.Point(886, 35)
        Me.BtnMoney.Name = "BtnMoney"
        Me.BtnMoney.Size = New System.Drawing.Size(60, 50)
        Me.BtnMoney.TabIndex = 8
        Me.BtnMoney.UseVisualStyleBackColor = True
        '
        'LblSaldoUs
        '
        Me.LblSaldoUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSaldoUs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblSaldoUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.LblSaldoUs.Location = New System.Drawing.Point(747, 93)
        Me.LblSaldoUs.Name = "LblSaldoUs"
        Me.LblSaldoUs.Size = New System.Drawing.Size(140, 23)
        Me.LblSaldoUs.TabIndex = 9
        Me.LblSaldoUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNombre
        '
        Me.TxtNombre.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNombre.Location = New System.Drawing.Point(231, 97)
        Me.TxtNombre.MaxLength = 30
        Me.TxtNombre.Name = "TxtNombre"
        Me.TxtNombre.Size = New System.Drawing.Size(261, 20)
        Me.TxtNombre.TabIndex = 42
        Me.TxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RdNotas
        '
        Me.RdNotas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RdNotas.AutoSize = True
        Me.RdNotas.Location = New System.Drawing.Point(562, 12)
        Me.RdNotas.Name = "RdNotas"
        Me.RdNotas.Size = New System.Drawing.Size(133, 17)
        Me.RdNotas.TabIndex = 46
        Me.RdNotas.Text = "Ver solo N/Db. y N/Cr."
        Me.RdNotas.UseVisualStyleBackColor = True
        '
        'RdDevol
        '
        Me.RdDevol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RdDevol.AutoSize = True
        Me.RdDevol.Location = New System.Drawing.Point(387, 12)
        Me.RdDevol.Name = "RdDevol"
        Me.RdDevol.Size = New System.Drawing.Size(150, 17)
        Me.RdDevol.TabIndex = 45
        Me.RdDevol.Text = "Ver solo DEVOLUCIONES"
        Me.RdDevol.UseVisualStyleBackColor = True
        '
        'RdVentas
        '
        Me.RdVentas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RdVentas.AutoSize = True
        Me.RdVentas.Location = New System.Drawing.Point(202, 12)
        Me.RdVentas.Name = "RdVentas"
        Me.RdVentas.Size = New System.Drawing.Size(109, 17)
        Me.RdVentas.TabIndex = 44
        Me.RdVentas.Text = "Ver solo VENTAS"
        Me.RdVentas.UseVisualStyleBackColor = True
        '
        'RdTodos
        '
        Me.RdTodos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RdTodos.AutoSize = True
        Me.RdTodos.Checked = True
        Me.RdTodos.Location = New System.Drawing.Point(79, 12)
        Me.RdTodos.Name = "RdTodos"
        Me.RdTodos.Size = New System.Drawing.Size(74, 17)
        Me.RdTodos.TabIndex = 43
        Me.RdTodos.TabStop = True
        Me.RdTodos.Text = "Ver Todos"
        Me.RdTodos.UseVisualStyleBackColor = True
        '
        'C11Cia
        '
        Me.C11Cia.DataPropertyName = "C11Cia"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle55.Format = "N0"
        Me.C11Cia.DefaultCellStyle = DataGridViewCellStyle55
        Me.C11Cia.HeaderText = "Cia."
        Me.C11Cia.Name = "C11Cia"
        Me.C11Cia.ReadOnly = True
        Me.C11Cia.Visible = False
        Me.C11Cia.Width = 50
        '
        'C11Age
        '
        Me.C11Age.DataPropertyName = "C11Age"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.Format = "N0"
        Me.C11Age.DefaultCellStyle = DataGridViewCellStyle56
        Me.C11Age.HeaderText = "Age."
        Me.C11Age.Name = "C11Age"
        Me.C11Age.ReadOnly = True
        Me.C11Age.Visible = False
        Me.C11Age.Width = 60
        '
        'I02Ini
        '
        Me.I02Ini.DataPropertyName = "I02Ini"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Ini.DefaultCellStyle = DataGridViewCellStyle57
        Me.I02Ini.HeaderText = "Agencia"
        Me.I02Ini.Name = "I02Ini"
        Me.I02Ini.ReadOnly = True
        Me.I02Ini.Width = 70
        '
        'C11Clt
        '
        Me.C11Clt.DataPropertyName = "C11Clt"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Format = "N0"
        Me.C11Clt.DefaultCellStyle = DataGridViewCellStyle58
        Me.C11Clt.HeaderText = "CLIENTE"
        Me.C11Clt.Name = "C11Clt"
        Me.C11Clt.ReadOnly = True
        Me.C11Clt.Width = 90
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.Width = 370
        '
        'C11SalBs
        '
        Me.C11SalBs.DataPropertyName = "C11SalBs"
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle59.Format = "N2"
        Me.C11SalBs.DefaultCellStyle = DataGridViewCellStyle59
        Me.C11SalBs.HeaderText = "Saldo Bs."
        Me.C11SalBs.Name = "C11SalBs"
        Me.C11SalBs.ReadOnly = True
        Me.C11SalBs.Width = 150
        '
        'C11SalUs
        '
        Me.C11SalUs.DataPropertyName = "C11SalUs"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle60.Format = "N2"
        Me.C11SalUs.DefaultCellStyle = DataGridViewCellStyle60
        Me.C11SalUs.HeaderText = "Saldo US$"
        Me.C11SalUs.Name = "C11SalUs"
        Me.C11SalUs.ReadOnly = True
        Me.C11SalUs.Width = 150
        '
        'CanFac
        '
        Me.CanFac.DataPropertyName = "CanFac"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.Format = "N0"
        Me.CanFac.DefaultCellStyle = DataGridViewCellStyle61
        Me.CanFac.HeaderText = "Can.Docs."
        Me.CanFac.Name = "CanFac"
        Me.CanFac.ReadOnly = True
        Me.CanFac.Width = 80
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Facturas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'CC1106a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1134, 811)
        Me.Controls.Add(Me.RdNotas)
        Me.Controls.Add(Me.RdDevol)
        Me.Controls.Add(Me.RdVentas)
        Me.Controls.Add(Me.RdTodos)
        Me.Controls.Add(Me.TxtNombre)
        Me.Controls.Add(Me.LblSaldoUs)
        Me.Controls.Add(Me.BtnMoney)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblCanDoc)
        Me.Controls.Add(Me.LblSaldoBs)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DGClt11)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1106a"
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGClt11 As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnRef As Button
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents TxtClt As TextBox
    Friend WithEvents LblSaldoBs As Label
    Friend WithEvents LblCanDoc As Label
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnClt As Button
    Friend WithEvents BtnMoney As Button
    Friend WithEvents LblSaldoUs As Label
    Friend WithEvents TxtNombre As TextBox
    Friend WithEvents RdNotas As RadioButton
    Friend WithEvents RdDevol As RadioButton
    Friend WithEvents RdVentas As RadioButton
    Friend WithEvents RdTodos As RadioButton
    Friend WithEvents C11Cia As DataGridViewTextBoxColumn
    Friend WithEvents C11Age As DataGridViewTextBoxColumn
    Friend WithEvents I02Ini As DataGridViewTextBoxColumn
    Friend WithEvents C11Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents C11SalBs As DataGridViewTextBoxColumn
    Friend WithEvents C11SalUs As DataGridViewTextBoxColumn
    Friend WithEvents CanFac As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
