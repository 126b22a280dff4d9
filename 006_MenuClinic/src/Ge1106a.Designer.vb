<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1106a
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
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtTotClt = New System.Windows.Forms.TextBox()
        Me.DgGes11 = New System.Windows.Forms.DataGridView()
        Me.txtTelArea = New System.Windows.Forms.TextBox()
        Me.txtNAM = New System.Windows.Forms.TextBox()
        Me.txtAPE = New System.Windows.Forms.TextBox()
        Me.txtCOD = New System.Windows.Forms.TextBox()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CBG10Sit = New System.Windows.Forms.ComboBox()
        Me.CBG03Que = New System.Windows.Forms.ComboBox()
        Me.BoxNamApe = New System.Windows.Forms.ComboBox()
        Me.txtTelNumb = New System.Windows.Forms.TextBox()
        Me.G10COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11APE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Dpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G03qNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14MailDoma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMem = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgGes11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExcel.Location = New System.Drawing.Point(992, 11)
        Me.BtnExcel.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(160, 68)
        Me.BtnExcel.TabIndex = 22
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtTotClt
        '
        Me.TxtTotClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotClt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtTotClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotClt.Location = New System.Drawing.Point(60, 38)
        Me.TxtTotClt.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtTotClt.Name = "TxtTotClt"
        Me.TxtTotClt.ReadOnly = True
        Me.TxtTotClt.Size = New System.Drawing.Size(135, 26)
        Me.TxtTotClt.TabIndex = 393
        Me.TxtTotClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgGes11
        '
        Me.DgGes11.AllowUserToAddRows = False
        Me.DgGes11.AllowUserToDeleteRows = False
        Me.DgGes11.AllowUserToOrderColumns = True
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.AliceBlue
        Me.DgGes11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DgGes11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgGes11.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgGes11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DgGes11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgGes11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G10COD, Me.G11NAM, Me.G11APE, Me.G10Dpt, Me.G10Que, Me.G03qNam, Me.G13Phone, Me.G14MailDoma, Me.BtnMem, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DgGes11.Location = New System.Drawing.Point(25, 193)
        Me.DgGes11.Margin = New System.Windows.Forms.Padding(4)
        Me.DgGes11.Name = "DgGes11"
        Me.DgGes11.ReadOnly = True
        Me.DgGes11.Size = New System.Drawing.Size(1624, 677)
        Me.DgGes11.TabIndex = 11
        '
        'txtTelArea
        '
        Me.txtTelArea.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtTelArea.Location = New System.Drawing.Point(741, 166)
        Me.txtTelArea.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelArea.MaxLength = 3
        Me.txtTelArea.Name = "txtTelArea"
        Me.txtTelArea.Size = New System.Drawing.Size(67, 22)
        Me.txtTelArea.TabIndex = 3
        Me.txtTelArea.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNAM
        '
        Me.txtNAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNAM.Location = New System.Drawing.Point(169, 165)
        Me.txtNAM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNAM.MaxLength = 20
        Me.txtNAM.Name = "txtNAM"
        Me.txtNAM.Size = New System.Drawing.Size(185, 22)
        Me.txtNAM.TabIndex = 1
        '
        'txtAPE
        '
        Me.txtAPE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtAPE.Location = New System.Drawing.Point(369, 165)
        Me.txtAPE.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAPE.MaxLength = 20
        Me.txtAPE.Name = "txtAPE"
        Me.txtAPE.Size = New System.Drawing.Size(185, 22)
        Me.txtAPE.TabIndex = 2
        '
        'txtCOD
        '
        Me.txtCOD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtCOD.Location = New System.Drawing.Point(88, 165)
        Me.txtCOD.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCOD.MaxLength = 15
        Me.txtCOD.Name = "txtCOD"
        Me.txtCOD.Size = New System.Drawing.Size(72, 22)
        Me.txtCOD.TabIndex = 2
        Me.txtCOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CMDBuscar.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CMDBuscar.FlatAppearance.BorderSize = 0
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CMDBuscar.Location = New System.Drawing.Point(1219, 11)
        Me.CMDBuscar.Margin = New System.Windows.Forms.Padding(4)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(160, 68)
        Me.CMDBuscar.TabIndex = 28
        Me.CMDBuscar.Text = "REFRESH"
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(1437, 11)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(160, 68)
        Me.BtnSalir.TabIndex = 29
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(25, 126)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1623, 30)
        Me.Label1.TabIndex = 391
        Me.Label1.Text = "Customers Directory for: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CBG10Sit)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.CBG03Que)
        Me.Panel1.Controls.Add(Me.BtnExcel)
        Me.Panel1.Controls.Add(Me.CMDBuscar)
        Me.Panel1.Controls.Add(Me.TxtTotClt)
        Me.Panel1.Location = New System.Drawing.Point(25, 28)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1623, 93)
        Me.Panel1.TabIndex = 21
        '
        'CBG10Sit
        '
        Me.CBG10Sit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBG10Sit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CBG10Sit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBG10Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBG10Sit.FormattingEnabled = True
        Me.CBG10Sit.Items.AddRange(New Object() {"A: Actives Only", "R: Retired Only", "  :  All"})
        Me.CBG10Sit.Location = New System.Drawing.Point(343, 33)
        Me.CBG10Sit.Margin = New System.Windows.Forms.Padding(4)
        Me.CBG10Sit.Name = "CBG10Sit"
        Me.CBG10Sit.Size = New System.Drawing.Size(243, 32)
        Me.CBG10Sit.TabIndex = 394
        '
        'CBG03Que
        '
        Me.CBG03Que.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBG03Que.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.CBG03Que.DisplayMember = "G03qNam"
        Me.CBG03Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBG03Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBG03Que.FormattingEnabled = True
        Me.CBG03Que.Location = New System.Drawing.Point(615, 33)
        Me.CBG03Que.Margin = New System.Windows.Forms.Padding(4)
        Me.CBG03Que.Name = "CBG03Que"
        Me.CBG03Que.Size = New System.Drawing.Size(332, 32)
        Me.CBG03Que.TabIndex = 31
        Me.CBG03Que.ValueMember = "G03qQue"
        '
        'BoxNamApe
        '
        Me.BoxNamApe.AllowDrop = True
        Me.BoxNamApe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNamApe.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.BoxNamApe.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamApe.DisplayMember = "ValApeNam"
        Me.BoxNamApe.FormattingEnabled = True
        Me.BoxNamApe.Location = New System.Drawing.Point(1258, 165)
        Me.BoxNamApe.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxNamApe.Name = "BoxNamApe"
        Me.BoxNamApe.Size = New System.Drawing.Size(389, 24)
        Me.BoxNamApe.TabIndex = 0
        Me.BoxNamApe.ValueMember = "ValApeNam"
        '
        'txtTelNumb
        '
        Me.txtTelNumb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtTelNumb.Location = New System.Drawing.Point(812, 166)
        Me.txtTelNumb.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelNumb.MaxLength = 10
        Me.txtTelNumb.Name = "txtTelNumb"
        Me.txtTelNumb.Size = New System.Drawing.Size(143, 22)
        Me.txtTelNumb.TabIndex = 6
        Me.txtTelNumb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'G10COD
        '
        Me.G10COD.DataPropertyName = "G10COD"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.NullValue = Nothing
        Me.G10COD.DefaultCellStyle = DataGridViewCellStyle21
        Me.G10COD.HeaderText = "CODE"
        Me.G10COD.Name = "G10COD"
        Me.G10COD.ReadOnly = True
        Me.G10COD.Width = 60
        '
        'G11NAM
        '
        Me.G11NAM.DataPropertyName = "G11NAM"
        Me.G11NAM.HeaderText = "First Name"
        Me.G11NAM.Name = "G11NAM"
        Me.G11NAM.ReadOnly = True
        Me.G11NAM.Width = 150
        '
        'G11APE
        '
        Me.G11APE.DataPropertyName = "G11APE"
        Me.G11APE.HeaderText = "Last Name"
        Me.G11APE.Name = "G11APE"
        Me.G11APE.ReadOnly = True
        Me.G11APE.Width = 150
        '
        'G10Dpt
        '
        Me.G10Dpt.DataPropertyName = "G10Dpt"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Dpt.DefaultCellStyle = DataGridViewCellStyle24
        Me.G10Dpt.HeaderText = "Dpt."
        Me.G10Dpt.Name = "G10Dpt"
        Me.G10Dpt.ReadOnly = True
        Me.G10Dpt.ToolTipText = "Nacionalidad"
        Me.G10Dpt.Width = 50
        '
        'G10Que
        '
        Me.G10Que.DataPropertyName = "G10Que"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Que.DefaultCellStyle = DataGridViewCellStyle22
        Me.G10Que.HeaderText = "Class"
        Me.G10Que.Name = "G10Que"
        Me.G10Que.ReadOnly = True
        Me.G10Que.Visible = False
        Me.G10Que.Width = 40
        '
        'G03qNam
        '
        Me.G03qNam.DataPropertyName = "G03qNam"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.Format = "N0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.G03qNam.DefaultCellStyle = DataGridViewCellStyle23
        Me.G03qNam.HeaderText = "Description"
        Me.G03qNam.Name = "G03qNam"
        Me.G03qNam.ReadOnly = True
        Me.G03qNam.Width = 80
        '
        'G13Phone
        '
        Me.G13Phone.DataPropertyName = "G13PHONE"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G13Phone.DefaultCellStyle = DataGridViewCellStyle25
        Me.G13Phone.HeaderText = "Phone"
        Me.G13Phone.Name = "G13Phone"
        Me.G13Phone.ReadOnly = True
        Me.G13Phone.Width = 120
        '
        'G14MailDoma
        '
        Me.G14MailDoma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G14MailDoma.DataPropertyName = "G14MailDoma"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G14MailDoma.DefaultCellStyle = DataGridViewCellStyle26
        Me.G14MailDoma.HeaderText = "E-Mail"
        Me.G14MailDoma.Name = "G14MailDoma"
        Me.G14MailDoma.ReadOnly = True
        '
        'BtnMem
        '
        Me.BtnMem.DataPropertyName = "BtnMem"
        Me.BtnMem.HeaderText = ""
        Me.BtnMem.Name = "BtnMem"
        Me.BtnMem.ReadOnly = True
        Me.BtnMem.Text = "Memo"
        Me.BtnMem.UseColumnTextForButtonValue = True
        Me.BtnMem.Width = 60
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
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Select"
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 60
        '
        'Ge1106a
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1682, 903)
        Me.Controls.Add(Me.txtTelNumb)
        Me.Controls.Add(Me.BoxNamApe)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgGes11)
        Me.Controls.Add(Me.txtTelArea)
        Me.Controls.Add(Me.txtNAM)
        Me.Controls.Add(Me.txtAPE)
        Me.Controls.Add(Me.txtCOD)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Ge1106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1106a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgGes11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents TxtTotClt As System.Windows.Forms.TextBox
    Friend WithEvents DgGes11 As System.Windows.Forms.DataGridView
    Friend WithEvents txtTelArea As System.Windows.Forms.TextBox
    Friend WithEvents txtNAM As System.Windows.Forms.TextBox
    Friend WithEvents txtAPE As System.Windows.Forms.TextBox
    Friend WithEvents txtCOD As System.Windows.Forms.TextBox
    Friend WithEvents CMDBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CBG03Que As System.Windows.Forms.ComboBox
    Friend WithEvents BoxNamApe As ComboBox
    Friend WithEvents CBG10Sit As ComboBox
    Friend WithEvents txtTelNumb As TextBox
    Friend WithEvents G10COD As DataGridViewTextBoxColumn
    Friend WithEvents G11NAM As DataGridViewTextBoxColumn
    Friend WithEvents G11APE As DataGridViewTextBoxColumn
    Friend WithEvents G10Dpt As DataGridViewTextBoxColumn
    Friend WithEvents G10Que As DataGridViewTextBoxColumn
    Friend WithEvents G03qNam As DataGridViewTextBoxColumn
    Friend WithEvents G13Phone As DataGridViewTextBoxColumn
    Friend WithEvents G14MailDoma As DataGridViewTextBoxColumn
    Friend WithEvents BtnMem As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
