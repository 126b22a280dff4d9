<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1002a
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelBtn1 = New System.Windows.Forms.Panel()
        Me.BtnNewSoc = New System.Windows.Forms.Button()
        Me.BtnDirectory = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtG11NamApe = New System.Windows.Forms.TextBox()
        Me.TxtCiaNam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG10sSocNam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG10Cod = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.TxtG10sSoc = New System.Windows.Forms.TextBox()
        Me.TxtG10sRel = New System.Windows.Forms.TextBox()
        Me.DGRelations = New System.Windows.Forms.DataGridView()
        Me.PanelCod = New System.Windows.Forms.Panel()
        Me.TxtG10sCta = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.G10sCia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10sCod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10sSoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamSoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10sRel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10sCta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PanelBtn1.SuspendLayout()
        CType(Me.DGRelations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCod.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TxtMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(35, 248)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(813, 24)
        Me.TxtMsg.TabIndex = 193
        Me.TxtMsg.Text = "Realions or Team"
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(26, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 21)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "2. Team Owner :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelBtn1
        '
        Me.PanelBtn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelBtn1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBtn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn1.Controls.Add(Me.BtnNewSoc)
        Me.PanelBtn1.Controls.Add(Me.BtnDirectory)
        Me.PanelBtn1.Controls.Add(Me.BtnValidar)
        Me.PanelBtn1.Controls.Add(Me.BtnSalir)
        Me.PanelBtn1.Location = New System.Drawing.Point(35, 179)
        Me.PanelBtn1.Name = "PanelBtn1"
        Me.PanelBtn1.Size = New System.Drawing.Size(813, 68)
        Me.PanelBtn1.TabIndex = 1
        '
        'BtnNewSoc
        '
        Me.BtnNewSoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnNewSoc.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnNewSoc.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnNewSoc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewSoc.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNewSoc.FlatAppearance.BorderSize = 0
        Me.BtnNewSoc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewSoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewSoc.ForeColor = System.Drawing.Color.Black
        Me.BtnNewSoc.Location = New System.Drawing.Point(178, 5)
        Me.BtnNewSoc.Name = "BtnNewSoc"
        Me.BtnNewSoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNewSoc.Size = New System.Drawing.Size(120, 55)
        Me.BtnNewSoc.TabIndex = 4
        Me.BtnNewSoc.Text = "ADD NEW"
        Me.BtnNewSoc.UseVisualStyleBackColor = False
        '
        'BtnDirectory
        '
        Me.BtnDirectory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDirectory.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnDirectory.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnDirectory.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirectory.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirectory.FlatAppearance.BorderSize = 0
        Me.BtnDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirectory.ForeColor = System.Drawing.Color.Black
        Me.BtnDirectory.Location = New System.Drawing.Point(308, 5)
        Me.BtnDirectory.Name = "BtnDirectory"
        Me.BtnDirectory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirectory.Size = New System.Drawing.Size(120, 55)
        Me.BtnDirectory.TabIndex = 5
        Me.BtnDirectory.Text = "Directory"
        Me.BtnDirectory.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnValidar.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.Black
        Me.BtnValidar.Location = New System.Drawing.Point(438, 5)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(120, 55)
        Me.BtnValidar.TabIndex = 1
        Me.BtnValidar.Text = "REFRESH"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.Black
        Me.BtnSalir.Location = New System.Drawing.Point(568, 5)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(110, 55)
        Me.BtnSalir.TabIndex = 2
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtG11NamApe
        '
        Me.TxtG11NamApe.BackColor = System.Drawing.SystemColors.Control
        Me.TxtG11NamApe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11NamApe.Location = New System.Drawing.Point(291, 25)
        Me.TxtG11NamApe.MaxLength = 100
        Me.TxtG11NamApe.Name = "TxtG11NamApe"
        Me.TxtG11NamApe.ReadOnly = True
        Me.TxtG11NamApe.Size = New System.Drawing.Size(466, 20)
        Me.TxtG11NamApe.TabIndex = 182
        Me.TxtG11NamApe.TabStop = False
        '
        'TxtCiaNam
        '
        Me.TxtCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCiaNam.Location = New System.Drawing.Point(208, 5)
        Me.TxtCiaNam.Name = "TxtCiaNam"
        Me.TxtCiaNam.ReadOnly = True
        Me.TxtCiaNam.Size = New System.Drawing.Size(549, 20)
        Me.TxtCiaNam.TabIndex = 187
        Me.TxtCiaNam.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(26, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 21)
        Me.Label2.TabIndex = 191
        Me.Label2.Text = "1. Business :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG10sSocNam
        '
        Me.TxtG10sSocNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10sSocNam.Location = New System.Drawing.Point(291, 45)
        Me.TxtG10sSocNam.MaxLength = 100
        Me.TxtG10sSocNam.Name = "TxtG10sSocNam"
        Me.TxtG10sSocNam.ReadOnly = True
        Me.TxtG10sSocNam.Size = New System.Drawing.Size(466, 20)
        Me.TxtG10sSocNam.TabIndex = 2
        Me.TxtG10sSocNam.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(26, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 21)
        Me.Label4.TabIndex = 190
        Me.Label4.Text = "4. Description :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG10Cod
        '
        Me.TxtG10Cod.BackColor = System.Drawing.SystemColors.Control
        Me.TxtG10Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Cod.Location = New System.Drawing.Point(208, 25)
        Me.TxtG10Cod.MaxLength = 7
        Me.TxtG10Cod.Name = "TxtG10Cod"
        Me.TxtG10Cod.ReadOnly = True
        Me.TxtG10Cod.Size = New System.Drawing.Size(77, 20)
        Me.TxtG10Cod.TabIndex = 184
        Me.TxtG10Cod.TabStop = False
        Me.TxtG10Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label27.Location = New System.Drawing.Point(26, 44)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(180, 21)
        Me.Label27.TabIndex = 189
        Me.Label27.Text = "3. Relative Code :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(35, 38)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(813, 24)
        Me.LblTitulo.TabIndex = 188
        Me.LblTitulo.Text = "Create: Relations / Accounts / Team"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG10sSoc
        '
        Me.TxtG10sSoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10sSoc.Location = New System.Drawing.Point(208, 45)
        Me.TxtG10sSoc.MaxLength = 7
        Me.TxtG10sSoc.Name = "TxtG10sSoc"
        Me.TxtG10sSoc.Size = New System.Drawing.Size(77, 20)
        Me.TxtG10sSoc.TabIndex = 1
        Me.TxtG10sSoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG10sRel
        '
        Me.TxtG10sRel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10sRel.Location = New System.Drawing.Point(208, 65)
        Me.TxtG10sRel.MaxLength = 40
        Me.TxtG10sRel.Name = "TxtG10sRel"
        Me.TxtG10sRel.Size = New System.Drawing.Size(549, 20)
        Me.TxtG10sRel.TabIndex = 2
        '
        'DGRelations
        '
        Me.DGRelations.AllowUserToAddRows = False
        Me.DGRelations.AllowUserToDeleteRows = False
        Me.DGRelations.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGRelations.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGRelations.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGRelations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGRelations.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G10sCia, Me.G10sCod, Me.G10sSoc, Me.G11NamSoc, Me.G10sRel, Me.G10sCta, Me.G10Delete})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGRelations.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGRelations.Location = New System.Drawing.Point(35, 273)
        Me.DGRelations.Name = "DGRelations"
        Me.DGRelations.ReadOnly = True
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Info
        Me.DGRelations.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGRelations.Size = New System.Drawing.Size(813, 255)
        Me.DGRelations.TabIndex = 2
        '
        'PanelCod
        '
        Me.PanelCod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelCod.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelCod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCod.Controls.Add(Me.TxtG10sCta)
        Me.PanelCod.Controls.Add(Me.Label3)
        Me.PanelCod.Controls.Add(Me.Label2)
        Me.PanelCod.Controls.Add(Me.Label27)
        Me.PanelCod.Controls.Add(Me.TxtG10sRel)
        Me.PanelCod.Controls.Add(Me.TxtG10Cod)
        Me.PanelCod.Controls.Add(Me.TxtG10sSoc)
        Me.PanelCod.Controls.Add(Me.Label4)
        Me.PanelCod.Controls.Add(Me.TxtG10sSocNam)
        Me.PanelCod.Controls.Add(Me.Label1)
        Me.PanelCod.Controls.Add(Me.TxtCiaNam)
        Me.PanelCod.Controls.Add(Me.TxtG11NamApe)
        Me.PanelCod.Location = New System.Drawing.Point(35, 63)
        Me.PanelCod.Name = "PanelCod"
        Me.PanelCod.Size = New System.Drawing.Size(813, 115)
        Me.PanelCod.TabIndex = 0
        '
        'TxtG10sCta
        '
        Me.TxtG10sCta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10sCta.Location = New System.Drawing.Point(208, 85)
        Me.TxtG10sCta.MaxLength = 20
        Me.TxtG10sCta.Name = "TxtG10sCta"
        Me.TxtG10sCta.Size = New System.Drawing.Size(549, 20)
        Me.TxtG10sCta.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(26, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 21)
        Me.Label3.TabIndex = 194
        Me.Label3.Text = "5. Account Number :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'G10sCia
        '
        Me.G10sCia.DataPropertyName = "G10sCia"
        Me.G10sCia.HeaderText = "Bussines"
        Me.G10sCia.Name = "G10sCia"
        Me.G10sCia.ReadOnly = True
        Me.G10sCia.ToolTipText = "Bussines Code"
        Me.G10sCia.Visible = False
        Me.G10sCia.Width = 80
        '
        'G10sCod
        '
        Me.G10sCod.DataPropertyName = "G10sCod"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10sCod.DefaultCellStyle = DataGridViewCellStyle10
        Me.G10sCod.HeaderText = "My Code"
        Me.G10sCod.Name = "G10sCod"
        Me.G10sCod.ReadOnly = True
        Me.G10sCod.Visible = False
        '
        'G10sSoc
        '
        Me.G10sSoc.DataPropertyName = "G10sSoc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10sSoc.DefaultCellStyle = DataGridViewCellStyle11
        Me.G10sSoc.HeaderText = "Relative"
        Me.G10sSoc.Name = "G10sSoc"
        Me.G10sSoc.ReadOnly = True
        Me.G10sSoc.Width = 80
        '
        'G11NamSoc
        '
        Me.G11NamSoc.DataPropertyName = "G11NamSoc"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamSoc.DefaultCellStyle = DataGridViewCellStyle12
        Me.G11NamSoc.HeaderText = "Relative's Name"
        Me.G11NamSoc.Name = "G11NamSoc"
        Me.G11NamSoc.ReadOnly = True
        Me.G11NamSoc.Width = 300
        '
        'G10sRel
        '
        Me.G10sRel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G10sRel.DataPropertyName = "G10sRel"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G10sRel.DefaultCellStyle = DataGridViewCellStyle1
        Me.G10sRel.HeaderText = "Type Description"
        Me.G10sRel.Name = "G10sRel"
        Me.G10sRel.ReadOnly = True
        '
        'G10sCta
        '
        Me.G10sCta.DataPropertyName = "G10sCta"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10sCta.DefaultCellStyle = DataGridViewCellStyle2
        Me.G10sCta.HeaderText = "Account Nr."
        Me.G10sCta.Name = "G10sCta"
        Me.G10sCta.ReadOnly = True
        Me.G10sCta.Width = 120
        '
        'G10Delete
        '
        Me.G10Delete.DataPropertyName = "G10Delete"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Silver
        Me.G10Delete.DefaultCellStyle = DataGridViewCellStyle3
        Me.G10Delete.HeaderText = ""
        Me.G10Delete.Name = "G10Delete"
        Me.G10Delete.ReadOnly = True
        Me.G10Delete.Text = "Delete"
        Me.G10Delete.UseColumnTextForButtonValue = True
        Me.G10Delete.Width = 60
        '
        'Ge1002a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.PanelCod)
        Me.Controls.Add(Me.DGRelations)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.PanelBtn1)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1002a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1002a"
        Me.PanelBtn1.ResumeLayout(False)
        CType(Me.DGRelations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCod.ResumeLayout(False)
        Me.PanelCod.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TxtMsg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelBtn1 As System.Windows.Forms.Panel
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents BtnNewSoc As System.Windows.Forms.Button
    Public WithEvents BtnDirectory As System.Windows.Forms.Button
    Friend WithEvents TxtG11NamApe As System.Windows.Forms.TextBox
    Friend WithEvents TxtCiaNam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG10sSocNam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG10Cod As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents TxtG10sSoc As System.Windows.Forms.TextBox
    Friend WithEvents TxtG10sRel As System.Windows.Forms.TextBox
    Friend WithEvents DGRelations As System.Windows.Forms.DataGridView
    Friend WithEvents PanelCod As System.Windows.Forms.Panel
    Friend WithEvents TxtG10sCta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents G10sCia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10sCod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10sSoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamSoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10sRel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10sCta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G10Delete As System.Windows.Forms.DataGridViewButtonColumn
End Class
