<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1908a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DgG19c = New System.Windows.Forms.DataGridView()
        Me.DgG19b = New System.Windows.Forms.DataGridView()
        Me.DgG19a = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblCanOpen = New System.Windows.Forms.Label()
        Me.LblCanArri = New System.Windows.Forms.Label()
        Me.LblCanProc = New System.Windows.Forms.Label()
        Me.BtnMove = New System.Windows.Forms.Button()
        Me.BtnApp = New System.Windows.Forms.Button()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BntEnter = New System.Windows.Forms.Button()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnArr = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.G19Ide1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D11NamCus1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnRet1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnPro1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEnd = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnRet2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.G19TIM3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Ide2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3.SuspendLayout()
        CType(Me.DgG19c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG19b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG19a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.DgG19c)
        Me.Panel3.Controls.Add(Me.DgG19b)
        Me.Panel3.Controls.Add(Me.DgG19a)
        Me.Panel3.Location = New System.Drawing.Point(26, 115)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1333, 634)
        Me.Panel3.TabIndex = 3
        '
        'DgG19c
        '
        Me.DgG19c.AllowUserToAddRows = False
        Me.DgG19c.AllowUserToDeleteRows = False
        Me.DgG19c.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19c.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DgG19c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide2, Me.G19Cus2, Me.G11NamCus2, Me.G19Att2, Me.G19TIM3, Me.BtnRet2, Me.BtnEnd})
        Me.DgG19c.Location = New System.Drawing.Point(707, 316)
        Me.DgG19c.Name = "DgG19c"
        Me.DgG19c.ReadOnly = True
        Me.DgG19c.Size = New System.Drawing.Size(600, 300)
        Me.DgG19c.TabIndex = 404
        '
        'DgG19b
        '
        Me.DgG19b.AllowUserToAddRows = False
        Me.DgG19b.AllowUserToDeleteRows = False
        Me.DgG19b.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19b.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgG19b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide1, Me.D11NamCus1, Me.G19Cus1, Me.G19Att1, Me.G19Tim2, Me.BtnRet1, Me.BtnPro1})
        Me.DgG19b.Location = New System.Drawing.Point(707, 12)
        Me.DgG19b.Name = "DgG19b"
        Me.DgG19b.ReadOnly = True
        Me.DgG19b.Size = New System.Drawing.Size(600, 300)
        Me.DgG19b.TabIndex = 403
        '
        'DgG19a
        '
        Me.DgG19a.AllowUserToAddRows = False
        Me.DgG19a.AllowUserToDeleteRows = False
        Me.DgG19a.AllowUserToOrderColumns = True
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.AliceBlue
        Me.DgG19a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle15
        Me.DgG19a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.DgG19a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Cus, Me.G11NamCus, Me.G19Date, Me.G19Tim1, Me.BtnVer, Me.BtnArr})
        Me.DgG19a.Location = New System.Drawing.Point(18, 12)
        Me.DgG19a.Name = "DgG19a"
        Me.DgG19a.ReadOnly = True
        Me.DgG19a.Size = New System.Drawing.Size(683, 604)
        Me.DgG19a.TabIndex = 387
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.LblCanOpen)
        Me.Panel2.Controls.Add(Me.LblCanArri)
        Me.Panel2.Controls.Add(Me.LblCanProc)
        Me.Panel2.Controls.Add(Me.BtnMove)
        Me.Panel2.Controls.Add(Me.BtnApp)
        Me.Panel2.Controls.Add(Me.LblFecha)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BtnExit)
        Me.Panel2.Controls.Add(Me.BntEnter)
        Me.Panel2.Controls.Add(Me.LblTime)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.LblTitulo)
        Me.Panel2.Location = New System.Drawing.Point(26, 28)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1333, 83)
        Me.Panel2.TabIndex = 4
        '
        'LblCanOpen
        '
        Me.LblCanOpen.BackColor = System.Drawing.SystemColors.Info
        Me.LblCanOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblCanOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanOpen.Location = New System.Drawing.Point(700, 45)
        Me.LblCanOpen.Name = "LblCanOpen"
        Me.LblCanOpen.Size = New System.Drawing.Size(70, 24)
        Me.LblCanOpen.TabIndex = 588
        Me.LblCanOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanArri
        '
        Me.LblCanArri.BackColor = System.Drawing.SystemColors.Info
        Me.LblCanArri.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblCanArri.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanArri.Location = New System.Drawing.Point(774, 45)
        Me.LblCanArri.Name = "LblCanArri"
        Me.LblCanArri.Size = New System.Drawing.Size(70, 24)
        Me.LblCanArri.TabIndex = 587
        Me.LblCanArri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanProc
        '
        Me.LblCanProc.BackColor = System.Drawing.SystemColors.Info
        Me.LblCanProc.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblCanProc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanProc.Location = New System.Drawing.Point(848, 45)
        Me.LblCanProc.Name = "LblCanProc"
        Me.LblCanProc.Size = New System.Drawing.Size(70, 24)
        Me.LblCanProc.TabIndex = 586
        Me.LblCanProc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMove
        '
        Me.BtnMove.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnMove.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMove.FlatAppearance.BorderSize = 0
        Me.BtnMove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMove.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnMove.Location = New System.Drawing.Point(1139, 0)
        Me.BtnMove.Name = "BtnMove"
        Me.BtnMove.Size = New System.Drawing.Size(90, 38)
        Me.BtnMove.TabIndex = 585
        Me.BtnMove.Text = "Move" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "App."
        Me.BtnMove.UseVisualStyleBackColor = False
        '
        'BtnApp
        '
        Me.BtnApp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp.FlatAppearance.BorderSize = 0
        Me.BtnApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnApp.Location = New System.Drawing.Point(1233, 0)
        Me.BtnApp.Name = "BtnApp"
        Me.BtnApp.Size = New System.Drawing.Size(90, 38)
        Me.BtnApp.TabIndex = 584
        Me.BtnApp.Text = "Work with App."
        Me.BtnApp.UseVisualStyleBackColor = False
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.SystemColors.Info
        Me.LblFecha.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.Location = New System.Drawing.Point(922, 45)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(101, 24)
        Me.LblFecha.TabIndex = 583
        Me.LblFecha.Text = "12:00"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(1027, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 35)
        Me.Label6.TabIndex = 582
        Me.Label6.Text = "TIME"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(848, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 35)
        Me.Label5.TabIndex = 580
        Me.Label5.Text = "In Service"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(774, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 35)
        Me.Label4.TabIndex = 579
        Me.Label4.Text = "Arrived"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(700, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 35)
        Me.Label2.TabIndex = 578
        Me.Label2.Text = "Waiting"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnExit.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(1233, 39)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(90, 38)
        Me.BtnExit.TabIndex = 577
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BntEnter
        '
        Me.BntEnter.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BntEnter.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BntEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BntEnter.FlatAppearance.BorderSize = 0
        Me.BntEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BntEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BntEnter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BntEnter.Location = New System.Drawing.Point(1139, 39)
        Me.BntEnter.Name = "BntEnter"
        Me.BntEnter.Size = New System.Drawing.Size(90, 38)
        Me.BntEnter.TabIndex = 576
        Me.BntEnter.Text = "ENTER"
        Me.BntEnter.UseVisualStyleBackColor = False
        '
        'LblTime
        '
        Me.LblTime.BackColor = System.Drawing.SystemColors.Info
        Me.LblTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTime.Location = New System.Drawing.Point(1027, 45)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(101, 24)
        Me.LblTime.TabIndex = 135
        Me.LblTime.Text = "12:00"
        Me.LblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(922, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 35)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "Date: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MM/DD/YYYY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LblTitulo.Location = New System.Drawing.Point(25, 5)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(669, 64)
        Me.LblTitulo.TabIndex = 2
        Me.LblTitulo.Text = "Clinical Appointments and Services"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G19Ide.DefaultCellStyle = DataGridViewCellStyle17
        Me.G19Ide.HeaderText = "ID Unico"
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.Visible = False
        Me.G19Ide.Width = 50
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.NullValue = Nothing
        Me.G19Cus.DefaultCellStyle = DataGridViewCellStyle18
        Me.G19Cus.HeaderText = "CODE"
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Internal Code"
        Me.G19Cus.Width = 45
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "WAITING LIST"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Customer Name"
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle19
        Me.G19Date.HeaderText = "DATE"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.Width = 90
        '
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle20
        Me.G19Tim1.HeaderText = "Time"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Time"
        Me.G19Tim1.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        '
        'BtnArr
        '
        Me.BtnArr.DataPropertyName = "BtnArr"
        Me.BtnArr.HeaderText = ""
        Me.BtnArr.Name = "BtnArr"
        Me.BtnArr.ReadOnly = True
        Me.BtnArr.Text = "Arrive"
        Me.BtnArr.UseColumnTextForButtonValue = True
        Me.BtnArr.Width = 60
        '
        'G19Ide1
        '
        Me.G19Ide1.DataPropertyName = "G19Ide"
        Me.G19Ide1.HeaderText = "ID"
        Me.G19Ide1.Name = "G19Ide1"
        Me.G19Ide1.ReadOnly = True
        Me.G19Ide1.Visible = False
        '
        'D11NamCus1
        '
        Me.D11NamCus1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D11NamCus1.DataPropertyName = "G11NamCus"
        Me.D11NamCus1.HeaderText = "CUSTOMERS ARRIVED"
        Me.D11NamCus1.Name = "D11NamCus1"
        Me.D11NamCus1.ReadOnly = True
        Me.D11NamCus1.ToolTipText = "Customer Name"
        '
        'G19Cus1
        '
        Me.G19Cus1.DataPropertyName = "G19Cus"
        Me.G19Cus1.HeaderText = "Cus.Code"
        Me.G19Cus1.Name = "G19Cus1"
        Me.G19Cus1.ReadOnly = True
        Me.G19Cus1.ToolTipText = "Customer Code"
        Me.G19Cus1.Visible = False
        '
        'G19Att1
        '
        Me.G19Att1.DataPropertyName = "G19Att"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Att1.DefaultCellStyle = DataGridViewCellStyle21
        Me.G19Att1.HeaderText = "Att.Code"
        Me.G19Att1.Name = "G19Att1"
        Me.G19Att1.ReadOnly = True
        Me.G19Att1.Width = 50
        '
        'G19Tim2
        '
        Me.G19Tim2.DataPropertyName = "G19Tim2"
        Me.G19Tim2.HeaderText = "Arrive"
        Me.G19Tim2.Name = "G19Tim2"
        Me.G19Tim2.ReadOnly = True
        Me.G19Tim2.ToolTipText = "Esta presente en la sala"
        Me.G19Tim2.Width = 50
        '
        'BtnRet1
        '
        Me.BtnRet1.DataPropertyName = "BtnRet1"
        Me.BtnRet1.HeaderText = ""
        Me.BtnRet1.Name = "BtnRet1"
        Me.BtnRet1.ReadOnly = True
        Me.BtnRet1.Text = "Return"
        Me.BtnRet1.ToolTipText = "Return to Appointments"
        Me.BtnRet1.UseColumnTextForButtonValue = True
        Me.BtnRet1.Width = 50
        '
        'BtnPro1
        '
        Me.BtnPro1.DataPropertyName = "BtnPro1"
        Me.BtnPro1.HeaderText = ""
        Me.BtnPro1.Name = "BtnPro1"
        Me.BtnPro1.ReadOnly = True
        Me.BtnPro1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnPro1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnPro1.Text = "Next"
        Me.BtnPro1.ToolTipText = "In service whit attendant"
        Me.BtnPro1.UseColumnTextForButtonValue = True
        Me.BtnPro1.Width = 50
        '
        'BtnEnd
        '
        Me.BtnEnd.DataPropertyName = "BtnEnd"
        Me.BtnEnd.HeaderText = ""
        Me.BtnEnd.Name = "BtnEnd"
        Me.BtnEnd.ReadOnly = True
        Me.BtnEnd.Text = "END"
        Me.BtnEnd.UseColumnTextForButtonValue = True
        Me.BtnEnd.Width = 50
        '
        'BtnRet2
        '
        Me.BtnRet2.DataPropertyName = "BtnRet2"
        Me.BtnRet2.HeaderText = ""
        Me.BtnRet2.Name = "BtnRet2"
        Me.BtnRet2.ReadOnly = True
        Me.BtnRet2.Text = "Ret"
        Me.BtnRet2.UseColumnTextForButtonValue = True
        Me.BtnRet2.Width = 50
        '
        'G19TIM3
        '
        Me.G19TIM3.DataPropertyName = "G19TIM3"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19TIM3.DefaultCellStyle = DataGridViewCellStyle22
        Me.G19TIM3.HeaderText = "Start"
        Me.G19TIM3.Name = "G19TIM3"
        Me.G19TIM3.ReadOnly = True
        Me.G19TIM3.Width = 50
        '
        'G19Att2
        '
        Me.G19Att2.DataPropertyName = "G19Att"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Att2.DefaultCellStyle = DataGridViewCellStyle23
        Me.G19Att2.HeaderText = "Att.Code"
        Me.G19Att2.Name = "G19Att2"
        Me.G19Att2.ReadOnly = True
        Me.G19Att2.Width = 50
        '
        'G11NamCus2
        '
        Me.G11NamCus2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus2.DataPropertyName = "G11NamCus"
        Me.G11NamCus2.HeaderText = "Full Name"
        Me.G11NamCus2.Name = "G11NamCus2"
        Me.G11NamCus2.ReadOnly = True
        '
        'G19Cus2
        '
        Me.G19Cus2.DataPropertyName = "G19Cus"
        Me.G19Cus2.HeaderText = "Cus.Code"
        Me.G19Cus2.Name = "G19Cus2"
        Me.G19Cus2.ReadOnly = True
        Me.G19Cus2.ToolTipText = "Customer Code"
        Me.G19Cus2.Visible = False
        '
        'G19Ide2
        '
        Me.G19Ide2.DataPropertyName = "G19Ide"
        Me.G19Ide2.HeaderText = "ID"
        Me.G19Ide2.Name = "G19Ide2"
        Me.G19Ide2.ReadOnly = True
        Me.G19Ide2.Visible = False
        '
        'Ge1908a
        '
        Me.AcceptButton = Me.BntEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1384, 761)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Name = "Ge1908a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1908a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        CType(Me.DgG19c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG19a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents DgG19c As System.Windows.Forms.DataGridView
    Friend WithEvents DgG19b As System.Windows.Forms.DataGridView
    Friend WithEvents DgG19a As System.Windows.Forms.DataGridView

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LblTime As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BntEnter As System.Windows.Forms.Button
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents BtnApp As System.Windows.Forms.Button
    Friend WithEvents BtnMove As System.Windows.Forms.Button
    Friend WithEvents LblCanProc As System.Windows.Forms.Label
    Friend WithEvents LblCanArri As System.Windows.Forms.Label
    Friend WithEvents LblCanOpen As System.Windows.Forms.Label
    Friend WithEvents G19Ide1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D11NamCus1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Cus1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Att1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnRet1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnPro1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents G19Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnArr As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents G19Ide2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Cus2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Att2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19TIM3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnRet2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEnd As System.Windows.Forms.DataGridViewButtonColumn
End Class
