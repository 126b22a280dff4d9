<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1401a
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
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.TxtG14Mail = New System.Windows.Forms.TextBox()
        Me.BoxG14Que = New System.Windows.Forms.ComboBox()
        Me.TxtG11NAME = New System.Windows.Forms.TextBox()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.TxtG11COD = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG14Doma = New System.Windows.Forms.TextBox()
        Me.DGMail = New System.Windows.Forms.DataGridView()
        Me.TxtArroba = New System.Windows.Forms.TextBox()
        Me.G14Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Doma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        CType(Me.DGMail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(44, 223)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(796, 22)
        Me.TxtMsg.TabIndex = 481
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG14Mail
        '
        Me.TxtG14Mail.AcceptsReturn = True
        Me.TxtG14Mail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG14Mail.BackColor = System.Drawing.Color.White
        Me.TxtG14Mail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG14Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG14Mail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG14Mail.Location = New System.Drawing.Point(185, 89)
        Me.TxtG14Mail.MaxLength = 100
        Me.TxtG14Mail.Name = "TxtG14Mail"
        Me.TxtG14Mail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG14Mail.Size = New System.Drawing.Size(325, 22)
        Me.TxtG14Mail.TabIndex = 2
        Me.TxtG14Mail.Tag = ""
        '
        'BoxG14Que
        '
        Me.BoxG14Que.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxG14Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG14Que.Items.AddRange(New Object() {"P - Personal", "J - Job"})
        Me.BoxG14Que.Location = New System.Drawing.Point(41, 90)
        Me.BoxG14Que.Name = "BoxG14Que"
        Me.BoxG14Que.Size = New System.Drawing.Size(136, 21)
        Me.BoxG14Que.TabIndex = 1
        '
        'TxtG11NAME
        '
        Me.TxtG11NAME.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11NAME.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11NAME.Location = New System.Drawing.Point(186, 64)
        Me.TxtG11NAME.MaxLength = 20
        Me.TxtG11NAME.Name = "TxtG11NAME"
        Me.TxtG11NAME.ReadOnly = True
        Me.TxtG11NAME.Size = New System.Drawing.Size(652, 20)
        Me.TxtG11NAME.TabIndex = 436
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(244, 247)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(88, 40)
        Me.BtnEliminar.TabIndex = 11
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
        Me.BtnInsertar.Location = New System.Drawing.Point(339, 247)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInsertar.Size = New System.Drawing.Size(88, 40)
        Me.BtnInsertar.TabIndex = 12
        Me.BtnInsertar.Text = "&Insert"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'TxtG11COD
        '
        Me.TxtG11COD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11COD.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11COD.Location = New System.Drawing.Point(41, 64)
        Me.TxtG11COD.MaxLength = 7
        Me.TxtG11COD.Name = "TxtG11COD"
        Me.TxtG11COD.ReadOnly = True
        Me.TxtG11COD.Size = New System.Drawing.Size(136, 20)
        Me.TxtG11COD.TabIndex = 466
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
        Me.Label5.Location = New System.Drawing.Point(41, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(797, 24)
        Me.Label5.TabIndex = 471
        Me.Label5.Text = "E-Mails: Attention when selecting type of Email"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG14Doma
        '
        Me.TxtG14Doma.AcceptsReturn = True
        Me.TxtG14Doma.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG14Doma.BackColor = System.Drawing.Color.White
        Me.TxtG14Doma.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG14Doma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG14Doma.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG14Doma.Location = New System.Drawing.Point(543, 89)
        Me.TxtG14Doma.MaxLength = 100
        Me.TxtG14Doma.Name = "TxtG14Doma"
        Me.TxtG14Doma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG14Doma.Size = New System.Drawing.Size(295, 22)
        Me.TxtG14Doma.TabIndex = 3
        Me.TxtG14Doma.Tag = ""
        Me.TxtG14Doma.Text = "gmail.com"
        '
        'DGMail
        '
        Me.DGMail.AllowUserToAddRows = False
        Me.DGMail.AllowUserToDeleteRows = False
        Me.DGMail.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGMail.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGMail.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGMail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGMail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G14Que, Me.G14Mail, Me.G14Doma})
        Me.DGMail.Location = New System.Drawing.Point(41, 116)
        Me.DGMail.Name = "DGMail"
        Me.DGMail.ReadOnly = True
        Me.DGMail.Size = New System.Drawing.Size(799, 104)
        Me.DGMail.TabIndex = 5
        '
        'TxtArroba
        '
        Me.TxtArroba.AcceptsReturn = True
        Me.TxtArroba.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtArroba.BackColor = System.Drawing.Color.White
        Me.TxtArroba.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtArroba.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtArroba.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtArroba.Location = New System.Drawing.Point(513, 87)
        Me.TxtArroba.MaxLength = 50
        Me.TxtArroba.Name = "TxtArroba"
        Me.TxtArroba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtArroba.Size = New System.Drawing.Size(29, 26)
        Me.TxtArroba.TabIndex = 498
        Me.TxtArroba.Tag = ""
        Me.TxtArroba.Text = "@"
        Me.TxtArroba.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'G14Que
        '
        Me.G14Que.DataPropertyName = "G14Que"
        Me.G14Que.HeaderText = "Type"
        Me.G14Que.Name = "G14Que"
        Me.G14Que.ReadOnly = True
        Me.G14Que.ToolTipText = "P:Personal, W:Work / Job"
        '
        'G14Mail
        '
        Me.G14Mail.DataPropertyName = "G14Mail"
        Me.G14Mail.HeaderText = "E-Mail"
        Me.G14Mail.Name = "G14Mail"
        Me.G14Mail.ReadOnly = True
        Me.G14Mail.Width = 320
        '
        'G14Doma
        '
        Me.G14Doma.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G14Doma.DataPropertyName = "G14Doma"
        Me.G14Doma.HeaderText = "Domain"
        Me.G14Doma.Name = "G14Doma"
        Me.G14Doma.ReadOnly = True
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
        Me.BtnValidar.Location = New System.Drawing.Point(435, 247)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(88, 40)
        Me.BtnValidar.TabIndex = 13
        Me.BtnValidar.UseVisualStyleBackColor = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(531, 247)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(88, 40)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Ge1401a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(875, 316)
        Me.Controls.Add(Me.TxtArroba)
        Me.Controls.Add(Me.DGMail)
        Me.Controls.Add(Me.TxtG14Doma)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.TxtG14Mail)
        Me.Controls.Add(Me.BoxG14Que)
        Me.Controls.Add(Me.TxtG11NAME)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.TxtG11COD)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1401a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1401a"
        CType(Me.DGMail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtMsg As TextBox
    Public WithEvents BtnValidar As Button
    Public WithEvents TxtG14Mail As TextBox
    Friend WithEvents BoxG14Que As ComboBox
    Friend WithEvents TxtG11NAME As TextBox
    Public WithEvents BtnSalir As Button
    Public WithEvents BtnEliminar As Button
    Public WithEvents BtnInsertar As Button
    Friend WithEvents TxtG11COD As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents TxtG14Doma As TextBox
    Friend WithEvents DGMail As DataGridView
    Public WithEvents TxtArroba As TextBox
    Friend WithEvents G14Que As DataGridViewTextBoxColumn
    Friend WithEvents G14Mail As DataGridViewTextBoxColumn
    Friend WithEvents G14Doma As DataGridViewTextBoxColumn
End Class
