<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1906c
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
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnCusAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboCualApp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BoxNamApeCus = New System.Windows.Forms.ComboBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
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
        Me.BtnRefresh.Location = New System.Drawing.Point(665, 29)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(180, 34)
        Me.BtnRefresh.TabIndex = 636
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
        Me.BtnExcel.Location = New System.Drawing.Point(54, 30)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(180, 34)
        Me.BtnExcel.TabIndex = 633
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
        Me.BtnPrint.Location = New System.Drawing.Point(254, 30)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(180, 34)
        Me.BtnPrint.TabIndex = 634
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
        Me.BtnMail.Location = New System.Drawing.Point(454, 30)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMail.Size = New System.Drawing.Size(180, 34)
        Me.BtnMail.TabIndex = 635
        Me.BtnMail.Text = "E-Mail"
        Me.BtnMail.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1019, 689)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(166, 22)
        Me.LblCanReg.TabIndex = 643
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCusAtt
        '
        Me.BtnCusAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCusAtt.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnCusAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCusAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCusAtt.FlatAppearance.BorderSize = 0
        Me.BtnCusAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCusAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnCusAtt.Location = New System.Drawing.Point(743, 121)
        Me.BtnCusAtt.Name = "BtnCusAtt"
        Me.BtnCusAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCusAtt.Size = New System.Drawing.Size(102, 27)
        Me.BtnCusAtt.TabIndex = 638
        Me.BtnCusAtt.Text = "Customer Dir."
        Me.BtnCusAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(56, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 21)
        Me.Label2.TabIndex = 642
        Me.Label2.Text = "Customer Name or Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ComboCualApp)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(851, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(335, 78)
        Me.Panel1.TabIndex = 632
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"99:  View All Appointments.", "00:  View Only Open", "01:  View Only Cust. Wating", "02:  View Only In Progress", "05:  View Only Closed", "06: Canceled by Customer (fee)", "09: View Only By Invoice", "10: ** View NOT Canceled **", "11: ** View Only Canceled **", "12:  Canceled by System", "13: Canceled by Customer", "14: Canceled by Attendant "})
        Me.ComboCualApp.Location = New System.Drawing.Point(15, 48)
        Me.ComboCualApp.Name = "ComboCualApp"
        Me.ComboCualApp.Size = New System.Drawing.Size(303, 24)
        Me.ComboCualApp.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 3)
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
        Me.DTPHasta.Location = New System.Drawing.Point(154, 24)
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
        Me.Label5.Location = New System.Drawing.Point(12, 24)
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
        Me.DTPDesde.Location = New System.Drawing.Point(154, 3)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(164, 21)
        Me.DTPDesde.TabIndex = 1
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(49, 689)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(964, 22)
        Me.TxtMsg.TabIndex = 641
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim4, Me.G19Tex0, Me.G11NamAtt, Me.G19Tipo, Me.G19Tex1, Me.G19Fact, Me.G19Cus, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Location = New System.Drawing.Point(49, 152)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.Size = New System.Drawing.Size(1137, 533)
        Me.DgG19.TabIndex = 631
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.ToolTipText = "Appointment Date"
        Me.G19Date.Width = 80
        '
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle5
        Me.G19Tim1.HeaderText = "S.Time"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Time"
        Me.G19Tim1.Width = 50
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle6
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
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamAtt.DefaultCellStyle = DataGridViewCellStyle9
        Me.G11NamAtt.HeaderText = "Attendant Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Receptor"
        Me.G11NamAtt.Width = 200
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tipo.DefaultCellStyle = DataGridViewCellStyle10
        Me.G19Tipo.HeaderText = "Class"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        Me.G19Tipo.Width = 80
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle11
        Me.G19Tex1.HeaderText = "Motivation/Remarks"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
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
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Cust."
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Code"
        Me.G19Cus.Width = 50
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
        Me.BtnSalir.Location = New System.Drawing.Point(1005, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(180, 34)
        Me.BtnSalir.TabIndex = 637
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(49, 68)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(796, 47)
        Me.LblTitulo.TabIndex = 640
        Me.LblTitulo.Text = "Customers Appointments"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamApeCus
        '
        Me.BoxNamApeCus.AllowDrop = True
        Me.BoxNamApeCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamApeCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeCus.FormattingEnabled = True
        Me.BoxNamApeCus.Location = New System.Drawing.Point(262, 124)
        Me.BoxNamApeCus.Name = "BoxNamApeCus"
        Me.BoxNamApeCus.Size = New System.Drawing.Size(353, 24)
        Me.BoxNamApeCus.TabIndex = 644
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(627, 125)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(72, 22)
        Me.TxtCodCus.TabIndex = 645
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ge1906c
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1234, 741)
        Me.Controls.Add(Me.BoxNamApeCus)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnMail)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnCusAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1906c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1906c"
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
    Public WithEvents BtnCusAtt As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboCualApp As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents DgG19 As DataGridView
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim4 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Fact As DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BoxNamApeCus As ComboBox
    Friend WithEvents TxtCodCus As TextBox
End Class
