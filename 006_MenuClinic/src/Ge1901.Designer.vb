<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnNewApp = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BoxNamApeCus = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BoxNamApeAtt = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnDirCus = New System.Windows.Forms.Button()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.LblDiaD = New System.Windows.Forms.Label()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.LblDiaH = New System.Windows.Forms.Label()
        Me.ComboCualApp = New System.Windows.Forms.ComboBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ViewAppointmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVerGe1906b = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVerGe1906c = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVerGe1906d = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuVerGe1909c = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnToday = New System.Windows.Forms.Button()
        Me.BtnWeek = New System.Windows.Forms.Button()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Step = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19CUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnRep = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(5, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 21)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = " Customer Name/Code :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(482, 58)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(72, 22)
        Me.TxtCodCus.TabIndex = 4
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTitulo.Location = New System.Drawing.Point(5, 6)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(736, 26)
        Me.LblTitulo.TabIndex = 188
        Me.LblTitulo.Text = "Customers Appointments"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(9, 633)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(1046, 22)
        Me.TxtMsg.TabIndex = 563
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Min1, Me.G19Tim4, Me.G19Step, Me.G19Tex0, Me.G19CUS, Me.G11NamCus, Me.G19Att, Me.G11NamAtt, Me.G19Tipo, Me.G19Lugar, Me.G19Tex1, Me.BtnEli, Me.BtnRep, Me.BtnMod, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgG19.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgG19.Location = New System.Drawing.Point(9, 124)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 21
        Me.DgG19.Size = New System.Drawing.Size(1204, 507)
        Me.DgG19.TabIndex = 31
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(989, 9)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(135, 21)
        Me.DTPDesde.TabIndex = 2
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(989, 32)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(135, 21)
        Me.DTPHasta.TabIndex = 3
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1090, 8)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(98, 23)
        Me.BtnSalir.TabIndex = 49
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(985, 9)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(98, 23)
        Me.BtnRefresh.TabIndex = 48
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnNewApp
        '
        Me.BtnNewApp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNewApp.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnNewApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewApp.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNewApp.FlatAppearance.BorderSize = 0
        Me.BtnNewApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewApp.ForeColor = System.Drawing.Color.Black
        Me.BtnNewApp.Location = New System.Drawing.Point(667, 34)
        Me.BtnNewApp.Name = "BtnNewApp"
        Me.BtnNewApp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNewApp.Size = New System.Drawing.Size(75, 47)
        Me.BtnNewApp.TabIndex = 10
        Me.BtnNewApp.Text = "New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "App."
        Me.BtnNewApp.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BoxNamApeCus)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.BoxNamApeAtt)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BtnNewApp)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BtnDirCus)
        Me.Panel1.Controls.Add(Me.TxtCodAtt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LblDiaD)
        Me.Panel1.Controls.Add(Me.BtnDirAtt)
        Me.Panel1.Controls.Add(Me.LblDiaH)
        Me.Panel1.Controls.Add(Me.ComboCualApp)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.TxtCodCus)
        Me.Panel1.Location = New System.Drawing.Point(10, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1204, 88)
        Me.Panel1.TabIndex = 21
        '
        'BoxNamApeCus
        '
        Me.BoxNamApeCus.AllowDrop = True
        Me.BoxNamApeCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeCus.FormattingEnabled = True
        Me.BoxNamApeCus.Location = New System.Drawing.Point(170, 58)
        Me.BoxNamApeCus.Name = "BoxNamApeCus"
        Me.BoxNamApeCus.Size = New System.Drawing.Size(310, 24)
        Me.BoxNamApeCus.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(5, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 22)
        Me.Label2.TabIndex = 575
        Me.Label2.Text = " Attendant Name/Code :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.AllowDrop = True
        Me.BoxNamApeAtt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamApeAtt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.FormattingEnabled = True
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(170, 34)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(310, 24)
        Me.BoxNamApeAtt.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(899, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 21)
        Me.Label4.TabIndex = 619
        Me.Label4.Text = "View To:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(899, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 21)
        Me.Label3.TabIndex = 618
        Me.Label3.Text = "View From:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnDirCus
        '
        Me.BtnDirCus.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDirCus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirCus.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirCus.FlatAppearance.BorderSize = 0
        Me.BtnDirCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirCus.ForeColor = System.Drawing.Color.Black
        Me.BtnDirCus.Location = New System.Drawing.Point(559, 58)
        Me.BtnDirCus.Name = "BtnDirCus"
        Me.BtnDirCus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirCus.Size = New System.Drawing.Size(102, 23)
        Me.BtnDirCus.TabIndex = 7
        Me.BtnDirCus.Text = "Customer Dir."
        Me.BtnDirCus.UseVisualStyleBackColor = False
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.Location = New System.Drawing.Point(482, 34)
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(72, 22)
        Me.TxtCodAtt.TabIndex = 2
        Me.TxtCodAtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDiaD
        '
        Me.LblDiaD.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaD.Location = New System.Drawing.Point(1124, 9)
        Me.LblDiaD.Name = "LblDiaD"
        Me.LblDiaD.Size = New System.Drawing.Size(50, 21)
        Me.LblDiaD.TabIndex = 617
        Me.LblDiaD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDirAtt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAtt.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirAtt.FlatAppearance.BorderSize = 0
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.ForeColor = System.Drawing.Color.Black
        Me.BtnDirAtt.Location = New System.Drawing.Point(559, 34)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirAtt.Size = New System.Drawing.Size(102, 23)
        Me.BtnDirAtt.TabIndex = 6
        Me.BtnDirAtt.Text = "Attendant Dir."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'LblDiaH
        '
        Me.LblDiaH.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblDiaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiaH.Location = New System.Drawing.Point(1124, 32)
        Me.LblDiaH.Name = "LblDiaH"
        Me.LblDiaH.Size = New System.Drawing.Size(50, 21)
        Me.LblDiaH.TabIndex = 616
        Me.LblDiaH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboCualApp
        '
        Me.ComboCualApp.BackColor = System.Drawing.Color.LightGray
        Me.ComboCualApp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCualApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCualApp.FormattingEnabled = True
        Me.ComboCualApp.Items.AddRange(New Object() {"99:  View All Appointments.", "00:  View Only Open", "01:  View Only Cust. Wating", "02:  View Only In Progress", "05:  View Only Closed", "06: Canceled by Customer (fee)", "09: View Only By Invoice", "10: ** View NOT Canceled **", "11: ** View Only Canceled **", "12:  Canceled by System", "13: Canceled by Customer", "14: Canceled by Attendant "})
        Me.ComboCualApp.Location = New System.Drawing.Point(898, 58)
        Me.ComboCualApp.Name = "ComboCualApp"
        Me.ComboCualApp.Size = New System.Drawing.Size(278, 24)
        Me.ComboCualApp.TabIndex = 4
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Location = New System.Drawing.Point(1060, 633)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(153, 22)
        Me.LblCanReg.TabIndex = 576
        Me.LblCanReg.Text = "Selected: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewAppointmentsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(45, 5)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(153, 24)
        Me.MenuStrip1.TabIndex = 577
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ViewAppointmentsToolStripMenuItem
        '
        Me.ViewAppointmentsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ViewAppointmentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuVerGe1906b, Me.MenuVerGe1906c, Me.MenuVerGe1906d, Me.MenuVerGe1909c})
        Me.ViewAppointmentsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewAppointmentsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ViewAppointmentsToolStripMenuItem.Name = "ViewAppointmentsToolStripMenuItem"
        Me.ViewAppointmentsToolStripMenuItem.Size = New System.Drawing.Size(142, 20)
        Me.ViewAppointmentsToolStripMenuItem.Text = "View Appointments"
        '
        'MenuVerGe1906b
        '
        Me.MenuVerGe1906b.Name = "MenuVerGe1906b"
        Me.MenuVerGe1906b.Size = New System.Drawing.Size(180, 22)
        Me.MenuVerGe1906b.Text = "By Attendants"
        '
        'MenuVerGe1906c
        '
        Me.MenuVerGe1906c.Name = "MenuVerGe1906c"
        Me.MenuVerGe1906c.Size = New System.Drawing.Size(180, 22)
        Me.MenuVerGe1906c.Text = "By Customers"
        '
        'MenuVerGe1906d
        '
        Me.MenuVerGe1906d.Name = "MenuVerGe1906d"
        Me.MenuVerGe1906d.Size = New System.Drawing.Size(180, 22)
        Me.MenuVerGe1906d.Text = "By Att. and Cust."
        '
        'MenuVerGe1909c
        '
        Me.MenuVerGe1909c.Name = "MenuVerGe1909c"
        Me.MenuVerGe1909c.Size = New System.Drawing.Size(180, 22)
        Me.MenuVerGe1909c.Text = "By Color Fmto.:2"
        '
        'BtnToday
        '
        Me.BtnToday.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnToday.BackColor = System.Drawing.SystemColors.Control
        Me.BtnToday.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnToday.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnToday.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnToday.FlatAppearance.BorderSize = 0
        Me.BtnToday.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnToday.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnToday.Location = New System.Drawing.Point(770, 9)
        Me.BtnToday.Name = "BtnToday"
        Me.BtnToday.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnToday.Size = New System.Drawing.Size(98, 23)
        Me.BtnToday.TabIndex = 636
        Me.BtnToday.Text = "View TODAY"
        Me.BtnToday.UseVisualStyleBackColor = False
        '
        'BtnWeek
        '
        Me.BtnWeek.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnWeek.BackColor = System.Drawing.SystemColors.Control
        Me.BtnWeek.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnWeek.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnWeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnWeek.FlatAppearance.BorderSize = 0
        Me.BtnWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWeek.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnWeek.Location = New System.Drawing.Point(878, 9)
        Me.BtnWeek.Name = "BtnWeek"
        Me.BtnWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnWeek.Size = New System.Drawing.Size(98, 23)
        Me.BtnWeek.TabIndex = 637
        Me.BtnWeek.Text = "View WEEKS"
        Me.BtnWeek.UseVisualStyleBackColor = False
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
        Me.G19Tim1.Width = 55
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Min1.DefaultCellStyle = DataGridViewCellStyle6
        Me.G19Min1.HeaderText = "Minut."
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.ReadOnly = True
        Me.G19Min1.Width = 55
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
        Me.G19Tim4.Width = 55
        '
        'G19Step
        '
        Me.G19Step.DataPropertyName = "G19Step"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Step.DefaultCellStyle = DataGridViewCellStyle8
        Me.G19Step.HeaderText = "St."
        Me.G19Step.Name = "G19Step"
        Me.G19Step.ReadOnly = True
        Me.G19Step.ToolTipText = "Appointment Status"
        Me.G19Step.Width = 30
        '
        'G19Tex0
        '
        Me.G19Tex0.DataPropertyName = "G19Tex0"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex0.DefaultCellStyle = DataGridViewCellStyle9
        Me.G19Tex0.HeaderText = "Status"
        Me.G19Tex0.Name = "G19Tex0"
        Me.G19Tex0.ReadOnly = True
        Me.G19Tex0.Width = 90
        '
        'G19CUS
        '
        Me.G19CUS.DataPropertyName = "G19CUS"
        Me.G19CUS.HeaderText = "Cust."
        Me.G19CUS.Name = "G19CUS"
        Me.G19CUS.ReadOnly = True
        Me.G19CUS.ToolTipText = "Customer Code"
        Me.G19CUS.Visible = False
        Me.G19CUS.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle10
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        '
        'G19Att
        '
        Me.G19Att.DataPropertyName = "G19Att"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Att.DefaultCellStyle = DataGridViewCellStyle11
        Me.G19Att.HeaderText = "Att."
        Me.G19Att.Name = "G19Att"
        Me.G19Att.ReadOnly = True
        Me.G19Att.ToolTipText = "Code"
        Me.G19Att.Visible = False
        Me.G19Att.Width = 50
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
        Me.G11NamAtt.Width = 190
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tipo.DefaultCellStyle = DataGridViewCellStyle13
        Me.G19Tipo.HeaderText = "Serv."
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        Me.G19Tipo.Width = 70
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Lugar.DefaultCellStyle = DataGridViewCellStyle14
        Me.G19Lugar.HeaderText = "Place"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.ReadOnly = True
        Me.G19Lugar.Width = 80
        '
        'G19Tex1
        '
        Me.G19Tex1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tex1.DefaultCellStyle = DataGridViewCellStyle15
        Me.G19Tex1.HeaderText = "Reason"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.ReadOnly = True
        Me.G19Tex1.Visible = False
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Delete"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 50
        '
        'BtnRep
        '
        Me.BtnRep.DataPropertyName = "BtnRep"
        Me.BtnRep.HeaderText = ""
        Me.BtnRep.Name = "BtnRep"
        Me.BtnRep.ReadOnly = True
        Me.BtnRep.Text = "Repeat"
        Me.BtnRep.ToolTipText = "Repeat the Appointment"
        Me.BtnRep.UseColumnTextForButtonValue = True
        Me.BtnRep.Width = 50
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
        Me.BtnMod.Width = 50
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
        'Ge1901
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1221, 665)
        Me.Controls.Add(Me.BtnWeek)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnToday)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Ge1901"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Public WithEvents BtnSalir As Button
    Friend WithEvents TxtCodCus As TextBox
    Friend WithEvents LblTitulo As Label
    Public WithEvents BtnRefresh As Button
    Friend WithEvents TxtMsg As TextBox
    Friend WithEvents DgG19 As DataGridView
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents DTPHasta As DateTimePicker
    Public WithEvents BtnNewApp As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ComboCualApp As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCodAtt As TextBox
    Public WithEvents BtnDirAtt As Button
    Public WithEvents BtnDirCus As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BoxNamApeAtt As ComboBox
    Friend WithEvents BoxNamApeCus As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblDiaD As Label
    Friend WithEvents LblDiaH As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ViewAppointmentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuVerGe1906b As ToolStripMenuItem
    Friend WithEvents MenuVerGe1906c As ToolStripMenuItem
    Friend WithEvents MenuVerGe1906d As ToolStripMenuItem
    Friend WithEvents MenuVerGe1909c As ToolStripMenuItem
    Public WithEvents BtnToday As Button
    Public WithEvents BtnWeek As Button
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim4 As DataGridViewTextBoxColumn
    Friend WithEvents G19Step As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As DataGridViewTextBoxColumn
    Friend WithEvents G19CUS As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents G19Att As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnRep As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
