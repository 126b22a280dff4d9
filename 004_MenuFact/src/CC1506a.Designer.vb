<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1506a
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1506a))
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
        Me.DGClt15 = New System.Windows.Forms.DataGridView()
        Me.C15Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15AgeN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Docu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Chq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Pend = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.LblMonUs = New System.Windows.Forms.Label()
        Me.DGResumen = New System.Windows.Forms.DataGridView()
        Me.RC15Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RI05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15MonBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15MonUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15AjuBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15AjuUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGClt15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGResumen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 8)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(600, 44)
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
        'DGClt15
        '
        Me.DGClt15.AllowUserToAddRows = False
        Me.DGClt15.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt15.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C15Femi, Me.C15AgeN, Me.C15Cod, Me.C01Nam, Me.C15Docu, Me.C15Trn, Me.I05Nom, Me.C15Chq, Me.C15Mon, Me.C15MonD, Me.C15Pend, Me.C15IdeR, Me.C15IdeR1, Me.BtnEli})
        Me.DGClt15.Location = New System.Drawing.Point(20, 100)
        Me.DGClt15.Name = "DGClt15"
        Me.DGClt15.ReadOnly = True
        Me.DGClt15.RowHeadersWidth = 21
        Me.DGClt15.Size = New System.Drawing.Size(1130, 420)
        Me.DGClt15.TabIndex = 15
        '
        'C15Femi
        '
        Me.C15Femi.DataPropertyName = "C15Femi"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Femi.DefaultCellStyle = DataGridViewCellStyle3
        Me.C15Femi.HeaderText = "Fecha"
        Me.C15Femi.Name = "C15Femi"
        Me.C15Femi.ReadOnly = True
        Me.C15Femi.Width = 85
        '
        'C15AgeN
        '
        Me.C15AgeN.DataPropertyName = "C15AgeN"
        Me.C15AgeN.HeaderText = "Age."
        Me.C15AgeN.Name = "C15AgeN"
        Me.C15AgeN.ReadOnly = True
        Me.C15AgeN.Width = 60
        '
        'C15Cod
        '
        Me.C15Cod.DataPropertyName = "C15Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.C15Cod.HeaderText = "Cliente"
        Me.C15Cod.Name = "C15Cod"
        Me.C15Cod.ReadOnly = True
        Me.C15Cod.Width = 65
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'C15Docu
        '
        Me.C15Docu.DataPropertyName = "C15Docu"
        Me.C15Docu.HeaderText = "Documento"
        Me.C15Docu.Name = "C15Docu"
        Me.C15Docu.ReadOnly = True
        Me.C15Docu.Width = 110
        '
        'C15Trn
        '
        Me.C15Trn.DataPropertyName = "C15Trn"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Trn.DefaultCellStyle = DataGridViewCellStyle5
        Me.C15Trn.HeaderText = "Trn"
        Me.C15Trn.Name = "C15Trn"
        Me.C15Trn.ReadOnly = True
        Me.C15Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 130
        '
        'C15Chq
        '
        Me.C15Chq.DataPropertyName = "C15Chq"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Chq.DefaultCellStyle = DataGridViewCellStyle6
        Me.C15Chq.HeaderText = "Cheque"
        Me.C15Chq.Name = "C15Chq"
        Me.C15Chq.ReadOnly = True
        Me.C15Chq.Width = 70
        '
        'C15Mon
        '
        Me.C15Mon.DataPropertyName = "C15Mon"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C15Mon.DefaultCellStyle = DataGridViewCellStyle7
        Me.C15Mon.HeaderText = "Monto Bs."
        Me.C15Mon.Name = "C15Mon"
        Me.C15Mon.ReadOnly = True
        Me.C15Mon.Width = 110
        '
        'C15MonD
        '
        Me.C15MonD.DataPropertyName = "C15MonD"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.C15MonD.DefaultCellStyle = DataGridViewCellStyle8
        Me.C15MonD.HeaderText = "Monto US$"
        Me.C15MonD.Name = "C15MonD"
        Me.C15MonD.ReadOnly = True
        Me.C15MonD.Width = 90
        '
        'C15Pend
        '
        Me.C15Pend.DataPropertyName = "C15Pend"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Pend.DefaultCellStyle = DataGridViewCellStyle9
        Me.C15Pend.HeaderText = "Est."
        Me.C15Pend.Name = "C15Pend"
        Me.C15Pend.ReadOnly = True
        Me.C15Pend.Width = 45
        '
        'C15IdeR
        '
        Me.C15IdeR.DataPropertyName = "C15IdeR"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15IdeR.DefaultCellStyle = DataGridViewCellStyle10
        Me.C15IdeR.HeaderText = "Ide"
        Me.C15IdeR.Name = "C15IdeR"
        Me.C15IdeR.ReadOnly = True
        Me.C15IdeR.Width = 60
        '
        'C15IdeR1
        '
        Me.C15IdeR1.DataPropertyName = "C15IdeR1"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15IdeR1.DefaultCellStyle = DataGridViewCellStyle11
        Me.C15IdeR1.HeaderText = "Ide Cob."
        Me.C15IdeR1.Name = "C15IdeR1"
        Me.C15IdeR1.ReadOnly = True
        Me.C15IdeR1.Width = 60
        '
        'BtnEli
        '
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Elim."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 45
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 532)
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
        Me.LblMonBs.Location = New System.Drawing.Point(760, 528)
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
        Me.LblMonUs.Location = New System.Drawing.Point(900, 528)
        Me.LblMonUs.Name = "LblMonUs"
        Me.LblMonUs.Size = New System.Drawing.Size(120, 22)
        Me.LblMonUs.TabIndex = 18
        Me.LblMonUs.Text = " "
        '
        'DGResumen
        '
        Me.DGResumen.AllowUserToAddRows = False
        Me.DGResumen.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGResumen.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DGResumen.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGResumen.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DGResumen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGResumen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RC15Trn, Me.RI05Nom, Me.I05Abr, Me.C15MonBs, Me.C15MonUs, Me.C15AjuBs, Me.C15AjuUs})
        Me.DGResumen.Location = New System.Drawing.Point(20, 560)
        Me.DGResumen.Name = "DGResumen"
        Me.DGResumen.ReadOnly = True
        Me.DGResumen.RowHeadersWidth = 21
        Me.DGResumen.Size = New System.Drawing.Size(800, 170)
        Me.DGResumen.TabIndex = 19
        '
        'RC15Trn
        '
        Me.RC15Trn.DataPropertyName = "C15Trn"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.RC15Trn.DefaultCellStyle = DataGridViewCellStyle14
        Me.RC15Trn.HeaderText = "Trn"
        Me.RC15Trn.Name = "RC15Trn"
        Me.RC15Trn.ReadOnly = True
        Me.RC15Trn.Width = 45
        '
        'RI05Nom
        '
        Me.RI05Nom.DataPropertyName = "I05Nom"
        Me.RI05Nom.HeaderText = "Transaccion"
        Me.RI05Nom.Name = "RI05Nom"
        Me.RI05Nom.ReadOnly = True
        Me.RI05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I05Abr
        '
        Me.I05Abr.DataPropertyName = "I05Abr"
        Me.I05Abr.HeaderText = "Forma"
        Me.I05Abr.Name = "I05Abr"
        Me.I05Abr.ReadOnly = True
        Me.I05Abr.Width = 80
        '
        'C15MonBs
        '
        Me.C15MonBs.DataPropertyName = "C15MonBs"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.C15MonBs.DefaultCellStyle = DataGridViewCellStyle15
        Me.C15MonBs.HeaderText = "Cobrado Bs."
        Me.C15MonBs.Name = "C15MonBs"
        Me.C15MonBs.ReadOnly = True
        Me.C15MonBs.Width = 120
        '
        'C15MonUs
        '
        Me.C15MonUs.DataPropertyName = "C15MonUs"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.C15MonUs.DefaultCellStyle = DataGridViewCellStyle16
        Me.C15MonUs.HeaderText = "Cobrado US$"
        Me.C15MonUs.Name = "C15MonUs"
        Me.C15MonUs.ReadOnly = True
        Me.C15MonUs.Width = 100
        '
        'C15AjuBs
        '
        Me.C15AjuBs.DataPropertyName = "C15AjuBs"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.C15AjuBs.DefaultCellStyle = DataGridViewCellStyle17
        Me.C15AjuBs.HeaderText = "Ajustes Bs."
        Me.C15AjuBs.Name = "C15AjuBs"
        Me.C15AjuBs.ReadOnly = True
        Me.C15AjuBs.Width = 110
        '
        'C15AjuUs
        '
        Me.C15AjuUs.DataPropertyName = "C15AjuUs"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.C15AjuUs.DefaultCellStyle = DataGridViewCellStyle18
        Me.C15AjuUs.HeaderText = "Ajustes US$"
        Me.C15AjuUs.Name = "C15AjuUs"
        Me.C15AjuUs.ReadOnly = True
        Me.C15AjuUs.Width = 100
        '
        'CC1506a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1170, 745)
        Me.Controls.Add(Me.DGResumen)
        Me.Controls.Add(Me.LblMonUs)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGClt15)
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
        Me.Name = "CC1506a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1506a"
        CType(Me.DGClt15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGResumen, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DGClt15 As System.Windows.Forms.DataGridView
    Friend WithEvents C15Femi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15AgeN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Docu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Chq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15Pend As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents LblMonUs As System.Windows.Forms.Label
    Friend WithEvents DGResumen As System.Windows.Forms.DataGridView
    Friend WithEvents RC15Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RI05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Abr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15MonBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15MonUs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15AjuBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C15AjuUs As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
