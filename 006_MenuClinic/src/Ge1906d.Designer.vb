<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1906d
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnDirCus = New System.Windows.Forms.Button()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNamAtt = New System.Windows.Forms.TextBox()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboCualApp = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.DTPToday = New System.Windows.Forms.DateTimePicker()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtNamCus = New System.Windows.Forms.TextBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Step = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19AttGru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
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
        Me.BtnRefresh.Location = New System.Drawing.Point(811, 23)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(180, 34)
        Me.BtnRefresh.TabIndex = 601
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExcel.FlatAppearance.BorderSize = 0
        Me.BtnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.Color.Black
        Me.BtnExcel.Location = New System.Drawing.Point(200, 24)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(180, 34)
        Me.BtnExcel.TabIndex = 598
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.Color.Black
        Me.BtnPrint.Location = New System.Drawing.Point(400, 24)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(180, 34)
        Me.BtnPrint.TabIndex = 599
        Me.BtnPrint.Text = "PRINT"
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnMail
        '
        Me.BtnMail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMail.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMail.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnMail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMail.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMail.FlatAppearance.BorderSize = 0
        Me.BtnMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMail.ForeColor = System.Drawing.Color.Black
        Me.BtnMail.Location = New System.Drawing.Point(600, 24)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMail.Size = New System.Drawing.Size(180, 34)
        Me.BtnMail.TabIndex = 600
        Me.BtnMail.Text = "E-Mail"
        Me.BtnMail.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1168, 715)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(166, 22)
        Me.LblCanReg.TabIndex = 611
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDirCus
        '
        Me.BtnDirCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDirCus.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDirCus.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnDirCus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirCus.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirCus.FlatAppearance.BorderSize = 0
        Me.BtnDirCus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDirCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirCus.ForeColor = System.Drawing.Color.Black
        Me.BtnDirCus.Location = New System.Drawing.Point(745, 145)
        Me.BtnDirCus.Name = "BtnDirCus"
        Me.BtnDirCus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirCus.Size = New System.Drawing.Size(102, 24)
        Me.BtnDirCus.TabIndex = 604
        Me.BtnDirCus.Text = "Customer Dir."
        Me.BtnDirCus.UseVisualStyleBackColor = False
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
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(745, 120)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(102, 24)
        Me.BtnDirAtt.TabIndex = 603
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(58, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 21)
        Me.Label2.TabIndex = 610
        Me.Label2.Text = "1- Attendant Code/Name :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNamAtt
        '
        Me.TxtNamAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNamAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamAtt.Location = New System.Drawing.Point(336, 125)
        Me.TxtNamAtt.MaxLength = 100
        Me.TxtNamAtt.Name = "TxtNamAtt"
        Me.TxtNamAtt.Size = New System.Drawing.Size(403, 20)
        Me.TxtNamAtt.TabIndex = 594
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(261, 125)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(72, 20)
        Me.TxtCodAtt.TabIndex = 605
        Me.TxtCodAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ComboCualApp)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Controls.Add(Me.DTPToday)
        Me.Panel1.Location = New System.Drawing.Point(999, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(335, 108)
        Me.Panel1.TabIndex = 597
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"99:  View All Appointments.", "00:  View Only Open", "01:  View Only Cust. Wating", "02:  View Only In Progress", "05:  View Only Closed", "06: Canceled by Customer (fee)", "09: View Only By Invoice", "10: ** View NOT Canceled **", "11: ** View Only Canceled **", "12:  Canceled by System", "13: Canceled by Customer", "14: Canceled by Attendant "})
        Me.ComboCualApp.Location = New System.Drawing.Point(15, 75)
        Me.ComboCualApp.Name = "ComboCualApp"
        Me.ComboCualApp.Size = New System.Drawing.Size(303, 24)
        Me.ComboCualApp.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 21)
        Me.Label3.TabIndex = 564
        Me.Label3.Text = "1- Today's date :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 21)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "2- View From :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(154, 48)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(164, 21)
        Me.DTPHasta.TabIndex = 2
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 21)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "3- View To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(154, 27)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(164, 21)
        Me.DTPDesde.TabIndex = 1
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'DTPToday
        '
        Me.DTPToday.CustomFormat = "MMM-dd-yyyy"
        Me.DTPToday.Enabled = False
        Me.DTPToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPToday.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPToday.Location = New System.Drawing.Point(154, 7)
        Me.DTPToday.Name = "DTPToday"
        Me.DTPToday.Size = New System.Drawing.Size(164, 21)
        Me.DTPToday.TabIndex = 500
        Me.DTPToday.TabStop = False
        Me.DTPToday.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(51, 715)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1111, 22)
        Me.TxtMsg.TabIndex = 609
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim4, Me.G19Step, Me.G19Tex0, Me.G19Cus, Me.G11NamCus, Me.G19AttGru, Me.G11NamAtt, Me.G19Tex1, Me.G19Fact, Me.BtnVer})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.Location = New System.Drawing.Point(51, 178)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.Size = New System.Drawing.Size(1283, 533)
        Me.DgG19.TabIndex = 596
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
        Me.BtnSalir.Location = New System.Drawing.Point(1149, 23)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(180, 34)
        Me.BtnSalir.TabIndex = 602
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(58, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 21)
        Me.Label1.TabIndex = 608
        Me.Label1.Text = "2- Customer Code/Name :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNamCus
        '
        Me.TxtNamCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamCus.Location = New System.Drawing.Point(336, 146)
        Me.TxtNamCus.MaxLength = 100
        Me.TxtNamCus.Name = "TxtNamCus"
        Me.TxtNamCus.Size = New System.Drawing.Size(403, 20)
        Me.TxtNamCus.TabIndex = 595
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(261, 146)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(72, 20)
        Me.TxtCodCus.TabIndex = 606
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(51, 68)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(942, 47)
        Me.LblTitulo.TabIndex = 607
        Me.LblTitulo.Text = "Customers Appointments"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        Me.G19Ide.HeaderText = "I.D."
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.ToolTipText = "Unique I.D."
        Me.G19Ide.Width = 60
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle6
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.ToolTipText = "Appointment Date"
        Me.G19Date.Width = 80
        '
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle3
        Me.G19Tim1.HeaderText = "S.Time"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Time"
        Me.G19Tim1.Width = 50
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19Min1.HeaderText = "Minutes"
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.ReadOnly = True
        Me.G19Min1.Width = 50
        '
        'G19Tim4
        '
        Me.G19Tim4.DataPropertyName = "G19Tim4"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim4.DefaultCellStyle = DataGridViewCellStyle7
        Me.G19Tim4.HeaderText = "E.Time"
        Me.G19Tim4.Name = "G19Tim4"
        Me.G19Tim4.ReadOnly = True
        Me.G19Tim4.ToolTipText = "End Time"
        Me.G19Tim4.Width = 50
        '
        'G19Step
        '
        Me.G19Step.DataPropertyName = "G19Step"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Step.DefaultCellStyle = DataGridViewCellStyle13
        Me.G19Step.HeaderText = "Step"
        Me.G19Step.Name = "G19Step"
        Me.G19Step.ReadOnly = True
        Me.G19Step.Visible = False
        '
        'G19Tex0
        '
        Me.G19Tex0.DataPropertyName = "G19Tex0"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0.DefaultCellStyle = DataGridViewCellStyle8
        Me.G19Tex0.HeaderText = "Status"
        Me.G19Tex0.Name = "G19Tex0"
        Me.G19Tex0.ReadOnly = True
        Me.G19Tex0.Width = 120
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Cust."
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Code"
        Me.G19Cus.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle9
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        '
        'G19AttGru
        '
        Me.G19AttGru.DataPropertyName = "G19AttGru"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19AttGru.DefaultCellStyle = DataGridViewCellStyle10
        Me.G19AttGru.HeaderText = "Att."
        Me.G19AttGru.Name = "G19AttGru"
        Me.G19AttGru.ReadOnly = True
        Me.G19AttGru.ToolTipText = "Code"
        Me.G19AttGru.Width = 50
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle11
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        Me.G11NamAtt.Width = 200
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle12
        Me.G19Tex1.HeaderText = "Reason"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
        Me.G19Tex1.Visible = False
        '
        'G19Fact
        '
        Me.G19Fact.DataPropertyName = "G19Fact"
        Me.G19Fact.HeaderText = "Invoice"
        Me.G19Fact.Name = "G19Fact"
        Me.G19Fact.ReadOnly = True
        Me.G19Fact.ToolTipText = "Invoice Number"
        Me.G19Fact.Width = 60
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
        'Ge1906d
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1384, 761)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnMail)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnDirCus)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNamAtt)
        Me.Controls.Add(Me.TxtCodAtt)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtNamCus)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1906d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1906d"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents BtnRefresh As Button
    Public WithEvents BtnExcel As Button
    Public WithEvents BtnPrint As Button
    Public WithEvents BtnMail As Button
    Friend WithEvents LblCanReg As Label
    Public WithEvents BtnDirCus As Button
    Public WithEvents BtnDirAtt As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtNamAtt As TextBox
    Friend WithEvents TxtCodAtt As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboCualApp As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents DTPToday As DateTimePicker
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents DgG19 As DataGridView
    Public WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtNamCus As TextBox
    Friend WithEvents TxtCodCus As TextBox
    Friend WithEvents LblTitulo As Label
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim4 As DataGridViewTextBoxColumn
    Friend WithEvents G19Step As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents G19AttGru As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Fact As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
