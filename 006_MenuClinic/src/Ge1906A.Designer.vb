<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1906a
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
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtIdeDesde = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboCualApp = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtIdeHasta = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1E = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19StepG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0G = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19CanAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19CanCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1047, 714)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(166, 22)
        Me.LblCanReg.TabIndex = 593
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(38, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 21)
        Me.Label2.TabIndex = 592
        Me.Label2.Text = "1- I.D. From :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIdeDesde
        '
        Me.TxtIdeDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIdeDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdeDesde.Location = New System.Drawing.Point(142, 125)
        Me.TxtIdeDesde.MaxLength = 7
        Me.TxtIdeDesde.Name = "TxtIdeDesde"
        Me.TxtIdeDesde.Size = New System.Drawing.Size(72, 20)
        Me.TxtIdeDesde.TabIndex = 56
        Me.TxtIdeDesde.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Panel1.Location = New System.Drawing.Point(884, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(329, 83)
        Me.Panel1.TabIndex = 21
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"99:  View All Appointments.", "00:  View Only Open", "01:  View Only Cust. Wating", "02:  View Only In Progress", "05:  View Only Closed", "06: Canceled by Customer (fee)", "09: View Only By Invoice", "10: ** View NOT Canceled **", "11: ** View Only Canceled **", "12:  Canceled by System", "13: Canceled by Customer", "14: Canceled by Attendant "})
        Me.ComboCualApp.Location = New System.Drawing.Point(10, 51)
        Me.ComboCualApp.Name = "ComboCualApp"
        Me.ComboCualApp.Size = New System.Drawing.Size(307, 24)
        Me.ComboCualApp.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 5)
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
        Me.DTPHasta.Location = New System.Drawing.Point(152, 26)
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
        Me.Label5.Location = New System.Drawing.Point(7, 26)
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
        Me.DTPDesde.Location = New System.Drawing.Point(152, 5)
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
        Me.TxtMsg.Location = New System.Drawing.Point(31, 714)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1010, 22)
        Me.TxtMsg.TabIndex = 591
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
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.[AutoSize]
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim1E, Me.G19StepG, Me.G19Tex0G, Me.G19Tex1, Me.G19Tipo, Me.G19Lugar, Me.G19CanAtt, Me.G19CanCus, Me.BtnMod, Me.BtnEli, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Location = New System.Drawing.Point(31, 152)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.Size = New System.Drawing.Size(1182, 558)
        Me.DgG19.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(220, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 21)
        Me.Label1.TabIndex = 590
        Me.Label1.Text = "2- I.D. To     :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIdeHasta
        '
        Me.TxtIdeHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIdeHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdeHasta.Location = New System.Drawing.Point(324, 126)
        Me.TxtIdeHasta.MaxLength = 7
        Me.TxtIdeHasta.Name = "TxtIdeHasta"
        Me.TxtIdeHasta.Size = New System.Drawing.Size(72, 20)
        Me.TxtIdeHasta.TabIndex = 57
        Me.TxtIdeHasta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(31, 67)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(847, 47)
        Me.LblTitulo.TabIndex = 589
        Me.LblTitulo.Text = "Appointments by Business"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.Control
        Me.BtnRefresh.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla2a
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.Color.Black
        Me.BtnRefresh.Location = New System.Drawing.Point(698, 23)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(180, 34)
        Me.BtnRefresh.TabIndex = 38
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSalir.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla2a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.Black
        Me.BtnSalir.Location = New System.Drawing.Point(1033, 23)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(180, 34)
        Me.BtnSalir.TabIndex = 39
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExcel.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla2a
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExcel.FlatAppearance.BorderSize = 0
        Me.BtnExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.Color.Black
        Me.BtnExcel.Location = New System.Drawing.Point(31, 23)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(180, 34)
        Me.BtnExcel.TabIndex = 31
        Me.BtnExcel.Text = "EXCEL"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPrint.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla2a
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.Color.Black
        Me.BtnPrint.Location = New System.Drawing.Point(372, 23)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(180, 34)
        Me.BtnPrint.TabIndex = 32
        Me.BtnPrint.Text = "PRINT"
        Me.BtnPrint.UseVisualStyleBackColor = False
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
        'G19Tim1E
        '
        Me.G19Tim1E.DataPropertyName = "G19Tim1E"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1E.DefaultCellStyle = DataGridViewCellStyle7
        Me.G19Tim1E.HeaderText = "E.Time"
        Me.G19Tim1E.Name = "G19Tim1E"
        Me.G19Tim1E.ReadOnly = True
        Me.G19Tim1E.ToolTipText = "End Time"
        Me.G19Tim1E.Width = 50
        '
        'G19StepG
        '
        Me.G19StepG.DataPropertyName = "G19StepG"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19StepG.DefaultCellStyle = DataGridViewCellStyle8
        Me.G19StepG.HeaderText = "Step"
        Me.G19StepG.Name = "G19StepG"
        Me.G19StepG.ReadOnly = True
        Me.G19StepG.Visible = False
        '
        'G19Tex0G
        '
        Me.G19Tex0G.DataPropertyName = "G19Tex0G"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0G.DefaultCellStyle = DataGridViewCellStyle9
        Me.G19Tex0G.HeaderText = "Status"
        Me.G19Tex0G.Name = "G19Tex0G"
        Me.G19Tex0G.ReadOnly = True
        Me.G19Tex0G.ToolTipText = "Service Step"
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle10
        Me.G19Tex1.HeaderText = "Reason"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tipo.DefaultCellStyle = DataGridViewCellStyle11
        Me.G19Tipo.HeaderText = "Class"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Lugar.DefaultCellStyle = DataGridViewCellStyle12
        Me.G19Lugar.HeaderText = "Place"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.ReadOnly = True
        '
        'G19CanAtt
        '
        Me.G19CanAtt.DataPropertyName = "G19CanAtt"
        Me.G19CanAtt.HeaderText = "Q.Att."
        Me.G19CanAtt.Name = "G19CanAtt"
        Me.G19CanAtt.ReadOnly = True
        Me.G19CanAtt.ToolTipText = "Qtty. Attendants in the Appointment"
        Me.G19CanAtt.Width = 40
        '
        'G19CanCus
        '
        Me.G19CanCus.DataPropertyName = "G19CanCus"
        Me.G19CanCus.HeaderText = "Q.Cus."
        Me.G19CanCus.Name = "G19CanCus"
        Me.G19CanCus.ReadOnly = True
        Me.G19CanCus.ToolTipText = "Qtty. Customers in the Appointment"
        Me.G19CanCus.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 60
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Delete"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 60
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
        'Ge1906a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1246, 761)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtIdeDesde)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtIdeHasta)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1906a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1906a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCanReg As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents TxtIdeDesde As Windows.Forms.TextBox
    Friend WithEvents Panel1 As Windows.Forms.Panel
    Friend WithEvents ComboCualApp As Windows.Forms.ComboBox
    Friend WithEvents Label4 As Windows.Forms.Label
    Friend WithEvents DTPHasta As Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents DTPDesde As Windows.Forms.DateTimePicker
    Friend WithEvents TxtMsg As Windows.Forms.TextBox
    Friend WithEvents DgG19 As Windows.Forms.DataGridView
    Public WithEvents BtnSalir As Windows.Forms.Button
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents TxtIdeHasta As Windows.Forms.TextBox
    Friend WithEvents LblTitulo As Windows.Forms.Label
    Public WithEvents BtnPrint As Windows.Forms.Button
    Public WithEvents BtnExcel As Windows.Forms.Button
    Public WithEvents BtnRefresh As Windows.Forms.Button
    Friend WithEvents G19Ide As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Date As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1E As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19StepG As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0G As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19CanAtt As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19CanCus As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEli As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As Windows.Forms.DataGridViewButtonColumn
End Class
