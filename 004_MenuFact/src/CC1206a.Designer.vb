<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1206a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1206a))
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
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnResumen = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DGClt12 = New System.Windows.Forms.DataGridView()
        Me.C12Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Chq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.LblMonUs = New System.Windows.Forms.Label()
        CType(Me.DGClt12, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(815, 10)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 11
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnResumen
        '
        Me.BtnResumen.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnResumen.BackgroundImage = My.Resources.Resources.Dinero5
        Me.BtnResumen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnResumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResumen.ForeColor = System.Drawing.Color.White
        Me.BtnResumen.Location = New System.Drawing.Point(900, 10)
        Me.BtnResumen.Name = "BtnResumen"
        Me.BtnResumen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResumen.Size = New System.Drawing.Size(75, 60)
        Me.BtnResumen.TabIndex = 12
        Me.BtnResumen.Text = "Resumen"
        Me.BtnResumen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnResumen.UseVisualStyleBackColor = False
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
        'DGClt12
        '
        Me.DGClt12.AllowUserToAddRows = False
        Me.DGClt12.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt12.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Femi, Me.C12Age, Me.C12Clt, Me.C01Nam, Me.C12Que, Me.C12Fac, Me.C12Seq, Me.C12Trn, Me.I05Nom, Me.C12Bco, Me.C12Chq, Me.C12Mon, Me.C12MonD, Me.C12IdeR, Me.C12IdeR1, Me.BtnSel})
        Me.DGClt12.Location = New System.Drawing.Point(20, 100)
        Me.DGClt12.Name = "DGClt12"
        Me.DGClt12.ReadOnly = True
        Me.DGClt12.RowHeadersWidth = 21
        Me.DGClt12.Size = New System.Drawing.Size(1130, 560)
        Me.DGClt12.TabIndex = 15
        '
        'C12Femi
        '
        Me.C12Femi.DataPropertyName = "C12Femi"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Femi.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12Femi.HeaderText = "Fecha"
        Me.C12Femi.Name = "C12Femi"
        Me.C12Femi.ReadOnly = True
        Me.C12Femi.Width = 85
        '
        'C12Age
        '
        Me.C12Age.DataPropertyName = "C12Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12Age.HeaderText = "Age."
        Me.C12Age.Name = "C12Age"
        Me.C12Age.ReadOnly = True
        Me.C12Age.Width = 40
        '
        'C12Clt
        '
        Me.C12Clt.DataPropertyName = "C12Clt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Clt.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12Clt.HeaderText = "Cliente"
        Me.C12Clt.Name = "C12Clt"
        Me.C12Clt.ReadOnly = True
        Me.C12Clt.Width = 65
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'C12Que
        '
        Me.C12Que.DataPropertyName = "C12Que"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Que.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12Que.HeaderText = "Serie"
        Me.C12Que.Name = "C12Que"
        Me.C12Que.ReadOnly = True
        Me.C12Que.Width = 45
        '
        'C12Fac
        '
        Me.C12Fac.DataPropertyName = "C12Fac"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Fac.DefaultCellStyle = DataGridViewCellStyle7
        Me.C12Fac.HeaderText = "Documento"
        Me.C12Fac.Name = "C12Fac"
        Me.C12Fac.ReadOnly = True
        Me.C12Fac.Width = 75
        '
        'C12Seq
        '
        Me.C12Seq.DataPropertyName = "C12Seq"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Seq.DefaultCellStyle = DataGridViewCellStyle8
        Me.C12Seq.HeaderText = "Seq"
        Me.C12Seq.Name = "C12Seq"
        Me.C12Seq.ReadOnly = True
        Me.C12Seq.Width = 35
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle9
        Me.C12Trn.HeaderText = "Trn"
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.ReadOnly = True
        Me.C12Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 130
        '
        'C12Bco
        '
        Me.C12Bco.DataPropertyName = "C12Bco"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Bco.DefaultCellStyle = DataGridViewCellStyle10
        Me.C12Bco.HeaderText = "Bco."
        Me.C12Bco.Name = "C12Bco"
        Me.C12Bco.ReadOnly = True
        Me.C12Bco.Width = 45
        '
        'C12Chq
        '
        Me.C12Chq.DataPropertyName = "C12Chq"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Chq.DefaultCellStyle = DataGridViewCellStyle11
        Me.C12Chq.HeaderText = "Cheque"
        Me.C12Chq.Name = "C12Chq"
        Me.C12Chq.ReadOnly = True
        Me.C12Chq.Width = 70
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.C12Mon.DefaultCellStyle = DataGridViewCellStyle12
        Me.C12Mon.HeaderText = "Monto Bs."
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.ReadOnly = True
        Me.C12Mon.Width = 110
        '
        'C12MonD
        '
        Me.C12MonD.DataPropertyName = "C12MonD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.C12MonD.DefaultCellStyle = DataGridViewCellStyle13
        Me.C12MonD.HeaderText = "Monto US$"
        Me.C12MonD.Name = "C12MonD"
        Me.C12MonD.ReadOnly = True
        Me.C12MonD.Width = 90
        '
        'C12IdeR
        '
        Me.C12IdeR.DataPropertyName = "C12IdeR"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12IdeR.DefaultCellStyle = DataGridViewCellStyle14
        Me.C12IdeR.HeaderText = "Ide"
        Me.C12IdeR.Name = "C12IdeR"
        Me.C12IdeR.ReadOnly = True
        Me.C12IdeR.Width = 60
        '
        'C12IdeR1
        '
        Me.C12IdeR1.DataPropertyName = "C12IdeR1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12IdeR1.DefaultCellStyle = DataGridViewCellStyle15
        Me.C12IdeR1.HeaderText = "Ide Cob."
        Me.C12IdeR1.Name = "C12IdeR1"
        Me.C12IdeR1.ReadOnly = True
        Me.C12IdeR1.Width = 60
        '
        'BtnSel
        '
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 672)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 16
        Me.LblCanReg.Text = "Registros:"
        '
        'LblMonBs
        '
        Me.LblMonBs.BackColor = System.Drawing.Color.White
        Me.LblMonBs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.ForeColor = System.Drawing.Color.Black
        Me.LblMonBs.Location = New System.Drawing.Point(860, 668)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(130, 22)
        Me.LblMonBs.TabIndex = 17
        Me.LblMonBs.Text = " "
        '
        'LblMonUs
        '
        Me.LblMonUs.BackColor = System.Drawing.Color.White
        Me.LblMonUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonUs.ForeColor = System.Drawing.Color.Black
        Me.LblMonUs.Location = New System.Drawing.Point(1000, 668)
        Me.LblMonUs.Name = "LblMonUs"
        Me.LblMonUs.Size = New System.Drawing.Size(120, 22)
        Me.LblMonUs.TabIndex = 18
        Me.LblMonUs.Text = " "
        '
        'CC1206a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1170, 705)
        Me.Controls.Add(Me.LblMonUs)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGClt12)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnResumen)
        Me.Controls.Add(Me.BtnRef)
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
        Me.Name = "CC1206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1206a"
        CType(Me.DGClt12, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnResumen As System.Windows.Forms.Button
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents DGClt12 As System.Windows.Forms.DataGridView
    Friend WithEvents C12Femi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Seq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Bco As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Chq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents LblMonUs As System.Windows.Forms.Label
End Class
