<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge2902a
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
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.BoxNamApeAtt = New System.Windows.Forms.ComboBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnPayRoll = New System.Windows.Forms.Button()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.LblMinT = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblMin2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblMin1 = New System.Windows.Forms.Label()
        Me.DgG29 = New System.Windows.Forms.DataGridView()
        Me.G29Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Time1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Time2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Minu1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Minu2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Texto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0G = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29PagoC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G29CUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblDiaD = New System.Windows.Forms.Label()
        Me.LblDiaH = New System.Windows.Forms.Label()
        Me.CBQueVer = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(19, 611)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(837, 22)
        Me.TxtMsg.TabIndex = 614
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(860, 611)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(178, 22)
        Me.LblFechaHoy.TabIndex = 613
        Me.LblFechaHoy.Text = "Date: "
        Me.LblFechaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.AllowDrop = True
        Me.BoxNamApeAtt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeAtt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.FormattingEnabled = True
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(225, 99)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(292, 24)
        Me.BoxNamApeAtt.TabIndex = 3
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1044, 611)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(139, 22)
        Me.LblCanReg.TabIndex = 611
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDirAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirAtt.FlatAppearance.BorderSize = 0
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(601, 99)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(102, 24)
        Me.BtnDirAtt.TabIndex = 5
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(19, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 21)
        Me.Label2.TabIndex = 610
        Me.Label2.Text = "1- Attendant Name/Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(523, 99)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(72, 22)
        Me.TxtCodAtt.TabIndex = 4
        Me.TxtCodAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtnWeek)
        Me.Panel1.Controls.Add(Me.BtnPayRoll)
        Me.Panel1.Controls.Add(Me.ProgressBar)
        Me.Panel1.Controls.Add(Me.LblMinT)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.TxtMsg)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.LblMin2)
        Me.Panel1.Controls.Add(Me.LblFechaHoy)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.BoxNamApeAtt)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LblMin1)
        Me.Panel1.Controls.Add(Me.DgG29)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnDirAtt)
        Me.Panel1.Controls.Add(Me.TxtCodAtt)
        Me.Panel1.Controls.Add(Me.LblDiaD)
        Me.Panel1.Controls.Add(Me.LblDiaH)
        Me.Panel1.Controls.Add(Me.CBQueVer)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(15, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1197, 669)
        Me.Panel1.TabIndex = 10
        '
        'BtnPayRoll
        '
        Me.BtnPayRoll.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPayRoll.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnPayRoll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPayRoll.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPayRoll.FlatAppearance.BorderSize = 0
        Me.BtnPayRoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayRoll.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPayRoll.Location = New System.Drawing.Point(721, 13)
        Me.BtnPayRoll.Name = "BtnPayRoll"
        Me.BtnPayRoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPayRoll.Size = New System.Drawing.Size(150, 30)
        Me.BtnPayRoll.TabIndex = 36
        Me.BtnPayRoll.Text = "Pay Roll Def."
        Me.BtnPayRoll.UseVisualStyleBackColor = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(19, 636)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(1163, 24)
        Me.ProgressBar.TabIndex = 615
        Me.ProgressBar.Visible = False
        '
        'LblMinT
        '
        Me.LblMinT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMinT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMinT.Location = New System.Drawing.Point(814, 97)
        Me.LblMinT.Name = "LblMinT"
        Me.LblMinT.Size = New System.Drawing.Size(58, 21)
        Me.LblMinT.TabIndex = 621
        Me.LblMinT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(731, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 21)
        Me.Label10.TabIndex = 620
        Me.Label10.Text = "Hours  (T):"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(991, 13)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(90, 30)
        Me.BtnRefresh.TabIndex = 38
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1089, 13)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(90, 30)
        Me.BtnSalir.TabIndex = 39
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblMin2
        '
        Me.LblMin2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMin2.Location = New System.Drawing.Point(814, 76)
        Me.LblMin2.Name = "LblMin2"
        Me.LblMin2.Size = New System.Drawing.Size(58, 21)
        Me.LblMin2.TabIndex = 619
        Me.LblMin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(731, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 21)
        Me.Label8.TabIndex = 618
        Me.Label8.Text = "Hours  (2):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMin1
        '
        Me.LblMin1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMin1.Location = New System.Drawing.Point(814, 55)
        Me.LblMin1.Name = "LblMin1"
        Me.LblMin1.Size = New System.Drawing.Size(58, 21)
        Me.LblMin1.TabIndex = 617
        Me.LblMin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.DgG29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G29Ide, Me.G29Date, Me.G29Time1, Me.G29Time2, Me.G29Minu1, Me.G29Minu2, Me.G29Texto, Me.G19Tex0G, Me.G29Att, Me.G11NamAtt, Me.G29PagoC, Me.G29CUS, Me.G11NamCus, Me.BtnDel, Me.BtnMod, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG29.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG29.Location = New System.Drawing.Point(19, 127)
        Me.DgG29.Name = "DgG29"
        Me.DgG29.ReadOnly = True
        Me.DgG29.RowHeadersWidth = 20
        Me.DgG29.Size = New System.Drawing.Size(1163, 480)
        Me.DgG29.TabIndex = 1
        '
        'G29Ide
        '
        Me.G29Ide.DataPropertyName = "G29Ide"
        Me.G29Ide.HeaderText = "I.D."
        Me.G29Ide.Name = "G29Ide"
        Me.G29Ide.ReadOnly = True
        Me.G29Ide.ToolTipText = "Unique I.D."
        Me.G29Ide.Width = 60
        '
        'G29Date
        '
        Me.G29Date.DataPropertyName = "G29Date"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29Date.DefaultCellStyle = DataGridViewCellStyle4
        Me.G29Date.HeaderText = "Date"
        Me.G29Date.Name = "G29Date"
        Me.G29Date.ReadOnly = True
        Me.G29Date.ToolTipText = "Appointment Date"
        Me.G29Date.Width = 80
        '
        'G29Time1
        '
        Me.G29Time1.DataPropertyName = "G29Time1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29Time1.DefaultCellStyle = DataGridViewCellStyle5
        Me.G29Time1.HeaderText = "S.Time"
        Me.G29Time1.Name = "G29Time1"
        Me.G29Time1.ReadOnly = True
        Me.G29Time1.ToolTipText = "Appointment Time"
        Me.G29Time1.Width = 50
        '
        'G29Time2
        '
        Me.G29Time2.DataPropertyName = "G29Time2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29Time2.DefaultCellStyle = DataGridViewCellStyle6
        Me.G29Time2.HeaderText = "E.Time"
        Me.G29Time2.Name = "G29Time2"
        Me.G29Time2.ReadOnly = True
        Me.G29Time2.ToolTipText = "End Time"
        Me.G29Time2.Width = 50
        '
        'G29Minu1
        '
        Me.G29Minu1.DataPropertyName = "G29Minu1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G29Minu1.DefaultCellStyle = DataGridViewCellStyle7
        Me.G29Minu1.HeaderText = "Min(1)"
        Me.G29Minu1.Name = "G29Minu1"
        Me.G29Minu1.ReadOnly = True
        Me.G29Minu1.Width = 50
        '
        'G29Minu2
        '
        Me.G29Minu2.DataPropertyName = "G29Minu2"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G29Minu2.DefaultCellStyle = DataGridViewCellStyle8
        Me.G29Minu2.HeaderText = "Min(2)"
        Me.G29Minu2.Name = "G29Minu2"
        Me.G29Minu2.ReadOnly = True
        Me.G29Minu2.ToolTipText = "Aditional Minutes"
        Me.G29Minu2.Width = 50
        '
        'G29Texto
        '
        Me.G29Texto.DataPropertyName = "G29Texto"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G29Texto.DefaultCellStyle = DataGridViewCellStyle9
        Me.G29Texto.HeaderText = "Attendant Remarks"
        Me.G29Texto.Name = "G29Texto"
        Me.G29Texto.ReadOnly = True
        Me.G29Texto.Visible = False
        Me.G29Texto.Width = 180
        '
        'G19Tex0G
        '
        Me.G19Tex0G.DataPropertyName = "G19Tex0G"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0G.DefaultCellStyle = DataGridViewCellStyle10
        Me.G19Tex0G.HeaderText = "Status"
        Me.G19Tex0G.Name = "G19Tex0G"
        Me.G19Tex0G.ReadOnly = True
        '
        'G29Att
        '
        Me.G29Att.DataPropertyName = "G29Att"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29Att.DefaultCellStyle = DataGridViewCellStyle11
        Me.G29Att.HeaderText = "Att."
        Me.G29Att.Name = "G29Att"
        Me.G29Att.ReadOnly = True
        Me.G29Att.ToolTipText = "Code"
        Me.G29Att.Width = 50
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle12
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        Me.G11NamAtt.Width = 200
        '
        'G29PagoC
        '
        Me.G29PagoC.DataPropertyName = "G29PagoC"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G29PagoC.DefaultCellStyle = DataGridViewCellStyle13
        Me.G29PagoC.HeaderText = "Pay"
        Me.G29PagoC.Name = "G29PagoC"
        Me.G29PagoC.ReadOnly = True
        Me.G29PagoC.ToolTipText = "1:In Process, 2:Null, 3:Payed"
        Me.G29PagoC.Width = 40
        '
        'G29CUS
        '
        Me.G29CUS.DataPropertyName = "G29CUS"
        Me.G29CUS.HeaderText = "Cust."
        Me.G29CUS.Name = "G29CUS"
        Me.G29CUS.ReadOnly = True
        Me.G29CUS.ToolTipText = "Customer Code"
        Me.G29CUS.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle14
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.ToolTipText = "Delete App."
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 60
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnMod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.ToolTipText = "Modify Appointment"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Visible = False
        Me.BtnMod.Width = 60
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(731, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 21)
        Me.Label1.TabIndex = 616
        Me.Label1.Text = "Hours  (1):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDiaD
        '
        Me.LblDiaD.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaD.Location = New System.Drawing.Point(1137, 74)
        Me.LblDiaD.Name = "LblDiaD"
        Me.LblDiaD.Size = New System.Drawing.Size(46, 22)
        Me.LblDiaD.TabIndex = 615
        Me.LblDiaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDiaH
        '
        Me.LblDiaH.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaH.Location = New System.Drawing.Point(1137, 96)
        Me.LblDiaH.Name = "LblDiaH"
        Me.LblDiaH.Size = New System.Drawing.Size(46, 22)
        Me.LblDiaH.TabIndex = 614
        Me.LblDiaH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBQueVer
        '
        Me.CBQueVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBQueVer.FormattingEnabled = True
        Me.CBQueVer.Items.AddRange(New Object() {"0: View All", "1: In Process", "2: Null", "3: Payed"})
        Me.CBQueVer.Location = New System.Drawing.Point(1000, 53)
        Me.CBQueVer.Name = "CBQueVer"
        Me.CBQueVer.Size = New System.Drawing.Size(182, 21)
        Me.CBQueVer.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(889, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 21)
        Me.Label3.TabIndex = 564
        Me.Label3.Text = "1- Select :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.PeachPuff
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo.Location = New System.Drawing.Point(19, 13)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(684, 79)
        Me.LblTitulo.TabIndex = 609
        Me.LblTitulo.Text = "Appointments in Pay Roll File"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(889, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 21)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "2- View From :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(1000, 97)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(133, 21)
        Me.DTPHasta.TabIndex = 3
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(889, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 21)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "3- View To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(1000, 76)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(133, 21)
        Me.DTPDesde.TabIndex = 2
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'BtnWeek
        '
        Me.BtnWeek.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnWeek.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWeek.FlatAppearance.BorderSize = 0
        Me.BtnWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWeek.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnWeek.Location = New System.Drawing.Point(892, 13)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWeek.Size = New System.Drawing.Size(90, 30)
        Me.BtnWeek.TabIndex = 622
        Me.BtnWeek.Text = "WEEK"
        Me.BtnWeek.UseVisualStyleBackColor = False
        '
        'Ge2902a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1226, 688)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Ge2902a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge2902a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgG29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TxtMsg As Label
    Friend WithEvents LblFechaHoy As Label
    Friend WithEvents BoxNamApeAtt As ComboBox
    Friend WithEvents LblCanReg As Label
    Public WithEvents BtnDirAtt As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCodAtt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents CBQueVer As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents DgG29 As DataGridView
    Public WithEvents BtnRefresh As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents LblMinT As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents LblMin2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LblMin1 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblDiaD As Label
    Friend WithEvents LblDiaH As Label
    Public WithEvents BtnPayRoll As Button
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents G29Ide As DataGridViewTextBoxColumn
    Friend WithEvents G29Date As DataGridViewTextBoxColumn
    Friend WithEvents G29Time1 As DataGridViewTextBoxColumn
    Friend WithEvents G29Time2 As DataGridViewTextBoxColumn
    Friend WithEvents G29Minu1 As DataGridViewTextBoxColumn
    Friend WithEvents G29Minu2 As DataGridViewTextBoxColumn
    Friend WithEvents G29Texto As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0G As DataGridViewTextBoxColumn
    Friend WithEvents G29Att As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G29PagoC As DataGridViewTextBoxColumn
    Friend WithEvents G29CUS As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Public WithEvents BtnWeek As Button
End Class
