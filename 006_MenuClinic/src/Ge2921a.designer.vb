<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge2921a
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
        Me.DtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblDiaH = New System.Windows.Forms.Label()
        Me.LblDiaD = New System.Windows.Forms.Label()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DgG29 = New System.Windows.Forms.DataGridView()
        Me.G29rAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rYea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rSem = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rMin1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rHoM1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rMon1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rMin2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rHoM2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rMon2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rMonT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29rPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblMin1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BoxNamApeAtt = New System.Windows.Forms.ComboBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.LblMin2 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblMinT = New System.Windows.Forms.Label()
        Me.BtnPayRoll = New System.Windows.Forms.Button()
        Me.LblSemana = New System.Windows.Forms.Label()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtYear = New System.Windows.Forms.TextBox()
        Me.TxtWeek = New System.Windows.Forms.TextBox()
        Me.LblMonT = New System.Windows.Forms.Label()
        Me.LblMon2 = New System.Windows.Forms.Label()
        Me.LblMon1 = New System.Windows.Forms.Label()
        CType(Me.DgG29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtpDesde
        '
        Me.DtpDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DtpDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpDesde.Location = New System.Drawing.Point(897, 78)
        Me.DtpDesde.Name = "DtpDesde"
        Me.DtpDesde.Size = New System.Drawing.Size(123, 21)
        Me.DtpDesde.TabIndex = 2
        Me.DtpDesde.Value = New Date(2020, 5, 23, 0, 0, 0, 0)
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(795, 99)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(98, 21)
        Me.Label23.TabIndex = 566
        Me.Label23.Text = "View To :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DtpHasta
        '
        Me.DtpHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DtpHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpHasta.Location = New System.Drawing.Point(897, 99)
        Me.DtpHasta.Name = "DtpHasta"
        Me.DtpHasta.Size = New System.Drawing.Size(123, 21)
        Me.DtpHasta.TabIndex = 3
        Me.DtpHasta.Value = New Date(2020, 5, 23, 0, 0, 0, 0)
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(795, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 21)
        Me.Label22.TabIndex = 565
        Me.Label22.Text = "View From :"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.PeachPuff
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo.Location = New System.Drawing.Point(14, 13)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(508, 83)
        Me.LblTitulo.TabIndex = 609
        Me.LblTitulo.Text = "Weekly Summary of Payments"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDiaH
        '
        Me.LblDiaH.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaH.Location = New System.Drawing.Point(1022, 98)
        Me.LblDiaH.Name = "LblDiaH"
        Me.LblDiaH.Size = New System.Drawing.Size(37, 22)
        Me.LblDiaH.TabIndex = 614
        Me.LblDiaH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDiaD
        '
        Me.LblDiaD.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaD.Location = New System.Drawing.Point(1022, 76)
        Me.LblDiaD.Name = "LblDiaD"
        Me.LblDiaD.Size = New System.Drawing.Size(37, 22)
        Me.LblDiaD.TabIndex = 615
        Me.LblDiaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(376, 99)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(67, 22)
        Me.TxtCodAtt.TabIndex = 4
        Me.TxtCodAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDirAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirAtt.FlatAppearance.BorderSize = 0
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(449, 99)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(76, 24)
        Me.BtnDirAtt.TabIndex = 5
        Me.BtnDirAtt.Text = "Att. Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(530, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 21)
        Me.Label17.TabIndex = 616
        Me.Label17.Text = "Hours  (1):"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DgG29
        '
        Me.DgG29.AllowUserToAddRows = False
        Me.DgG29.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG29.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgG29.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG29.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G29rAtt, Me.G11NamAtt, Me.G29rYea, Me.G29rSem, Me.G29rIni, Me.G29rFin, Me.G29rMin1, Me.G29rHoM1, Me.G29rMon1, Me.G29rMin2, Me.G29rHoM2, Me.G29rMon2, Me.G29rMonT, Me.G29rPag, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG29.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG29.Location = New System.Drawing.Point(14, 127)
        Me.DgG29.Name = "DgG29"
        Me.DgG29.ReadOnly = True
        Me.DgG29.RowHeadersWidth = 20
        Me.DgG29.Size = New System.Drawing.Size(1049, 435)
        Me.DgG29.TabIndex = 1
        '
        'G29rAtt
        '
        Me.G29rAtt.DataPropertyName = "G29rAtt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rAtt.DefaultCellStyle = DataGridViewCellStyle4
        Me.G29rAtt.HeaderText = "Att."
        Me.G29rAtt.Name = "G29rAtt"
        Me.G29rAtt.ReadOnly = True
        Me.G29rAtt.ToolTipText = "Code"
        Me.G29rAtt.Width = 50
        '
        'G11NamAtt
        '
        Me.G11NamAtt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle5
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        '
        'G29rYea
        '
        Me.G29rYea.DataPropertyName = "G29rYea"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rYea.DefaultCellStyle = DataGridViewCellStyle6
        Me.G29rYea.HeaderText = "Year"
        Me.G29rYea.Name = "G29rYea"
        Me.G29rYea.ReadOnly = True
        Me.G29rYea.Width = 40
        '
        'G29rSem
        '
        Me.G29rSem.DataPropertyName = "G29rSem"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rSem.DefaultCellStyle = DataGridViewCellStyle7
        Me.G29rSem.HeaderText = "Week"
        Me.G29rSem.Name = "G29rSem"
        Me.G29rSem.ReadOnly = True
        Me.G29rSem.Width = 40
        '
        'G29rIni
        '
        Me.G29rIni.DataPropertyName = "G29rIni"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rIni.DefaultCellStyle = DataGridViewCellStyle8
        Me.G29rIni.HeaderText = "Start Date"
        Me.G29rIni.Name = "G29rIni"
        Me.G29rIni.ReadOnly = True
        Me.G29rIni.ToolTipText = "Start Date Week"
        Me.G29rIni.Width = 90
        '
        'G29rFin
        '
        Me.G29rFin.DataPropertyName = "G29rFin"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rFin.DefaultCellStyle = DataGridViewCellStyle9
        Me.G29rFin.HeaderText = "End Date"
        Me.G29rFin.Name = "G29rFin"
        Me.G29rFin.ReadOnly = True
        Me.G29rFin.ToolTipText = "End Date Week"
        Me.G29rFin.Width = 90
        '
        'G29rMin1
        '
        Me.G29rMin1.DataPropertyName = "G29rMin1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rMin1.DefaultCellStyle = DataGridViewCellStyle10
        Me.G29rMin1.HeaderText = "Min(1)"
        Me.G29rMin1.Name = "G29rMin1"
        Me.G29rMin1.ReadOnly = True
        Me.G29rMin1.ToolTipText = "Total Minutes(1)"
        Me.G29rMin1.Visible = False
        Me.G29rMin1.Width = 50
        '
        'G29rHoM1
        '
        Me.G29rHoM1.DataPropertyName = "G29rHoM1"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rHoM1.DefaultCellStyle = DataGridViewCellStyle11
        Me.G29rHoM1.HeaderText = "HOURS(1)"
        Me.G29rHoM1.Name = "G29rHoM1"
        Me.G29rHoM1.ReadOnly = True
        Me.G29rHoM1.ToolTipText = "Hours/Minutes"
        Me.G29rHoM1.Width = 60
        '
        'G29rMon1
        '
        Me.G29rMon1.DataPropertyName = "G29rMon1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.G29rMon1.DefaultCellStyle = DataGridViewCellStyle12
        Me.G29rMon1.HeaderText = "Amount(1)"
        Me.G29rMon1.Name = "G29rMon1"
        Me.G29rMon1.ReadOnly = True
        '
        'G29rMin2
        '
        Me.G29rMin2.DataPropertyName = "G29rMin2"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rMin2.DefaultCellStyle = DataGridViewCellStyle13
        Me.G29rMin2.HeaderText = "Min(2)"
        Me.G29rMin2.Name = "G29rMin2"
        Me.G29rMin2.ReadOnly = True
        Me.G29rMin2.ToolTipText = "Total Minutes(2)"
        Me.G29rMin2.Visible = False
        Me.G29rMin2.Width = 50
        '
        'G29rHoM2
        '
        Me.G29rHoM2.DataPropertyName = "G29rHoM2"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rHoM2.DefaultCellStyle = DataGridViewCellStyle14
        Me.G29rHoM2.HeaderText = "HOURS(2)"
        Me.G29rHoM2.Name = "G29rHoM2"
        Me.G29rHoM2.ReadOnly = True
        Me.G29rHoM2.ToolTipText = "Hours/Minutes"
        Me.G29rHoM2.Width = 60
        '
        'G29rMon2
        '
        Me.G29rMon2.DataPropertyName = "G29rMon2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.G29rMon2.DefaultCellStyle = DataGridViewCellStyle15
        Me.G29rMon2.HeaderText = "Amount(2)"
        Me.G29rMon2.Name = "G29rMon2"
        Me.G29rMon2.ReadOnly = True
        '
        'G29rMonT
        '
        Me.G29rMonT.DataPropertyName = "G29rMonT"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.G29rMonT.DefaultCellStyle = DataGridViewCellStyle16
        Me.G29rMonT.HeaderText = "TOTAL(1+2)"
        Me.G29rMonT.Name = "G29rMonT"
        Me.G29rMonT.ReadOnly = True
        '
        'G29rPag
        '
        Me.G29rPag.DataPropertyName = "G29rPag"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29rPag.DefaultCellStyle = DataGridViewCellStyle17
        Me.G29rPag.HeaderText = "Pay"
        Me.G29rPag.Name = "G29rPag"
        Me.G29rPag.ReadOnly = True
        Me.G29rPag.ToolTipText = "P:Payed"
        Me.G29rPag.Width = 30
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View App"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        '
        'LblMin1
        '
        Me.LblMin1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMin1.Location = New System.Drawing.Point(613, 57)
        Me.LblMin1.Name = "LblMin1"
        Me.LblMin1.Size = New System.Drawing.Size(60, 21)
        Me.LblMin1.TabIndex = 617
        Me.LblMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(14, 99)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 21)
        Me.Label15.TabIndex = 610
        Me.Label15.Text = "1- Attendant:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.AllowDrop = True
        Me.BoxNamApeAtt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeAtt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.FormattingEnabled = True
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(119, 99)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(253, 24)
        Me.BoxNamApeAtt.TabIndex = 3
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(924, 565)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(139, 22)
        Me.LblCanReg.TabIndex = 611
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(530, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 21)
        Me.Label13.TabIndex = 618
        Me.Label13.Text = "Hours  (2):"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(727, 565)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(194, 22)
        Me.LblFechaHoy.TabIndex = 613
        Me.LblFechaHoy.Text = "Date: "
        Me.LblFechaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMin2
        '
        Me.LblMin2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMin2.Location = New System.Drawing.Point(613, 78)
        Me.LblMin2.Name = "LblMin2"
        Me.LblMin2.Size = New System.Drawing.Size(60, 21)
        Me.LblMin2.TabIndex = 619
        Me.LblMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnExit.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExit.Location = New System.Drawing.Point(793, 13)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExit.Size = New System.Drawing.Size(103, 34)
        Me.BtnExit.TabIndex = 39
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(14, 565)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(710, 22)
        Me.TxtMsg.TabIndex = 614
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(679, 13)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(107, 34)
        Me.BtnRefresh.TabIndex = 38
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(530, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 21)
        Me.Label7.TabIndex = 620
        Me.Label7.Text = "Hours  (T):"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMinT
        '
        Me.LblMinT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMinT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMinT.Location = New System.Drawing.Point(613, 99)
        Me.LblMinT.Name = "LblMinT"
        Me.LblMinT.Size = New System.Drawing.Size(60, 21)
        Me.LblMinT.TabIndex = 621
        Me.LblMinT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPayRoll
        '
        Me.BtnPayRoll.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPayRoll.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnPayRoll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPayRoll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPayRoll.FlatAppearance.BorderSize = 0
        Me.BtnPayRoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayRoll.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPayRoll.Location = New System.Drawing.Point(529, 13)
        Me.BtnPayRoll.Name = "BtnPayRoll"
        Me.BtnPayRoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPayRoll.Size = New System.Drawing.Size(144, 34)
        Me.BtnPayRoll.TabIndex = 36
        Me.BtnPayRoll.Text = "Calculate Summary"
        Me.BtnPayRoll.UseVisualStyleBackColor = False
        '
        'LblSemana
        '
        Me.LblSemana.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblSemana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSemana.Location = New System.Drawing.Point(897, 54)
        Me.LblSemana.Name = "LblSemana"
        Me.LblSemana.Size = New System.Drawing.Size(162, 22)
        Me.LblSemana.TabIndex = 622
        Me.LblSemana.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnWeek
        '
        Me.BtnWeek.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWeek.FlatAppearance.BorderSize = 0
        Me.BtnWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWeek.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnWeek.Location = New System.Drawing.Point(793, 54)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWeek.Size = New System.Drawing.Size(103, 24)
        Me.BtnWeek.TabIndex = 623
        Me.BtnWeek.Text = "Week Nr."
        Me.BtnWeek.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TxtYear)
        Me.Panel2.Controls.Add(Me.TxtWeek)
        Me.Panel2.Controls.Add(Me.LblMonT)
        Me.Panel2.Controls.Add(Me.LblMon2)
        Me.Panel2.Controls.Add(Me.LblMon1)
        Me.Panel2.Controls.Add(Me.BtnWeek)
        Me.Panel2.Controls.Add(Me.LblSemana)
        Me.Panel2.Controls.Add(Me.BtnPayRoll)
        Me.Panel2.Controls.Add(Me.LblMinT)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.BtnRefresh)
        Me.Panel2.Controls.Add(Me.TxtMsg)
        Me.Panel2.Controls.Add(Me.BtnExit)
        Me.Panel2.Controls.Add(Me.LblMin2)
        Me.Panel2.Controls.Add(Me.LblFechaHoy)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.LblCanReg)
        Me.Panel2.Controls.Add(Me.BoxNamApeAtt)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.LblMin1)
        Me.Panel2.Controls.Add(Me.DgG29)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.BtnDirAtt)
        Me.Panel2.Controls.Add(Me.TxtCodAtt)
        Me.Panel2.Controls.Add(Me.LblDiaD)
        Me.Panel2.Controls.Add(Me.LblDiaH)
        Me.Panel2.Controls.Add(Me.LblTitulo)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.DtpHasta)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.DtpDesde)
        Me.Panel2.Location = New System.Drawing.Point(25, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1085, 603)
        Me.Panel2.TabIndex = 623
        '
        'TxtYear
        '
        Me.TxtYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtYear.Location = New System.Drawing.Point(958, 29)
        Me.TxtYear.MaxLength = 4
        Me.TxtYear.Name = "TxtYear"
        Me.TxtYear.Size = New System.Drawing.Size(57, 22)
        Me.TxtYear.TabIndex = 627
        Me.TxtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtWeek
        '
        Me.TxtWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWeek.Location = New System.Drawing.Point(1018, 29)
        Me.TxtWeek.MaxLength = 2
        Me.TxtWeek.Name = "TxtWeek"
        Me.TxtWeek.Size = New System.Drawing.Size(41, 22)
        Me.TxtWeek.TabIndex = 624
        Me.TxtWeek.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblMonT
        '
        Me.LblMonT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMonT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonT.Location = New System.Drawing.Point(676, 99)
        Me.LblMonT.Name = "LblMonT"
        Me.LblMonT.Size = New System.Drawing.Size(110, 21)
        Me.LblMonT.TabIndex = 626
        Me.LblMonT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMon2
        '
        Me.LblMon2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMon2.Location = New System.Drawing.Point(676, 78)
        Me.LblMon2.Name = "LblMon2"
        Me.LblMon2.Size = New System.Drawing.Size(110, 21)
        Me.LblMon2.TabIndex = 625
        Me.LblMon2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblMon1
        '
        Me.LblMon1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMon1.Location = New System.Drawing.Point(676, 57)
        Me.LblMon1.Name = "LblMon1"
        Me.LblMon1.Size = New System.Drawing.Size(110, 23)
        Me.LblMon1.TabIndex = 624
        Me.LblMon1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ge2921a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1134, 641)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Ge2921a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge2921a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgG29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DtpDesde As DateTimePicker
    Friend WithEvents Label23 As Label
    Friend WithEvents DtpHasta As DateTimePicker
    Friend WithEvents Label22 As Label
    Friend WithEvents LblTitulo As Label
    Friend WithEvents LblDiaH As Label
    Friend WithEvents LblDiaD As Label
    Friend WithEvents TxtCodAtt As TextBox
    Public WithEvents BtnDirAtt As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents DgG29 As DataGridView
    Friend WithEvents LblMin1 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents BoxNamApeAtt As ComboBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LblFechaHoy As Label
    Friend WithEvents LblMin2 As Label
    Public WithEvents BtnExit As Button
    Friend WithEvents TxtMsg As Label
    Public WithEvents BtnRefresh As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents LblMinT As Label
    Public WithEvents BtnPayRoll As Button
    Friend WithEvents LblSemana As Label
    Public WithEvents BtnWeek As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblMonT As Label
    Friend WithEvents LblMon2 As Label
    Friend WithEvents LblMon1 As Label
    Friend WithEvents G29rAtt As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G29rYea As DataGridViewTextBoxColumn
    Friend WithEvents G29rSem As DataGridViewTextBoxColumn
    Friend WithEvents G29rIni As DataGridViewTextBoxColumn
    Friend WithEvents G29rFin As DataGridViewTextBoxColumn
    Friend WithEvents G29rMin1 As DataGridViewTextBoxColumn
    Friend WithEvents G29rHoM1 As DataGridViewTextBoxColumn
    Friend WithEvents G29rMon1 As DataGridViewTextBoxColumn
    Friend WithEvents G29rMin2 As DataGridViewTextBoxColumn
    Friend WithEvents G29rHoM2 As DataGridViewTextBoxColumn
    Friend WithEvents G29rMon2 As DataGridViewTextBoxColumn
    Friend WithEvents G29rMonT As DataGridViewTextBoxColumn
    Friend WithEvents G29rPag As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents TxtWeek As TextBox
    Friend WithEvents TxtYear As TextBox
End Class
