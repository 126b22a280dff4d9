<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1106c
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1106c))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtTrn = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.ChkPendientes = New System.Windows.Forms.CheckBox()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DGClt11 = New System.Windows.Forms.DataGridView()
        Me.C11Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fvcm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblNeto = New System.Windows.Forms.Label()
        Me.LblSaldoBs = New System.Windows.Forms.Label()
        Me.LblSaldoUs = New System.Windows.Forms.Label()
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 8)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(700, 44)
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Age.:"
        '
        'TxtAge
        '
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(70, 60)
        Me.TxtAge.MaxLength = 3
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(45, 20)
        Me.TxtAge.TabIndex = 2
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(130, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cliente:"
        '
        'TxtClt
        '
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(200, 60)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(80, 20)
        Me.TxtClt.TabIndex = 4
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(295, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Trn.:"
        '
        'TxtTrn
        '
        Me.TxtTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn.Location = New System.Drawing.Point(345, 60)
        Me.TxtTrn.MaxLength = 3
        Me.TxtTrn.Name = "TxtTrn"
        Me.TxtTrn.Size = New System.Drawing.Size(50, 20)
        Me.TxtTrn.TabIndex = 6
        Me.TxtTrn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(410, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Desde:"
        '
        'DtpDesde
        '
        Me.DtpDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpDesde.Location = New System.Drawing.Point(470, 60)
        Me.DtpDesde.Name = "DtpDesde"
        Me.DtpDesde.Size = New System.Drawing.Size(100, 20)
        Me.DtpDesde.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(580, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Hasta:"
        '
        'DtpHasta
        '
        Me.DtpHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpHasta.Location = New System.Drawing.Point(640, 60)
        Me.DtpHasta.Name = "DtpHasta"
        Me.DtpHasta.Size = New System.Drawing.Size(100, 20)
        Me.DtpHasta.TabIndex = 10
        '
        'ChkPendientes
        '
        Me.ChkPendientes.AutoSize = True
        Me.ChkPendientes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPendientes.Location = New System.Drawing.Point(760, 62)
        Me.ChkPendientes.Name = "ChkPendientes"
        Me.ChkPendientes.TabIndex = 11
        Me.ChkPendientes.Text = "Solo Pendientes"
        Me.ChkPendientes.UseVisualStyleBackColor = True
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(900, 10)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 12
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.Color.White
        Me.BtnExcel.Location = New System.Drawing.Point(985, 10)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(75, 60)
        Me.BtnExcel.TabIndex = 13
        Me.BtnExcel.Text = ""
        Me.BtnExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Location = New System.Drawing.Point(1070, 10)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExit.Size = New System.Drawing.Size(75, 60)
        Me.BtnExit.TabIndex = 14
        Me.BtnExit.Text = ""
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'DGClt11
        '
        Me.DGClt11.AllowUserToAddRows = False
        Me.DGClt11.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Femi, Me.C11Age, Me.C11Clt, Me.C01Nam, Me.C11Que, Me.C11Fac, Me.C11Seq, Me.C11Trn, Me.I05Nom, Me.C11Fvcm, Me.C11Net, Me.C11Sal, Me.C11SalD, Me.C11IdeR, Me.BtnVer})
        Me.DGClt11.Location = New System.Drawing.Point(20, 100)
        Me.DGClt11.Name = "DGClt11"
        Me.DGClt11.ReadOnly = True
        Me.DGClt11.RowHeadersWidth = 21
        Me.DGClt11.Size = New System.Drawing.Size(1130, 560)
        Me.DGClt11.TabIndex = 15
        '
        'C11Femi
        '
        Me.C11Femi.DataPropertyName = "C11Femi"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Femi.DefaultCellStyle = DataGridViewCellStyle3
        Me.C11Femi.HeaderText = "Emision"
        Me.C11Femi.Name = "C11Femi"
        Me.C11Femi.ReadOnly = True
        Me.C11Femi.Width = 85
        '
        'C11Age
        '
        Me.C11Age.DataPropertyName = "C11Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.C11Age.HeaderText = "Age."
        Me.C11Age.Name = "C11Age"
        Me.C11Age.ReadOnly = True
        Me.C11Age.Width = 40
        '
        'C11Clt
        '
        Me.C11Clt.DataPropertyName = "C11Clt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Clt.DefaultCellStyle = DataGridViewCellStyle5
        Me.C11Clt.HeaderText = "Cliente"
        Me.C11Clt.Name = "C11Clt"
        Me.C11Clt.ReadOnly = True
        Me.C11Clt.Width = 65
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'C11Que
        '
        Me.C11Que.DataPropertyName = "C11Que"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Que.DefaultCellStyle = DataGridViewCellStyle6
        Me.C11Que.HeaderText = "Serie"
        Me.C11Que.Name = "C11Que"
        Me.C11Que.ReadOnly = True
        Me.C11Que.Width = 45
        '
        'C11Fac
        '
        Me.C11Fac.DataPropertyName = "C11Fac"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Fac.DefaultCellStyle = DataGridViewCellStyle7
        Me.C11Fac.HeaderText = "Documento"
        Me.C11Fac.Name = "C11Fac"
        Me.C11Fac.ReadOnly = True
        Me.C11Fac.Width = 75
        '
        'C11Seq
        '
        Me.C11Seq.DataPropertyName = "C11Seq"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Seq.DefaultCellStyle = DataGridViewCellStyle8
        Me.C11Seq.HeaderText = "Seq"
        Me.C11Seq.Name = "C11Seq"
        Me.C11Seq.ReadOnly = True
        Me.C11Seq.Width = 35
        '
        'C11Trn
        '
        Me.C11Trn.DataPropertyName = "C11Trn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Trn.DefaultCellStyle = DataGridViewCellStyle9
        Me.C11Trn.HeaderText = "Trn"
        Me.C11Trn.Name = "C11Trn"
        Me.C11Trn.ReadOnly = True
        Me.C11Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 130
        '
        'C11Fvcm
        '
        Me.C11Fvcm.DataPropertyName = "C11Fvcm"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Fvcm.DefaultCellStyle = DataGridViewCellStyle10
        Me.C11Fvcm.HeaderText = "Vence"
        Me.C11Fvcm.Name = "C11Fvcm"
        Me.C11Fvcm.ReadOnly = True
        Me.C11Fvcm.Width = 85
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.C11Net.DefaultCellStyle = DataGridViewCellStyle11
        Me.C11Net.HeaderText = "Neto Bs."
        Me.C11Net.Name = "C11Net"
        Me.C11Net.ReadOnly = True
        Me.C11Net.Width = 110
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.C11Sal.DefaultCellStyle = DataGridViewCellStyle12
        Me.C11Sal.HeaderText = "Saldo Bs."
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.ReadOnly = True
        Me.C11Sal.Width = 110
        '
        'C11SalD
        '
        Me.C11SalD.DataPropertyName = "C11SalD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.C11SalD.DefaultCellStyle = DataGridViewCellStyle13
        Me.C11SalD.HeaderText = "Saldo US$"
        Me.C11SalD.Name = "C11SalD"
        Me.C11SalD.ReadOnly = True
        Me.C11SalD.Width = 90
        '
        'C11IdeR
        '
        Me.C11IdeR.DataPropertyName = "C11IdeR"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11IdeR.DefaultCellStyle = DataGridViewCellStyle14
        Me.C11IdeR.HeaderText = "Ide"
        Me.C11IdeR.Name = "C11IdeR"
        Me.C11IdeR.ReadOnly = True
        Me.C11IdeR.Width = 60
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 672)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 16
        Me.LblCanReg.Text = "Documentos:"
        '
        'LblNeto
        '
        Me.LblNeto.BackColor = System.Drawing.Color.White
        Me.LblNeto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblNeto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNeto.ForeColor = System.Drawing.Color.Black
        Me.LblNeto.Location = New System.Drawing.Point(720, 668)
        Me.LblNeto.Name = "LblNeto"
        Me.LblNeto.Size = New System.Drawing.Size(130, 22)
        Me.LblNeto.TabIndex = 17
        Me.LblNeto.Text = " "
        '
        'LblSaldoBs
        '
        Me.LblSaldoBs.BackColor = System.Drawing.Color.White
        Me.LblSaldoBs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSaldoBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSaldoBs.ForeColor = System.Drawing.Color.Black
        Me.LblSaldoBs.Location = New System.Drawing.Point(860, 668)
        Me.LblSaldoBs.Name = "LblSaldoBs"
        Me.LblSaldoBs.Size = New System.Drawing.Size(130, 22)
        Me.LblSaldoBs.TabIndex = 18
        Me.LblSaldoBs.Text = " "
        '
        'LblSaldoUs
        '
        Me.LblSaldoUs.BackColor = System.Drawing.Color.White
        Me.LblSaldoUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSaldoUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSaldoUs.ForeColor = System.Drawing.Color.Black
        Me.LblSaldoUs.Location = New System.Drawing.Point(1000, 668)
        Me.LblSaldoUs.Name = "LblSaldoUs"
        Me.LblSaldoUs.Size = New System.Drawing.Size(120, 22)
        Me.LblSaldoUs.TabIndex = 19
        Me.LblSaldoUs.Text = " "
        '
        'CC1106c
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1170, 705)
        Me.Controls.Add(Me.LblSaldoUs)
        Me.Controls.Add(Me.LblSaldoBs)
        Me.Controls.Add(Me.LblNeto)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGClt11)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.ChkPendientes)
        Me.Controls.Add(Me.DtpHasta)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpDesde)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtTrn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1106c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1106c"
        CType(Me.DGClt11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtTrn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DtpHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChkPendientes As System.Windows.Forms.CheckBox
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents DGClt11 As System.Windows.Forms.DataGridView
    Friend WithEvents C11Femi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Seq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Fvcm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11SalD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblNeto As System.Windows.Forms.Label
    Friend WithEvents LblSaldoBs As System.Windows.Forms.Label
    Friend WithEvents LblSaldoUs As System.Windows.Forms.Label
End Class
