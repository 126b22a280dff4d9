<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901a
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
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTPDate = New System.Windows.Forms.DateTimePicker()
        Me.LblDia = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG19Tim1HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim1MM = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtG19Min1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG19Tim1E = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboTipo = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboLugar = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG19Tex1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.BoxNamApeAtt = New System.Windows.Forms.TextBox()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.BtnAddAtt = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.BoxNamApeCus = New System.Windows.Forms.TextBox()
        Me.BtnDirCus = New System.Windows.Forms.Button()
        Me.BtnAddCus = New System.Windows.Forms.Button()
        Me.DgAtt = New System.Windows.Forms.DataGridView()
        Me.G19Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDelA = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DgCus = New System.Windows.Forms.DataGridView()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDelC = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnIns19 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgAtt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgCus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(936, 30)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "New Appointment"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Date:"
        '
        'DTPDate
        '
        Me.DTPDate.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDate.Location = New System.Drawing.Point(106, 50)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(160, 24)
        Me.DTPDate.TabIndex = 2
        '
        'LblDia
        '
        Me.LblDia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDia.Location = New System.Drawing.Point(272, 50)
        Me.LblDia.Name = "LblDia"
        Me.LblDia.Size = New System.Drawing.Size(50, 24)
        Me.LblDia.TabIndex = 3
        Me.LblDia.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(340, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Start:"
        '
        'TxtG19Tim1HH
        '
        Me.TxtG19Tim1HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim1HH.MaxLength = 2
        Me.TxtG19Tim1HH.Location = New System.Drawing.Point(424, 50)
        Me.TxtG19Tim1HH.Name = "TxtG19Tim1HH"
        Me.TxtG19Tim1HH.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim1HH.TabIndex = 5
        '
        'TxtG19Tim1MM
        '
        Me.TxtG19Tim1MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim1MM.MaxLength = 2
        Me.TxtG19Tim1MM.Location = New System.Drawing.Point(468, 50)
        Me.TxtG19Tim1MM.Name = "TxtG19Tim1MM"
        Me.TxtG19Tim1MM.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim1MM.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(522, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Minutes:"
        '
        'TxtG19Min1
        '
        Me.TxtG19Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min1.MaxLength = 4
        Me.TxtG19Min1.Location = New System.Drawing.Point(606, 50)
        Me.TxtG19Min1.Name = "TxtG19Min1"
        Me.TxtG19Min1.Size = New System.Drawing.Size(60, 24)
        Me.TxtG19Min1.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(680, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "End:"
        '
        'TxtG19Tim1E
        '
        Me.TxtG19Tim1E.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim1E.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim1E.ReadOnly = True
        Me.TxtG19Tim1E.Location = New System.Drawing.Point(744, 50)
        Me.TxtG19Tim1E.Name = "TxtG19Tim1E"
        Me.TxtG19Tim1E.Size = New System.Drawing.Size(80, 24)
        Me.TxtG19Tim1E.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Service:"
        '
        'ComboTipo
        '
        Me.ComboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTipo.Location = New System.Drawing.Point(106, 82)
        Me.ComboTipo.Name = "ComboTipo"
        Me.ComboTipo.Size = New System.Drawing.Size(300, 24)
        Me.ComboTipo.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(420, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Place:"
        '
        'ComboLugar
        '
        Me.ComboLugar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboLugar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLugar.Location = New System.Drawing.Point(504, 82)
        Me.ComboLugar.Name = "ComboLugar"
        Me.ComboLugar.Size = New System.Drawing.Size(320, 24)
        Me.ComboLugar.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 24)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Notes:"
        '
        'TxtG19Tex1
        '
        Me.TxtG19Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex1.MaxLength = 100
        Me.TxtG19Tex1.Location = New System.Drawing.Point(106, 114)
        Me.TxtG19Tex1.Name = "TxtG19Tex1"
        Me.TxtG19Tex1.Size = New System.Drawing.Size(718, 24)
        Me.TxtG19Tex1.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(12, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 24)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Attendant:"
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.MaxLength = 7
        Me.TxtCodAtt.Location = New System.Drawing.Point(106, 150)
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(70, 24)
        Me.TxtCodAtt.TabIndex = 18
        '
        'BoxNamApeAtt
        '
        Me.BoxNamApeAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeAtt.Location = New System.Drawing.Point(180, 150)
        Me.BoxNamApeAtt.Name = "BoxNamApeAtt"
        Me.BoxNamApeAtt.Size = New System.Drawing.Size(220, 24)
        Me.BoxNamApeAtt.TabIndex = 19
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.Location = New System.Drawing.Point(404, 147)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.Size = New System.Drawing.Size(40, 30)
        Me.BtnDirAtt.TabIndex = 20
        Me.BtnDirAtt.Text = "..."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'BtnAddAtt
        '
        Me.BtnAddAtt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAddAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddAtt.Location = New System.Drawing.Point(448, 147)
        Me.BtnAddAtt.Name = "BtnAddAtt"
        Me.BtnAddAtt.Size = New System.Drawing.Size(30, 30)
        Me.BtnAddAtt.TabIndex = 21
        Me.BtnAddAtt.Text = "+"
        Me.BtnAddAtt.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(490, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 24)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Customer:"
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Location = New System.Drawing.Point(584, 150)
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(70, 24)
        Me.TxtCodCus.TabIndex = 23
        '
        'BoxNamApeCus
        '
        Me.BoxNamApeCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamApeCus.Location = New System.Drawing.Point(658, 150)
        Me.BoxNamApeCus.Name = "BoxNamApeCus"
        Me.BoxNamApeCus.Size = New System.Drawing.Size(200, 24)
        Me.BoxNamApeCus.TabIndex = 24
        '
        'BtnDirCus
        '
        Me.BtnDirCus.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDirCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirCus.Location = New System.Drawing.Point(862, 147)
        Me.BtnDirCus.Name = "BtnDirCus"
        Me.BtnDirCus.Size = New System.Drawing.Size(40, 30)
        Me.BtnDirCus.TabIndex = 25
        Me.BtnDirCus.Text = "..."
        Me.BtnDirCus.UseVisualStyleBackColor = False
        '
        'BtnAddCus
        '
        Me.BtnAddCus.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAddCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddCus.Location = New System.Drawing.Point(906, 147)
        Me.BtnAddCus.Name = "BtnAddCus"
        Me.BtnAddCus.Size = New System.Drawing.Size(30, 30)
        Me.BtnAddCus.TabIndex = 26
        Me.BtnAddCus.Text = "+"
        Me.BtnAddCus.UseVisualStyleBackColor = False
        '
        'DgAtt
        '
        Me.DgAtt.AllowUserToAddRows = False
        Me.DgAtt.AllowUserToDeleteRows = False
        Me.DgAtt.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgAtt.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgAtt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgAtt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Att, Me.G11NamAtt, Me.BtnDelA})
        Me.DgAtt.ReadOnly = True
        Me.DgAtt.RowHeadersVisible = False
        Me.DgAtt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgAtt.Location = New System.Drawing.Point(12, 185)
        Me.DgAtt.Name = "DgAtt"
        Me.DgAtt.Size = New System.Drawing.Size(466, 300)
        Me.DgAtt.TabIndex = 27
        '
        'G19Att
        '
        Me.G19Att.DataPropertyName = "G19Att"
        Me.G19Att.HeaderText = "Attendant"
        Me.G19Att.Name = "G19Att"
        Me.G19Att.Width = 80
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        Me.G11NamAtt.HeaderText = "Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.Width = 280
        '
        'BtnDelA
        '
        Me.BtnDelA.DataPropertyName = "BtnDel"
        Me.BtnDelA.HeaderText = "Del"
        Me.BtnDelA.Name = "BtnDelA"
        Me.BtnDelA.Text = "Del"
        Me.BtnDelA.UseColumnTextForButtonValue = True
        Me.BtnDelA.Width = 60
        '
        'DgCus
        '
        Me.DgCus.AllowUserToAddRows = False
        Me.DgCus.AllowUserToDeleteRows = False
        Me.DgCus.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgCus.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Cus, Me.G11NamCus, Me.BtnDelC})
        Me.DgCus.ReadOnly = True
        Me.DgCus.RowHeadersVisible = False
        Me.DgCus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgCus.Location = New System.Drawing.Point(490, 185)
        Me.DgCus.Name = "DgCus"
        Me.DgCus.Size = New System.Drawing.Size(446, 300)
        Me.DgCus.TabIndex = 28
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Customer"
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.Width = 80
        '
        'G11NamCus
        '
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.Width = 260
        '
        'BtnDelC
        '
        Me.BtnDelC.DataPropertyName = "BtnDel"
        Me.BtnDelC.HeaderText = "Del"
        Me.BtnDelC.Name = "BtnDelC"
        Me.BtnDelC.Text = "Del"
        Me.BtnDelC.UseColumnTextForButtonValue = True
        Me.BtnDelC.Width = 60
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.Location = New System.Drawing.Point(470, 500)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(150, 30)
        Me.BtnEnter.TabIndex = 29
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnIns19
        '
        Me.BtnIns19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnIns19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns19.Location = New System.Drawing.Point(630, 500)
        Me.BtnIns19.Name = "BtnIns19"
        Me.BtnIns19.Size = New System.Drawing.Size(150, 30)
        Me.BtnIns19.TabIndex = 30
        Me.BtnIns19.Text = "SAVE"
        Me.BtnIns19.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(790, 500)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 31
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtMsg.Location = New System.Drawing.Point(12, 560)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(936, 24)
        Me.TxtMsg.TabIndex = 32
        '
        'Ge1901a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(960, 640)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnIns19)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.DgCus)
        Me.Controls.Add(Me.DgAtt)
        Me.Controls.Add(Me.BtnAddCus)
        Me.Controls.Add(Me.BtnDirCus)
        Me.Controls.Add(Me.BoxNamApeCus)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BtnAddAtt)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.BoxNamApeAtt)
        Me.Controls.Add(Me.TxtCodAtt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtG19Tex1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboLugar)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboTipo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG19Tim1E)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG19Min1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtG19Tim1MM)
        Me.Controls.Add(Me.TxtG19Tim1HH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblDia)
        Me.Controls.Add(Me.DTPDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1901a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901a"
        CType(Me.DgAtt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgCus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblDia As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim1HH As System.Windows.Forms.TextBox
    Friend WithEvents TxtG19Tim1MM As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim1E As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboLugar As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tex1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCodAtt As System.Windows.Forms.TextBox
    Friend WithEvents BoxNamApeAtt As System.Windows.Forms.TextBox
    Friend WithEvents BtnDirAtt As System.Windows.Forms.Button
    Friend WithEvents BtnAddAtt As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents BoxNamApeCus As System.Windows.Forms.TextBox
    Friend WithEvents BtnDirCus As System.Windows.Forms.Button
    Friend WithEvents BtnAddCus As System.Windows.Forms.Button
    Friend WithEvents DgAtt As System.Windows.Forms.DataGridView
    Friend WithEvents G19Att As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDelA As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DgCus As System.Windows.Forms.DataGridView
    Friend WithEvents G19Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDelC As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnIns19 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
