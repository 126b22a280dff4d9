<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1301a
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGPhones = New System.Windows.Forms.DataGridView()
        Me.G13Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Coun = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Area = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Numb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Exte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtG13Numb = New System.Windows.Forms.TextBox()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.TxtG13Area = New System.Windows.Forms.TextBox()
        Me.BoxG13Que = New System.Windows.Forms.ComboBox()
        Me.TxtG11NAME = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.TxtG11COD = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG13Coun = New System.Windows.Forms.TextBox()
        Me.TxtG13Extc = New System.Windows.Forms.TextBox()
        CType(Me.DGPhones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGPhones
        '
        Me.DGPhones.AllowUserToAddRows = False
        Me.DGPhones.AllowUserToDeleteRows = False
        Me.DGPhones.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGPhones.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPhones.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGPhones.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPhones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G13Que, Me.G13Coun, Me.G13Area, Me.G13Numb, Me.G13Exte, Me.G14Phone})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGPhones.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGPhones.Location = New System.Drawing.Point(43, 119)
        Me.DGPhones.Name = "DGPhones"
        Me.DGPhones.ReadOnly = True
        Me.DGPhones.Size = New System.Drawing.Size(586, 104)
        Me.DGPhones.TabIndex = 11
        '
        'G13Que
        '
        Me.G13Que.DataPropertyName = "G13Que"
        Me.G13Que.HeaderText = "Type"
        Me.G13Que.Name = "G13Que"
        Me.G13Que.ReadOnly = True
        Me.G13Que.ToolTipText = "C:Celullar, H:Home, W:Work, O:Other"
        '
        'G13Coun
        '
        Me.G13Coun.DataPropertyName = "G13Coun"
        Me.G13Coun.HeaderText = "Country"
        Me.G13Coun.Name = "G13Coun"
        Me.G13Coun.ReadOnly = True
        Me.G13Coun.Width = 50
        '
        'G13Area
        '
        Me.G13Area.DataPropertyName = "G13Area"
        Me.G13Area.HeaderText = "Code"
        Me.G13Area.Name = "G13Area"
        Me.G13Area.ReadOnly = True
        Me.G13Area.Width = 60
        '
        'G13Numb
        '
        Me.G13Numb.DataPropertyName = "G13Numb"
        Me.G13Numb.HeaderText = "Number"
        Me.G13Numb.Name = "G13Numb"
        Me.G13Numb.ReadOnly = True
        '
        'G13Exte
        '
        Me.G13Exte.DataPropertyName = "G13Exte"
        Me.G13Exte.HeaderText = "Extenc."
        Me.G13Exte.Name = "G13Exte"
        Me.G13Exte.ReadOnly = True
        Me.G13Exte.Width = 60
        '
        'G14Phone
        '
        Me.G14Phone.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G14Phone.DataPropertyName = "G14Phone"
        Me.G14Phone.HeaderText = "Phone Number"
        Me.G14Phone.Name = "G14Phone"
        Me.G14Phone.ReadOnly = True
        '
        'TxtG13Numb
        '
        Me.TxtG13Numb.AcceptsReturn = True
        Me.TxtG13Numb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG13Numb.BackColor = System.Drawing.Color.White
        Me.TxtG13Numb.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Numb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Numb.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Numb.Location = New System.Drawing.Point(298, 93)
        Me.TxtG13Numb.MaxLength = 10
        Me.TxtG13Numb.Name = "TxtG13Numb"
        Me.TxtG13Numb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Numb.Size = New System.Drawing.Size(95, 22)
        Me.TxtG13Numb.TabIndex = 2
        Me.TxtG13Numb.Tag = ""
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(46, 226)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(583, 22)
        Me.TxtMsg.TabIndex = 510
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
        Me.BtnValidar.Location = New System.Drawing.Point(356, 250)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(88, 40)
        Me.BtnValidar.TabIndex = 15
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'TxtG13Area
        '
        Me.TxtG13Area.AcceptsReturn = True
        Me.TxtG13Area.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG13Area.BackColor = System.Drawing.Color.White
        Me.TxtG13Area.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Area.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Area.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Area.Location = New System.Drawing.Point(239, 93)
        Me.TxtG13Area.MaxLength = 5
        Me.TxtG13Area.Name = "TxtG13Area"
        Me.TxtG13Area.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Area.Size = New System.Drawing.Size(53, 22)
        Me.TxtG13Area.TabIndex = 1
        Me.TxtG13Area.Tag = ""
        Me.TxtG13Area.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxG13Que
        '
        Me.BoxG13Que.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxG13Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxG13Que.Items.AddRange(New Object() {"C - Cellular", "H - Home", "W - Work / Job", "O - Other"})
        Me.BoxG13Que.Location = New System.Drawing.Point(43, 93)
        Me.BoxG13Que.Name = "BoxG13Que"
        Me.BoxG13Que.Size = New System.Drawing.Size(136, 21)
        Me.BoxG13Que.TabIndex = 4
        '
        'TxtG11NAME
        '
        Me.TxtG11NAME.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11NAME.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11NAME.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11NAME.Location = New System.Drawing.Point(188, 67)
        Me.TxtG11NAME.MaxLength = 20
        Me.TxtG11NAME.Name = "TxtG11NAME"
        Me.TxtG11NAME.ReadOnly = True
        Me.TxtG11NAME.Size = New System.Drawing.Size(441, 20)
        Me.TxtG11NAME.TabIndex = 507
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
        Me.BtnSalir.Location = New System.Drawing.Point(452, 250)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(88, 40)
        Me.BtnSalir.TabIndex = 16
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(163, 250)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(88, 40)
        Me.BtnEliminar.TabIndex = 13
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
        Me.BtnInsertar.Location = New System.Drawing.Point(259, 250)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInsertar.Size = New System.Drawing.Size(88, 40)
        Me.BtnInsertar.TabIndex = 14
        Me.BtnInsertar.Text = "&Insert"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'TxtG11COD
        '
        Me.TxtG11COD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11COD.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11COD.Location = New System.Drawing.Point(43, 67)
        Me.TxtG11COD.MaxLength = 7
        Me.TxtG11COD.Name = "TxtG11COD"
        Me.TxtG11COD.ReadOnly = True
        Me.TxtG11COD.Size = New System.Drawing.Size(136, 20)
        Me.TxtG11COD.TabIndex = 508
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
        Me.Label5.Location = New System.Drawing.Point(43, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(586, 24)
        Me.Label5.TabIndex = 509
        Me.Label5.Text = "Telephone Numbers: Attention when selecting type "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG13Coun
        '
        Me.TxtG13Coun.AcceptsReturn = True
        Me.TxtG13Coun.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG13Coun.BackColor = System.Drawing.Color.White
        Me.TxtG13Coun.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Coun.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Coun.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Coun.Location = New System.Drawing.Point(188, 93)
        Me.TxtG13Coun.MaxLength = 4
        Me.TxtG13Coun.Name = "TxtG13Coun"
        Me.TxtG13Coun.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Coun.Size = New System.Drawing.Size(45, 22)
        Me.TxtG13Coun.TabIndex = 5
        Me.TxtG13Coun.Tag = ""
        Me.TxtG13Coun.Text = "+1"
        Me.TxtG13Coun.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG13Extc
        '
        Me.TxtG13Extc.AcceptsReturn = True
        Me.TxtG13Extc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG13Extc.BackColor = System.Drawing.Color.White
        Me.TxtG13Extc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG13Extc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG13Extc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG13Extc.Location = New System.Drawing.Point(402, 93)
        Me.TxtG13Extc.MaxLength = 5
        Me.TxtG13Extc.Name = "TxtG13Extc"
        Me.TxtG13Extc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG13Extc.Size = New System.Drawing.Size(49, 22)
        Me.TxtG13Extc.TabIndex = 3
        Me.TxtG13Extc.Tag = ""
        '
        'Ge1301a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(673, 316)
        Me.Controls.Add(Me.TxtG13Extc)
        Me.Controls.Add(Me.TxtG13Coun)
        Me.Controls.Add(Me.DGPhones)
        Me.Controls.Add(Me.TxtG13Numb)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.TxtG13Area)
        Me.Controls.Add(Me.BoxG13Que)
        Me.Controls.Add(Me.TxtG11NAME)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.TxtG11COD)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1301a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1301a"
        CType(Me.DGPhones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGPhones As System.Windows.Forms.DataGridView
    Public WithEvents TxtG13Numb As System.Windows.Forms.TextBox
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Public WithEvents TxtG13Area As System.Windows.Forms.TextBox
    Friend WithEvents BoxG13Que As System.Windows.Forms.ComboBox
    Friend WithEvents TxtG11NAME As System.Windows.Forms.TextBox
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents TxtG11COD As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents TxtG13Coun As System.Windows.Forms.TextBox
    Public WithEvents TxtG13Extc As System.Windows.Forms.TextBox
    Friend WithEvents G13Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Coun As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Area As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Numb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Exte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G14Phone As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
