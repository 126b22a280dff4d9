<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1931b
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnTeam = New System.Windows.Forms.Button()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnCusAtt = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNamCus = New System.Windows.Forms.TextBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtG22Dif = New System.Windows.Forms.TextBox()
        Me.TxtG22Mon = New System.Windows.Forms.TextBox()
        Me.TxtG21Mon = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkPending = New System.Windows.Forms.CheckBox()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G21Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPvp = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnTeam
        '
        Me.BtnTeam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnTeam.BackColor = System.Drawing.SystemColors.Control
        Me.BtnTeam.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnTeam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTeam.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTeam.FlatAppearance.BorderSize = 0
        Me.BtnTeam.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnTeam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTeam.ForeColor = System.Drawing.Color.Black
        Me.BtnTeam.Location = New System.Drawing.Point(757, 139)
        Me.BtnTeam.Name = "BtnTeam"
        Me.BtnTeam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTeam.Size = New System.Drawing.Size(102, 24)
        Me.BtnTeam.TabIndex = 671
        Me.BtnTeam.Text = "Team/Payer"
        Me.BtnTeam.UseVisualStyleBackColor = False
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
        Me.BtnRefresh.Location = New System.Drawing.Point(885, 35)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(180, 34)
        Me.BtnRefresh.TabIndex = 663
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
        Me.BtnExcel.Location = New System.Drawing.Point(54, 35)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(180, 34)
        Me.BtnExcel.TabIndex = 662
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1053, 733)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(210, 22)
        Me.LblCanReg.TabIndex = 670
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCusAtt
        '
        Me.BtnCusAtt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCusAtt.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCusAtt.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnCusAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCusAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCusAtt.FlatAppearance.BorderSize = 0
        Me.BtnCusAtt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCusAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCusAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnCusAtt.Location = New System.Drawing.Point(240, 35)
        Me.BtnCusAtt.Name = "BtnCusAtt"
        Me.BtnCusAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCusAtt.Size = New System.Drawing.Size(180, 34)
        Me.BtnCusAtt.TabIndex = 665
        Me.BtnCusAtt.Text = "Customer Dir."
        Me.BtnCusAtt.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(71, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 21)
        Me.Label2.TabIndex = 669
        Me.Label2.Text = "1- Customer Code/Name :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNamCus
        '
        Me.TxtNamCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamCus.Location = New System.Drawing.Point(349, 142)
        Me.TxtNamCus.MaxLength = 100
        Me.TxtNamCus.Name = "TxtNamCus"
        Me.TxtNamCus.Size = New System.Drawing.Size(403, 20)
        Me.TxtNamCus.TabIndex = 659
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(274, 142)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(72, 20)
        Me.TxtCodCus.TabIndex = 666
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtG22Dif)
        Me.Panel1.Controls.Add(Me.TxtG22Mon)
        Me.Panel1.Controls.Add(Me.TxtG21Mon)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ChkPending)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(865, 85)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(398, 78)
        Me.Panel1.TabIndex = 661
        '
        'TxtG22Dif
        '
        Me.TxtG22Dif.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG22Dif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Dif.Location = New System.Drawing.Point(243, 50)
        Me.TxtG22Dif.MaxLength = 7
        Me.TxtG22Dif.Name = "TxtG22Dif"
        Me.TxtG22Dif.ReadOnly = True
        Me.TxtG22Dif.Size = New System.Drawing.Size(126, 20)
        Me.TxtG22Dif.TabIndex = 656
        Me.TxtG22Dif.TabStop = False
        Me.TxtG22Dif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG22Mon
        '
        Me.TxtG22Mon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG22Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Mon.Location = New System.Drawing.Point(97, 50)
        Me.TxtG22Mon.MaxLength = 7
        Me.TxtG22Mon.Name = "TxtG22Mon"
        Me.TxtG22Mon.ReadOnly = True
        Me.TxtG22Mon.Size = New System.Drawing.Size(126, 20)
        Me.TxtG22Mon.TabIndex = 655
        Me.TxtG22Mon.TabStop = False
        Me.TxtG22Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG21Mon
        '
        Me.TxtG21Mon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG21Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG21Mon.Location = New System.Drawing.Point(97, 27)
        Me.TxtG21Mon.MaxLength = 7
        Me.TxtG21Mon.Name = "TxtG21Mon"
        Me.TxtG21Mon.ReadOnly = True
        Me.TxtG21Mon.Size = New System.Drawing.Size(126, 20)
        Me.TxtG21Mon.TabIndex = 654
        Me.TxtG21Mon.TabStop = False
        Me.TxtG21Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(5, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 21)
        Me.Label3.TabIndex = 569
        Me.Label3.Text = "Payer Amo. :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(5, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 21)
        Me.Label1.TabIndex = 568
        Me.Label1.Text = "Rate :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ChkPending
        '
        Me.ChkPending.AutoSize = True
        Me.ChkPending.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChkPending.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPending.Location = New System.Drawing.Point(231, 4)
        Me.ChkPending.Name = "ChkPending"
        Me.ChkPending.Size = New System.Drawing.Size(156, 20)
        Me.ChkPending.TabIndex = 567
        Me.ChkPending.Text = "View Only Pending"
        Me.ChkPending.UseVisualStyleBackColor = False
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(97, 3)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(126, 22)
        Me.DTPHasta.TabIndex = 2
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(5, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 21)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "Date To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(42, 733)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1005, 22)
        Me.TxtMsg.TabIndex = 668
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Min1, Me.G19Cus, Me.G11NamCus, Me.G21Mon, Me.G22Pag, Me.G11NamPag, Me.G22Mon, Me.G19Fact, Me.BtnPvp, Me.BtnVer})
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle21
        Me.DgG19.Location = New System.Drawing.Point(42, 169)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.Size = New System.Drawing.Size(1221, 561)
        Me.DgG19.TabIndex = 660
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
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle22
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.ToolTipText = "Appointment Date"
        Me.G19Date.Width = 80
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle23
        Me.G19Min1.HeaderText = "Minutes"
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.ReadOnly = True
        Me.G19Min1.Width = 50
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
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle24
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Service Receptor"
        '
        'G21Mon
        '
        Me.G21Mon.DataPropertyName = "G21Mon"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N2"
        Me.G21Mon.DefaultCellStyle = DataGridViewCellStyle25
        Me.G21Mon.HeaderText = "Rate"
        Me.G21Mon.Name = "G21Mon"
        Me.G21Mon.ReadOnly = True
        Me.G21Mon.ToolTipText = "Total Rate for the Service"
        '
        'G22Pag
        '
        Me.G22Pag.DataPropertyName = "G22Pag"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G22Pag.DefaultCellStyle = DataGridViewCellStyle26
        Me.G22Pag.HeaderText = "Pay.Code"
        Me.G22Pag.Name = "G22Pag"
        Me.G22Pag.ReadOnly = True
        Me.G22Pag.ToolTipText = "Payer Code"
        Me.G22Pag.Width = 60
        '
        'G11NamPag
        '
        Me.G11NamPag.DataPropertyName = "G11NamPag"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamPag.DefaultCellStyle = DataGridViewCellStyle27
        Me.G11NamPag.HeaderText = "Payer Name"
        Me.G11NamPag.Name = "G11NamPag"
        Me.G11NamPag.ReadOnly = True
        Me.G11NamPag.Width = 220
        '
        'G22Mon
        '
        Me.G22Mon.DataPropertyName = "G22Mon"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        Me.G22Mon.DefaultCellStyle = DataGridViewCellStyle28
        Me.G22Mon.HeaderText = "Payer Amount"
        Me.G22Mon.Name = "G22Mon"
        Me.G22Mon.ReadOnly = True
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
        'BtnPvp
        '
        Me.BtnPvp.DataPropertyName = "BtnPvp"
        Me.BtnPvp.HeaderText = ""
        Me.BtnPvp.Name = "BtnPvp"
        Me.BtnPvp.ReadOnly = True
        Me.BtnPvp.Text = "Rate"
        Me.BtnPvp.UseColumnTextForButtonValue = True
        Me.BtnPvp.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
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
        Me.BtnSalir.Location = New System.Drawing.Point(1083, 35)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(180, 34)
        Me.BtnSalir.TabIndex = 664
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
        Me.LblTitulo.Location = New System.Drawing.Point(54, 85)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(805, 47)
        Me.LblTitulo.TabIndex = 667
        Me.LblTitulo.Text = "Place a Price on Services Rendered"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ge1931b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1305, 790)
        Me.Controls.Add(Me.BtnTeam)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnCusAtt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNamCus)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1931b"
        Me.Text = "Ge1931b"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents BtnTeam As Button
    Public WithEvents BtnRefresh As Button
    Public WithEvents BtnExcel As Button
    Friend WithEvents LblCanReg As Label
    Public WithEvents BtnCusAtt As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtNamCus As TextBox
    Friend WithEvents TxtCodCus As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TxtG22Dif As TextBox
    Friend WithEvents TxtG22Mon As TextBox
    Friend WithEvents TxtG21Mon As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ChkPending As CheckBox
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents DgG19 As DataGridView
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents G21Mon As DataGridViewTextBoxColumn
    Friend WithEvents G22Pag As DataGridViewTextBoxColumn
    Friend WithEvents G11NamPag As DataGridViewTextBoxColumn
    Friend WithEvents G22Mon As DataGridViewTextBoxColumn
    Friend WithEvents G19Fact As DataGridViewTextBoxColumn
    Friend WithEvents BtnPvp As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
End Class
