<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1201a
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TxtG12Ciu = New System.Windows.Forms.TextBox
        Me.TxtG12Dir = New System.Windows.Forms.TextBox
        Me.DGAdress = New System.Windows.Forms.DataGridView
        Me.G12Que = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G12Di1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G12Apt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.G12Ciu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TxtG12Apt = New System.Windows.Forms.TextBox
        Me.TxtMsg = New System.Windows.Forms.TextBox
        Me.BtnValidar = New System.Windows.Forms.Button
        Me.BoxG12Que = New System.Windows.Forms.ComboBox
        Me.TxtG11NAME = New System.Windows.Forms.TextBox
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.BtnInsertar = New System.Windows.Forms.Button
        Me.TxtG11COD = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtG12Edo = New System.Windows.Forms.TextBox
        Me.TxtG12Zip = New System.Windows.Forms.TextBox
        Me.TxtG12Pais = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TxtG12Que = New System.Windows.Forms.TextBox
        CType(Me.DGAdress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtG12Ciu
        '
        Me.TxtG12Ciu.AcceptsReturn = True
        Me.TxtG12Ciu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Ciu.BackColor = System.Drawing.Color.White
        Me.TxtG12Ciu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Ciu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Ciu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Ciu.Location = New System.Drawing.Point(392, 195)
        Me.TxtG12Ciu.MaxLength = 100
        Me.TxtG12Ciu.Name = "TxtG12Ciu"
        Me.TxtG12Ciu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Ciu.Size = New System.Drawing.Size(469, 22)
        Me.TxtG12Ciu.TabIndex = 4
        Me.TxtG12Ciu.Tag = ""
        '
        'TxtG12Dir
        '
        Me.TxtG12Dir.AcceptsReturn = True
        Me.TxtG12Dir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Dir.BackColor = System.Drawing.Color.White
        Me.TxtG12Dir.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Dir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Dir.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Dir.Location = New System.Drawing.Point(392, 141)
        Me.TxtG12Dir.MaxLength = 100
        Me.TxtG12Dir.Name = "TxtG12Dir"
        Me.TxtG12Dir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Dir.Size = New System.Drawing.Size(469, 22)
        Me.TxtG12Dir.TabIndex = 1
        Me.TxtG12Dir.Tag = ""
        '
        'DGAdress
        '
        Me.DGAdress.AllowUserToAddRows = False
        Me.DGAdress.AllowUserToDeleteRows = False
        Me.DGAdress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGAdress.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGAdress.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGAdress.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGAdress.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G12Que, Me.G12Di1, Me.G12Apt, Me.G12Ciu})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGAdress.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGAdress.Location = New System.Drawing.Point(278, 248)
        Me.DGAdress.Name = "DGAdress"
        Me.DGAdress.ReadOnly = True
        Me.DGAdress.Size = New System.Drawing.Size(586, 84)
        Me.DGAdress.TabIndex = 11
        '
        'G12Que
        '
        Me.G12Que.DataPropertyName = "G12Que"
        Me.G12Que.HeaderText = "Type"
        Me.G12Que.Name = "G12Que"
        Me.G12Que.ReadOnly = True
        Me.G12Que.ToolTipText = "C:Celullar, H:Home, W:Work, O:Other"
        Me.G12Que.Width = 40
        '
        'G12Di1
        '
        Me.G12Di1.DataPropertyName = "G12Di1"
        Me.G12Di1.HeaderText = "Adress"
        Me.G12Di1.Name = "G12Di1"
        Me.G12Di1.ReadOnly = True
        Me.G12Di1.Width = 250
        '
        'G12Apt
        '
        Me.G12Apt.DataPropertyName = "G12Apt"
        Me.G12Apt.HeaderText = "Unit"
        Me.G12Apt.Name = "G12Apt"
        Me.G12Apt.ReadOnly = True
        Me.G12Apt.Width = 40
        '
        'G12Ciu
        '
        Me.G12Ciu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G12Ciu.DataPropertyName = "G12Ciu"
        Me.G12Ciu.HeaderText = "City"
        Me.G12Ciu.Name = "G12Ciu"
        Me.G12Ciu.ReadOnly = True
        '
        'TxtG12Apt
        '
        Me.TxtG12Apt.AcceptsReturn = True
        Me.TxtG12Apt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Apt.BackColor = System.Drawing.Color.White
        Me.TxtG12Apt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Apt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Apt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Apt.Location = New System.Drawing.Point(809, 169)
        Me.TxtG12Apt.MaxLength = 10
        Me.TxtG12Apt.Name = "TxtG12Apt"
        Me.TxtG12Apt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Apt.Size = New System.Drawing.Size(52, 22)
        Me.TxtG12Apt.TabIndex = 3
        Me.TxtG12Apt.Tag = ""
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(278, 335)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(586, 22)
        Me.TxtMsg.TabIndex = 524
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(588, 359)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(88, 40)
        Me.BtnValidar.TabIndex = 23
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BoxG12Que
        '
        Me.BoxG12Que.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxG12Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG12Que.Items.AddRange(New Object() {"H - Home", "W - Work / Job", "O - Other"})
        Me.BoxG12Que.Location = New System.Drawing.Point(499, 114)
        Me.BoxG12Que.Name = "BoxG12Que"
        Me.BoxG12Que.Size = New System.Drawing.Size(362, 21)
        Me.BoxG12Que.TabIndex = 8
        '
        'TxtG11NAME
        '
        Me.TxtG11NAME.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11NAME.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11NAME.Location = New System.Drawing.Point(392, 81)
        Me.TxtG11NAME.MaxLength = 20
        Me.TxtG11NAME.Name = "TxtG11NAME"
        Me.TxtG11NAME.ReadOnly = True
        Me.TxtG11NAME.Size = New System.Drawing.Size(469, 20)
        Me.TxtG11NAME.TabIndex = 521
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(684, 359)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(88, 40)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(395, 359)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(88, 40)
        Me.BtnEliminar.TabIndex = 21
        Me.BtnEliminar.Text = "&Delete"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnInsertar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(491, 359)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInsertar.Size = New System.Drawing.Size(88, 40)
        Me.BtnInsertar.TabIndex = 22
        Me.BtnInsertar.Text = "&Insert"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'TxtG11COD
        '
        Me.TxtG11COD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11COD.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11COD.Location = New System.Drawing.Point(279, 81)
        Me.TxtG11COD.MaxLength = 7
        Me.TxtG11COD.Name = "TxtG11COD"
        Me.TxtG11COD.ReadOnly = True
        Me.TxtG11COD.Size = New System.Drawing.Size(109, 20)
        Me.TxtG11COD.TabIndex = 522
        Me.TxtG11COD.TabStop = False
        Me.TxtG11COD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(275, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(586, 24)
        Me.Label5.TabIndex = 523
        Me.Label5.Text = "Adress: Attention when selecting type "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG12Edo
        '
        Me.TxtG12Edo.AcceptsReturn = True
        Me.TxtG12Edo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Edo.BackColor = System.Drawing.Color.White
        Me.TxtG12Edo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Edo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Edo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Edo.Location = New System.Drawing.Point(392, 219)
        Me.TxtG12Edo.MaxLength = 3
        Me.TxtG12Edo.Name = "TxtG12Edo"
        Me.TxtG12Edo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Edo.Size = New System.Drawing.Size(95, 22)
        Me.TxtG12Edo.TabIndex = 5
        Me.TxtG12Edo.Tag = ""
        '
        'TxtG12Zip
        '
        Me.TxtG12Zip.AcceptsReturn = True
        Me.TxtG12Zip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Zip.BackColor = System.Drawing.Color.White
        Me.TxtG12Zip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Zip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Zip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Zip.Location = New System.Drawing.Point(590, 219)
        Me.TxtG12Zip.MaxLength = 6
        Me.TxtG12Zip.Name = "TxtG12Zip"
        Me.TxtG12Zip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Zip.Size = New System.Drawing.Size(121, 22)
        Me.TxtG12Zip.TabIndex = 6
        Me.TxtG12Zip.Tag = ""
        Me.TxtG12Zip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG12Pais
        '
        Me.TxtG12Pais.AcceptsReturn = True
        Me.TxtG12Pais.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Pais.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG12Pais.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Pais.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Pais.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Pais.Location = New System.Drawing.Point(810, 221)
        Me.TxtG12Pais.MaxLength = 3
        Me.TxtG12Pais.Name = "TxtG12Pais"
        Me.TxtG12Pais.ReadOnly = True
        Me.TxtG12Pais.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Pais.Size = New System.Drawing.Size(51, 22)
        Me.TxtG12Pais.TabIndex = 7
        Me.TxtG12Pais.TabStop = False
        Me.TxtG12Pais.Tag = ""
        Me.TxtG12Pais.Text = "USA"
        Me.TxtG12Pais.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(279, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 24)
        Me.Label1.TabIndex = 525
        Me.Label1.Text = "Type:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(279, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 24)
        Me.Label2.TabIndex = 526
        Me.Label2.Text = "Adress 1: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(717, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 24)
        Me.Label4.TabIndex = 528
        Me.Label4.Text = "Unit: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label6.Location = New System.Drawing.Point(279, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 24)
        Me.Label6.TabIndex = 529
        Me.Label6.Text = "City: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label7.Location = New System.Drawing.Point(279, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(109, 24)
        Me.Label7.TabIndex = 530
        Me.Label7.Text = "State: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label8.Location = New System.Drawing.Point(497, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 24)
        Me.Label8.TabIndex = 531
        Me.Label8.Text = "Zip Code: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label9.Location = New System.Drawing.Point(718, 220)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 24)
        Me.Label9.TabIndex = 532
        Me.Label9.Text = "Country: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG12Que
        '
        Me.TxtG12Que.AcceptsReturn = True
        Me.TxtG12Que.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG12Que.BackColor = System.Drawing.Color.White
        Me.TxtG12Que.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG12Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG12Que.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG12Que.Location = New System.Drawing.Point(392, 115)
        Me.TxtG12Que.MaxLength = 6
        Me.TxtG12Que.Name = "TxtG12Que"
        Me.TxtG12Que.ReadOnly = True
        Me.TxtG12Que.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG12Que.Size = New System.Drawing.Size(95, 22)
        Me.TxtG12Que.TabIndex = 533
        Me.TxtG12Que.TabStop = False
        Me.TxtG12Que.Tag = ""
        '
        'Ge1201a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1137, 455)
        Me.Controls.Add(Me.TxtG12Que)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtG12Pais)
        Me.Controls.Add(Me.TxtG12Zip)
        Me.Controls.Add(Me.TxtG12Edo)
        Me.Controls.Add(Me.TxtG12Ciu)
        Me.Controls.Add(Me.TxtG12Dir)
        Me.Controls.Add(Me.DGAdress)
        Me.Controls.Add(Me.TxtG12Apt)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BoxG12Que)
        Me.Controls.Add(Me.TxtG11NAME)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.TxtG11COD)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1201a"
        CType(Me.DGAdress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents TxtG12Ciu As System.Windows.Forms.TextBox
    Public WithEvents TxtG12Dir As System.Windows.Forms.TextBox
    Friend WithEvents DGAdress As System.Windows.Forms.DataGridView
    Public WithEvents TxtG12Apt As System.Windows.Forms.TextBox
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BoxG12Que As System.Windows.Forms.ComboBox
    Friend WithEvents TxtG11NAME As System.Windows.Forms.TextBox
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents TxtG11COD As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TxtG12Edo As System.Windows.Forms.TextBox
    Public WithEvents TxtG12Zip As System.Windows.Forms.TextBox
    Public WithEvents TxtG12Pais As System.Windows.Forms.TextBox
    Friend WithEvents G12Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Di1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Apt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Ciu As System.Windows.Forms.DataGridViewTextBoxColumn
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents TxtG12Que As System.Windows.Forms.TextBox
End Class
