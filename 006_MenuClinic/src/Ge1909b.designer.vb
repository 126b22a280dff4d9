<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1909b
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
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CbG03Dpt = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19AttGru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0700 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0715 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0730 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0745 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0800 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0815 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0830 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0845 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0900 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0915 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0930 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt0945 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1000 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1015 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1030 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1045 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1200 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1215 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1230 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1245 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1315 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1330 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1345 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1400 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1415 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1430 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1445 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1500 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1515 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1530 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1545 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1600 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1615 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1630 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1645 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1700 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1715 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1730 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1745 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1800 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1815 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1830 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1845 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1900 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1915 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1930 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt1945 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt2000 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wt2015 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WError = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.Color.Black
        Me.BtnRefresh.Location = New System.Drawing.Point(354, 18)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(150, 28)
        Me.BtnRefresh.TabIndex = 636
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1292, 739)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(372, 22)
        Me.LblCanReg.TabIndex = 643
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDirAtt.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDirAtt.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnDirAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirAtt.FlatAppearance.BorderSize = 0
        Me.BtnDirAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(162, 17)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(150, 28)
        Me.BtnDirAtt.TabIndex = 638
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CbG03Dpt)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(1125, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 47)
        Me.Panel1.TabIndex = 632
        '
        'CbG03Dpt
        '
        Me.CbG03Dpt.DisplayMember = "G03dDptNam"
        Me.CbG03Dpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG03Dpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG03Dpt.Location = New System.Drawing.Point(31, 10)
        Me.CbG03Dpt.Name = "CbG03Dpt"
        Me.CbG03Dpt.Size = New System.Drawing.Size(246, 24)
        Me.CbG03Dpt.TabIndex = 645
        Me.CbG03Dpt.ValueMember = "G03dDpt"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(282, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 21)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "Date :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(332, 9)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(164, 24)
        Me.DTPDesde.TabIndex = 1
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(42, 739)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1244, 22)
        Me.TxtMsg.TabIndex = 641
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19AttGru, Me.G11NamAtt, Me.G10Color, Me.Wt0700, Me.Wt0715, Me.Wt0730, Me.Wt0745, Me.Wt0800, Me.Wt0815, Me.Wt0830, Me.Wt0845, Me.Wt0900, Me.Wt0915, Me.Wt0930, Me.Wt0945, Me.Wt1000, Me.Wt1015, Me.Wt1030, Me.Wt1045, Me.Wt1100, Me.Wt1115, Me.Wt1130, Me.Wt1145, Me.Wt1200, Me.Wt1215, Me.Wt1230, Me.Wt1245, Me.Wt1300, Me.Wt1315, Me.Wt1330, Me.Wt1345, Me.Wt1400, Me.Wt1415, Me.Wt1430, Me.Wt1445, Me.Wt1500, Me.Wt1515, Me.Wt1530, Me.Wt1545, Me.Wt1600, Me.Wt1615, Me.Wt1630, Me.Wt1645, Me.Wt1700, Me.Wt1715, Me.Wt1730, Me.Wt1745, Me.Wt1800, Me.Wt1815, Me.Wt1830, Me.Wt1845, Me.Wt1900, Me.Wt1915, Me.Wt1930, Me.Wt1945, Me.Wt2000, Me.Wt2015, Me.WError, Me.BtnMod, Me.BtnVer})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.Location = New System.Drawing.Point(42, 101)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Size = New System.Drawing.Size(1622, 634)
        Me.DgG19.TabIndex = 631
        '
        'G19AttGru
        '
        Me.G19AttGru.DataPropertyName = "G19AttGru"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19AttGru.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19AttGru.HeaderText = "Att.Code"
        Me.G19AttGru.Name = "G19AttGru"
        Me.G19AttGru.ReadOnly = True
        Me.G19AttGru.ToolTipText = "Attendant Code"
        Me.G19AttGru.Visible = False
        Me.G19AttGru.Width = 60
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
        'G10Color
        '
        Me.G10Color.DataPropertyName = "G10Color"
        Me.G10Color.HeaderText = "Color"
        Me.G10Color.Name = "G10Color"
        Me.G10Color.ReadOnly = True
        Me.G10Color.Visible = False
        Me.G10Color.Width = 40
        '
        'Wt0700
        '
        Me.Wt0700.DataPropertyName = "Wt0700"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Wt0700.DefaultCellStyle = DataGridViewCellStyle6
        Me.Wt0700.HeaderText = "07"
        Me.Wt0700.Name = "Wt0700"
        Me.Wt0700.ReadOnly = True
        Me.Wt0700.ToolTipText = "Appointment Time"
        Me.Wt0700.Width = 24
        '
        'Wt0715
        '
        Me.Wt0715.DataPropertyName = "Wt0715"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Wt0715.DefaultCellStyle = DataGridViewCellStyle7
        Me.Wt0715.HeaderText = "am"
        Me.Wt0715.Name = "Wt0715"
        Me.Wt0715.ReadOnly = True
        Me.Wt0715.Width = 24
        '
        'Wt0730
        '
        Me.Wt0730.DataPropertyName = "Wt0730"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Wt0730.DefaultCellStyle = DataGridViewCellStyle8
        Me.Wt0730.HeaderText = "/"
        Me.Wt0730.Name = "Wt0730"
        Me.Wt0730.ReadOnly = True
        Me.Wt0730.Width = 24
        '
        'Wt0745
        '
        Me.Wt0745.DataPropertyName = "Wt0745"
        Me.Wt0745.HeaderText = ""
        Me.Wt0745.Name = "Wt0745"
        Me.Wt0745.ReadOnly = True
        Me.Wt0745.Width = 24
        '
        'Wt0800
        '
        Me.Wt0800.DataPropertyName = "Wt0800"
        Me.Wt0800.HeaderText = "08"
        Me.Wt0800.Name = "Wt0800"
        Me.Wt0800.ReadOnly = True
        Me.Wt0800.Width = 24
        '
        'Wt0815
        '
        Me.Wt0815.DataPropertyName = "Wt0815"
        Me.Wt0815.HeaderText = "am"
        Me.Wt0815.Name = "Wt0815"
        Me.Wt0815.ReadOnly = True
        Me.Wt0815.Width = 24
        '
        'Wt0830
        '
        Me.Wt0830.DataPropertyName = "Wt0830"
        Me.Wt0830.HeaderText = "/"
        Me.Wt0830.Name = "Wt0830"
        Me.Wt0830.ReadOnly = True
        Me.Wt0830.Width = 24
        '
        'Wt0845
        '
        Me.Wt0845.DataPropertyName = "Wt0845"
        Me.Wt0845.HeaderText = ""
        Me.Wt0845.Name = "Wt0845"
        Me.Wt0845.ReadOnly = True
        Me.Wt0845.Width = 24
        '
        'Wt0900
        '
        Me.Wt0900.DataPropertyName = "Wt0900"
        Me.Wt0900.HeaderText = "09"
        Me.Wt0900.Name = "Wt0900"
        Me.Wt0900.ReadOnly = True
        Me.Wt0900.Width = 24
        '
        'Wt0915
        '
        Me.Wt0915.DataPropertyName = "Wt0915"
        Me.Wt0915.HeaderText = "am"
        Me.Wt0915.Name = "Wt0915"
        Me.Wt0915.ReadOnly = True
        Me.Wt0915.Width = 24
        '
        'Wt0930
        '
        Me.Wt0930.DataPropertyName = "Wt0930"
        Me.Wt0930.HeaderText = "/"
        Me.Wt0930.Name = "Wt0930"
        Me.Wt0930.ReadOnly = True
        Me.Wt0930.Width = 24
        '
        'Wt0945
        '
        Me.Wt0945.DataPropertyName = "Wt0945"
        Me.Wt0945.HeaderText = ""
        Me.Wt0945.Name = "Wt0945"
        Me.Wt0945.ReadOnly = True
        Me.Wt0945.Width = 24
        '
        'Wt1000
        '
        Me.Wt1000.DataPropertyName = "Wt1000"
        Me.Wt1000.HeaderText = "10"
        Me.Wt1000.Name = "Wt1000"
        Me.Wt1000.ReadOnly = True
        Me.Wt1000.Width = 24
        '
        'Wt1015
        '
        Me.Wt1015.DataPropertyName = "Wt1015"
        Me.Wt1015.HeaderText = "am"
        Me.Wt1015.Name = "Wt1015"
        Me.Wt1015.ReadOnly = True
        Me.Wt1015.Width = 24
        '
        'Wt1030
        '
        Me.Wt1030.DataPropertyName = "Wt1030"
        Me.Wt1030.HeaderText = "/"
        Me.Wt1030.Name = "Wt1030"
        Me.Wt1030.ReadOnly = True
        Me.Wt1030.Width = 24
        '
        'Wt1045
        '
        Me.Wt1045.DataPropertyName = "Wt1045"
        Me.Wt1045.HeaderText = ""
        Me.Wt1045.Name = "Wt1045"
        Me.Wt1045.ReadOnly = True
        Me.Wt1045.Width = 24
        '
        'Wt1100
        '
        Me.Wt1100.DataPropertyName = "Wt1100"
        Me.Wt1100.HeaderText = "11"
        Me.Wt1100.Name = "Wt1100"
        Me.Wt1100.ReadOnly = True
        Me.Wt1100.Width = 24
        '
        'Wt1115
        '
        Me.Wt1115.DataPropertyName = "Wt1115"
        Me.Wt1115.HeaderText = "am"
        Me.Wt1115.Name = "Wt1115"
        Me.Wt1115.ReadOnly = True
        Me.Wt1115.Width = 24
        '
        'Wt1130
        '
        Me.Wt1130.DataPropertyName = "Wt1130"
        Me.Wt1130.HeaderText = "/"
        Me.Wt1130.Name = "Wt1130"
        Me.Wt1130.ReadOnly = True
        Me.Wt1130.Width = 24
        '
        'Wt1145
        '
        Me.Wt1145.DataPropertyName = "Wt1145"
        Me.Wt1145.HeaderText = ""
        Me.Wt1145.Name = "Wt1145"
        Me.Wt1145.ReadOnly = True
        Me.Wt1145.Width = 24
        '
        'Wt1200
        '
        Me.Wt1200.DataPropertyName = "Wt1200"
        Me.Wt1200.HeaderText = "12"
        Me.Wt1200.Name = "Wt1200"
        Me.Wt1200.ReadOnly = True
        Me.Wt1200.Width = 24
        '
        'Wt1215
        '
        Me.Wt1215.DataPropertyName = "Wt1215"
        Me.Wt1215.HeaderText = "M"
        Me.Wt1215.Name = "Wt1215"
        Me.Wt1215.ReadOnly = True
        Me.Wt1215.Width = 24
        '
        'Wt1230
        '
        Me.Wt1230.DataPropertyName = "Wt1230"
        Me.Wt1230.HeaderText = "/"
        Me.Wt1230.Name = "Wt1230"
        Me.Wt1230.ReadOnly = True
        Me.Wt1230.Width = 24
        '
        'Wt1245
        '
        Me.Wt1245.DataPropertyName = "Wt1245"
        Me.Wt1245.HeaderText = ""
        Me.Wt1245.Name = "Wt1245"
        Me.Wt1245.ReadOnly = True
        Me.Wt1245.Width = 24
        '
        'Wt1300
        '
        Me.Wt1300.DataPropertyName = "Wt1300"
        Me.Wt1300.HeaderText = "01"
        Me.Wt1300.Name = "Wt1300"
        Me.Wt1300.ReadOnly = True
        Me.Wt1300.Width = 24
        '
        'Wt1315
        '
        Me.Wt1315.DataPropertyName = "Wt1315"
        Me.Wt1315.HeaderText = "pm"
        Me.Wt1315.Name = "Wt1315"
        Me.Wt1315.ReadOnly = True
        Me.Wt1315.Width = 24
        '
        'Wt1330
        '
        Me.Wt1330.DataPropertyName = "Wt1330"
        Me.Wt1330.HeaderText = "/"
        Me.Wt1330.Name = "Wt1330"
        Me.Wt1330.ReadOnly = True
        Me.Wt1330.Width = 24
        '
        'Wt1345
        '
        Me.Wt1345.DataPropertyName = "Wt1345"
        Me.Wt1345.HeaderText = ""
        Me.Wt1345.Name = "Wt1345"
        Me.Wt1345.ReadOnly = True
        Me.Wt1345.Width = 24
        '
        'Wt1400
        '
        Me.Wt1400.DataPropertyName = "Wt1400"
        Me.Wt1400.HeaderText = "02"
        Me.Wt1400.Name = "Wt1400"
        Me.Wt1400.ReadOnly = True
        Me.Wt1400.Width = 24
        '
        'Wt1415
        '
        Me.Wt1415.DataPropertyName = "Wt1415"
        Me.Wt1415.HeaderText = "pm"
        Me.Wt1415.Name = "Wt1415"
        Me.Wt1415.ReadOnly = True
        Me.Wt1415.Width = 24
        '
        'Wt1430
        '
        Me.Wt1430.DataPropertyName = "Wt1430"
        Me.Wt1430.HeaderText = "/"
        Me.Wt1430.Name = "Wt1430"
        Me.Wt1430.ReadOnly = True
        Me.Wt1430.Width = 24
        '
        'Wt1445
        '
        Me.Wt1445.DataPropertyName = "Wt1445"
        Me.Wt1445.HeaderText = ""
        Me.Wt1445.Name = "Wt1445"
        Me.Wt1445.ReadOnly = True
        Me.Wt1445.Width = 24
        '
        'Wt1500
        '
        Me.Wt1500.DataPropertyName = "Wt1500"
        Me.Wt1500.HeaderText = "03"
        Me.Wt1500.Name = "Wt1500"
        Me.Wt1500.ReadOnly = True
        Me.Wt1500.Width = 24
        '
        'Wt1515
        '
        Me.Wt1515.DataPropertyName = "Wt1515"
        Me.Wt1515.HeaderText = "pm"
        Me.Wt1515.Name = "Wt1515"
        Me.Wt1515.ReadOnly = True
        Me.Wt1515.Width = 24
        '
        'Wt1530
        '
        Me.Wt1530.DataPropertyName = "Wt1530"
        Me.Wt1530.HeaderText = "/"
        Me.Wt1530.Name = "Wt1530"
        Me.Wt1530.ReadOnly = True
        Me.Wt1530.Width = 24
        '
        'Wt1545
        '
        Me.Wt1545.DataPropertyName = "Wt1545"
        Me.Wt1545.HeaderText = ""
        Me.Wt1545.Name = "Wt1545"
        Me.Wt1545.ReadOnly = True
        Me.Wt1545.Width = 24
        '
        'Wt1600
        '
        Me.Wt1600.DataPropertyName = "Wt1600"
        Me.Wt1600.HeaderText = "04"
        Me.Wt1600.Name = "Wt1600"
        Me.Wt1600.ReadOnly = True
        Me.Wt1600.Width = 24
        '
        'Wt1615
        '
        Me.Wt1615.DataPropertyName = "Wt1615"
        Me.Wt1615.HeaderText = "pm"
        Me.Wt1615.Name = "Wt1615"
        Me.Wt1615.ReadOnly = True
        Me.Wt1615.Width = 24
        '
        'Wt1630
        '
        Me.Wt1630.DataPropertyName = "Wt1630"
        Me.Wt1630.HeaderText = "/"
        Me.Wt1630.Name = "Wt1630"
        Me.Wt1630.ReadOnly = True
        Me.Wt1630.Width = 24
        '
        'Wt1645
        '
        Me.Wt1645.DataPropertyName = "Wt1645"
        Me.Wt1645.HeaderText = ""
        Me.Wt1645.Name = "Wt1645"
        Me.Wt1645.ReadOnly = True
        Me.Wt1645.Width = 24
        '
        'Wt1700
        '
        Me.Wt1700.DataPropertyName = "Wt1700"
        Me.Wt1700.HeaderText = "05"
        Me.Wt1700.Name = "Wt1700"
        Me.Wt1700.ReadOnly = True
        Me.Wt1700.Width = 24
        '
        'Wt1715
        '
        Me.Wt1715.DataPropertyName = "Wt1715"
        Me.Wt1715.HeaderText = "pm"
        Me.Wt1715.Name = "Wt1715"
        Me.Wt1715.ReadOnly = True
        Me.Wt1715.Width = 24
        '
        'Wt1730
        '
        Me.Wt1730.DataPropertyName = "Wt1730"
        Me.Wt1730.HeaderText = "/"
        Me.Wt1730.Name = "Wt1730"
        Me.Wt1730.ReadOnly = True
        Me.Wt1730.Width = 24
        '
        'Wt1745
        '
        Me.Wt1745.DataPropertyName = "Wt1745"
        Me.Wt1745.HeaderText = ""
        Me.Wt1745.Name = "Wt1745"
        Me.Wt1745.ReadOnly = True
        Me.Wt1745.Width = 24
        '
        'Wt1800
        '
        Me.Wt1800.DataPropertyName = "Wt1800"
        Me.Wt1800.HeaderText = "06"
        Me.Wt1800.Name = "Wt1800"
        Me.Wt1800.ReadOnly = True
        Me.Wt1800.Width = 24
        '
        'Wt1815
        '
        Me.Wt1815.DataPropertyName = "Wt1815"
        Me.Wt1815.HeaderText = "pm"
        Me.Wt1815.Name = "Wt1815"
        Me.Wt1815.ReadOnly = True
        Me.Wt1815.Width = 24
        '
        'Wt1830
        '
        Me.Wt1830.DataPropertyName = "Wt1830"
        Me.Wt1830.HeaderText = "/"
        Me.Wt1830.Name = "Wt1830"
        Me.Wt1830.ReadOnly = True
        Me.Wt1830.Width = 24
        '
        'Wt1845
        '
        Me.Wt1845.DataPropertyName = "Wt1845"
        Me.Wt1845.HeaderText = ""
        Me.Wt1845.Name = "Wt1845"
        Me.Wt1845.ReadOnly = True
        Me.Wt1845.Width = 24
        '
        'Wt1900
        '
        Me.Wt1900.DataPropertyName = "Wt1900"
        Me.Wt1900.HeaderText = "07"
        Me.Wt1900.Name = "Wt1900"
        Me.Wt1900.ReadOnly = True
        Me.Wt1900.Width = 24
        '
        'Wt1915
        '
        Me.Wt1915.DataPropertyName = "Wt1915"
        Me.Wt1915.HeaderText = "pm"
        Me.Wt1915.Name = "Wt1915"
        Me.Wt1915.ReadOnly = True
        Me.Wt1915.Width = 24
        '
        'Wt1930
        '
        Me.Wt1930.DataPropertyName = "Wt1930"
        Me.Wt1930.HeaderText = "/"
        Me.Wt1930.Name = "Wt1930"
        Me.Wt1930.ReadOnly = True
        Me.Wt1930.Width = 24
        '
        'Wt1945
        '
        Me.Wt1945.DataPropertyName = "Wt1945"
        Me.Wt1945.HeaderText = ""
        Me.Wt1945.Name = "Wt1945"
        Me.Wt1945.ReadOnly = True
        Me.Wt1945.Width = 24
        '
        'Wt2000
        '
        Me.Wt2000.DataPropertyName = "Wt2000"
        Me.Wt2000.HeaderText = "08"
        Me.Wt2000.Name = "Wt2000"
        Me.Wt2000.ReadOnly = True
        Me.Wt2000.Visible = False
        Me.Wt2000.Width = 24
        '
        'Wt2015
        '
        Me.Wt2015.DataPropertyName = "Wt2015"
        Me.Wt2015.HeaderText = "pm"
        Me.Wt2015.Name = "Wt2015"
        Me.Wt2015.ReadOnly = True
        Me.Wt2015.Visible = False
        Me.Wt2015.Width = 24
        '
        'WError
        '
        Me.WError.DataPropertyName = "WError"
        Me.WError.HeaderText = "Err."
        Me.WError.Name = "WError"
        Me.WError.ReadOnly = True
        Me.WError.Width = 30
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.Black
        Me.BtnSalir.Location = New System.Drawing.Point(531, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(150, 28)
        Me.BtnSalir.TabIndex = 637
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(42, 51)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(1075, 47)
        Me.LblTitulo.TabIndex = 640
        Me.LblTitulo.Text = "Attendants Appointments Schedule"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ge1909b
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1706, 781)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1909b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1909b"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Public WithEvents BtnDirAtt As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTPDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents DgG19 As System.Windows.Forms.DataGridView
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents CbG03Dpt As System.Windows.Forms.ComboBox
    Friend WithEvents G19AttGru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10Color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0700 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0715 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0730 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0745 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0800 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0815 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0830 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0845 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0900 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0915 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0930 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt0945 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1000 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1015 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1030 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1045 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1230 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1245 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1300 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1315 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1330 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1345 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1400 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1415 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1430 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1445 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1500 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1515 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1530 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1545 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1600 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1615 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1630 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1645 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1700 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1715 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1730 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1745 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1800 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1815 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1830 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1845 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1900 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1915 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1930 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt1945 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt2000 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wt2015 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WError As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
