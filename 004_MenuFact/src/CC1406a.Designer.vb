<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1406a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1406a))
        Me.LblSaldoUs = New System.Windows.Forms.Label()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblCanDoc = New System.Windows.Forms.Label()
        Me.LblSaldoBs = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DGClt14 = New System.Windows.Forms.DataGridView()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.RdVentas = New System.Windows.Forms.RadioButton()
        Me.RdTodos = New System.Windows.Forms.RadioButton()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.RdDevol = New System.Windows.Forms.RadioButton()
        Me.RdNotas = New System.Windows.Forms.RadioButton()
        Me.TxtNombre = New System.Windows.Forms.TextBox()
        Me.C14Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14SalBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14SalUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGClt14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblSaldoUs
        '
        Me.LblSaldoUs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblSaldoUs.Location = New System.Drawing.Point(675, 95)
        Me.LblSaldoUs.Name = "LblSaldoUs"
        Me.LblSaldoUs.Size = New System.Drawing.Size(128, 23)
        Me.LblSaldoUs.TabIndex = 21
        Me.LblSaldoUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnClt
        '
        Me.BtnClt.Location = New System.Drawing.Point(428, 95)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.Size = New System.Drawing.Size(83, 23)
        Me.BtnClt.TabIndex = 19
        Me.BtnClt.Text = "Ver Directorio"
        Me.BtnClt.UseVisualStyleBackColor = True
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(864, 766)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(156, 20)
        Me.LblCanReg.TabIndex = 18
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanDoc
        '
        Me.LblCanDoc.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanDoc.Location = New System.Drawing.Point(818, 95)
        Me.LblCanDoc.Name = "LblCanDoc"
        Me.LblCanDoc.Size = New System.Drawing.Size(51, 23)
        Me.LblCanDoc.TabIndex = 17
        Me.LblCanDoc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSaldoBs
        '
        Me.LblSaldoBs.BackColor = System.Drawing.Color.LightCoral
        Me.LblSaldoBs.Location = New System.Drawing.Point(536, 95)
        Me.LblSaldoBs.Name = "LblSaldoBs"
        Me.LblSaldoBs.Size = New System.Drawing.Size(129, 23)
        Me.LblSaldoBs.TabIndex = 16
        Me.LblSaldoBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtClt
        '
        Me.TxtClt.Location = New System.Drawing.Point(122, 97)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(64, 20)
        Me.TxtClt.TabIndex = 14
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAge
        '
        Me.TxtAge.Location = New System.Drawing.Point(72, 97)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(33, 20)
        Me.TxtAge.TabIndex = 12
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(41, 35)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(658, 55)
        Me.LblTit.TabIndex = 11
        Me.LblTit.Text = "Resumen de Documentos NUEVOS en Proceso Diario"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGClt14
        '
        Me.DGClt14.AllowUserToAddRows = False
        Me.DGClt14.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt14.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt14.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt14.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C14Cia, Me.C14Age, Me.C14Clt, Me.C01Nam, Me.C14SalBs, Me.C14SalUs, Me.CanFac, Me.BtnVer, Me.BtnSel})
        Me.DGClt14.Location = New System.Drawing.Point(40, 121)
        Me.DGClt14.Name = "DGClt14"
        Me.DGClt14.ReadOnly = True
        Me.DGClt14.RowHeadersWidth = 21
        Me.DGClt14.Size = New System.Drawing.Size(980, 642)
        Me.DGClt14.TabIndex = 10
        '
        'BtnRef
        '
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Location = New System.Drawing.Point(884, 35)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.Size = New System.Drawing.Size(60, 50)
        Me.BtnRef.TabIndex = 15
        Me.BtnRef.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(960, 35)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(60, 50)
        Me.BtnExit.TabIndex = 13
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'RdVentas
        '
        Me.RdVentas.AutoSize = True
        Me.RdVentas.Location = New System.Drawing.Point(178, 8)
        Me.RdVentas.Name = "RdVentas"
        Me.RdVentas.Size = New System.Drawing.Size(109, 17)
        Me.RdVentas.TabIndex = 37
        Me.RdVentas.Text = "Ver solo VENTAS"
        Me.RdVentas.UseVisualStyleBackColor = True
        '
        'RdTodos
        '
        Me.RdTodos.AutoSize = True
        Me.RdTodos.Checked = True
        Me.RdTodos.Location = New System.Drawing.Point(55, 8)
        Me.RdTodos.Name = "RdTodos"
        Me.RdTodos.Size = New System.Drawing.Size(74, 17)
        Me.RdTodos.TabIndex = 36
        Me.RdTodos.TabStop = True
        Me.RdTodos.Text = "Ver Todos"
        Me.RdTodos.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Location = New System.Drawing.Point(812, 35)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(60, 50)
        Me.BtnPrint.TabIndex = 38
        Me.BtnPrint.UseVisualStyleBackColor = True
        '
        'RdDevol
        '
        Me.RdDevol.AutoSize = True
        Me.RdDevol.Location = New System.Drawing.Point(363, 8)
        Me.RdDevol.Name = "RdDevol"
        Me.RdDevol.Size = New System.Drawing.Size(150, 17)
        Me.RdDevol.TabIndex = 39
        Me.RdDevol.Text = "Ver solo DEVOLUCIONES"
        Me.RdDevol.UseVisualStyleBackColor = True
        '
        'RdNotas
        '
        Me.RdNotas.AutoSize = True
        Me.RdNotas.Location = New System.Drawing.Point(538, 8)
        Me.RdNotas.Name = "RdNotas"
        Me.RdNotas.Size = New System.Drawing.Size(133, 17)
        Me.RdNotas.TabIndex = 40
        Me.RdNotas.Text = "Ver solo N/Db. y N/Cr."
        Me.RdNotas.UseVisualStyleBackColor = True
        '
        'TxtNombre
        '
        Me.TxtNombre.Location = New System.Drawing.Point(204, 97)
        Me.TxtNombre.MaxLength = 30
        Me.TxtNombre.Name = "TxtNombre"
        Me.TxtNombre.Size = New System.Drawing.Size(219, 20)
        Me.TxtNombre.TabIndex = 41
        Me.TxtNombre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C14Cia
        '
        Me.C14Cia.DataPropertyName = "C14Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        Me.C14Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.C14Cia.HeaderText = "Cia."
        Me.C14Cia.Name = "C14Cia"
        Me.C14Cia.ReadOnly = True
        Me.C14Cia.Visible = False
        Me.C14Cia.Width = 50
        '
        'C14Age
        '
        Me.C14Age.DataPropertyName = "C14Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        Me.C14Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.C14Age.HeaderText = "Age."
        Me.C14Age.Name = "C14Age"
        Me.C14Age.ReadOnly = True
        Me.C14Age.Width = 50
        '
        'C14Clt
        '
        Me.C14Clt.DataPropertyName = "C14Clt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.C14Clt.DefaultCellStyle = DataGridViewCellStyle5
        Me.C14Clt.HeaderText = "CLIENTE"
        Me.C14Clt.Name = "C14Clt"
        Me.C14Clt.ReadOnly = True
        Me.C14Clt.Width = 80
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.Width = 340
        '
        'C14SalBs
        '
        Me.C14SalBs.DataPropertyName = "C14SalBs"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C14SalBs.DefaultCellStyle = DataGridViewCellStyle6
        Me.C14SalBs.HeaderText = "Saldo Bs."
        Me.C14SalBs.Name = "C14SalBs"
        Me.C14SalBs.ReadOnly = True
        Me.C14SalBs.Width = 150
        '
        'C14SalUs
        '
        Me.C14SalUs.DataPropertyName = "C14SalUs"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C14SalUs.DefaultCellStyle = DataGridViewCellStyle7
        Me.C14SalUs.HeaderText = "Saldo US$"
        Me.C14SalUs.Name = "C14SalUs"
        Me.C14SalUs.ReadOnly = True
        Me.C14SalUs.Width = 140
        '
        'CanFac
        '
        Me.CanFac.DataPropertyName = "CanFac"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N0"
        Me.CanFac.DefaultCellStyle = DataGridViewCellStyle8
        Me.CanFac.HeaderText = "Can.Docs."
        Me.CanFac.Name = "CanFac"
        Me.CanFac.ReadOnly = True
        Me.CanFac.Width = 70
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Facturas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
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
        'CC1406a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1060, 807)
        Me.Controls.Add(Me.TxtNombre)
        Me.Controls.Add(Me.RdNotas)
        Me.Controls.Add(Me.RdDevol)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.RdVentas)
        Me.Controls.Add(Me.RdTodos)
        Me.Controls.Add(Me.LblSaldoUs)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblCanDoc)
        Me.Controls.Add(Me.LblSaldoBs)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DGClt14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1406a"
        CType(Me.DGClt14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblSaldoUs As System.Windows.Forms.Label
    Friend WithEvents BtnClt As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblCanDoc As System.Windows.Forms.Label
    Friend WithEvents LblSaldoBs As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents DGClt14 As System.Windows.Forms.DataGridView
    Friend WithEvents RdVentas As System.Windows.Forms.RadioButton
    Friend WithEvents RdTodos As System.Windows.Forms.RadioButton
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents RdDevol As System.Windows.Forms.RadioButton
    Friend WithEvents RdNotas As System.Windows.Forms.RadioButton
    Friend WithEvents TxtNombre As System.Windows.Forms.TextBox
    Friend WithEvents C14Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C14Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C14Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C14SalBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C14SalUs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanFac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
