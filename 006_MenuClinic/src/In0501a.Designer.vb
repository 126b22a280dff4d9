<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In0501a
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtTrn2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSeguir = New System.Windows.Forms.Button()
        Me.DgInv05 = New System.Windows.Forms.DataGridView()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TxtTrn1 = New System.Windows.Forms.TextBox()
        Me.I05Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnExit.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExit.Location = New System.Drawing.Point(528, 82)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(83, 30)
        Me.BtnExit.TabIndex = 12
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'TxtTrn2
        '
        Me.TxtTrn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn2.Location = New System.Drawing.Point(78, 87)
        Me.TxtTrn2.MaxLength = 2
        Me.TxtTrn2.Name = "TxtTrn2"
        Me.TxtTrn2.Size = New System.Drawing.Size(45, 22)
        Me.TxtTrn2.TabIndex = 1
        Me.TxtTrn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(128, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(211, 18)
        Me.Label2.TabIndex = 404
        Me.Label2.Text = "Code for New Transaction:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(329, 68)
        Me.Label1.TabIndex = 403
        Me.Label1.Text = "TRANSACTIONS: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Add, Modify, Delete"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSeguir
        '
        Me.BtnSeguir.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnSeguir.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnSeguir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSeguir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSeguir.Location = New System.Drawing.Point(428, 82)
        Me.BtnSeguir.Name = "BtnSeguir"
        Me.BtnSeguir.Size = New System.Drawing.Size(83, 30)
        Me.BtnSeguir.TabIndex = 11
        Me.BtnSeguir.Text = "Add New"
        Me.BtnSeguir.UseVisualStyleBackColor = False
        '
        'DgInv05
        '
        Me.DgInv05.AllowUserToAddRows = False
        Me.DgInv05.AllowUserToDeleteRows = False
        Me.DgInv05.AllowUserToResizeColumns = False
        Me.DgInv05.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgInv05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv05.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgInv05.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgInv05.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv05.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I05Trn, Me.I05Nom, Me.I05Abr, Me.BtnDel, Me.BtnMod})
        Me.DgInv05.Location = New System.Drawing.Point(12, 120)
        Me.DgInv05.Name = "DgInv05"
        Me.DgInv05.RowHeadersWidth = 20
        Me.DgInv05.Size = New System.Drawing.Size(598, 378)
        Me.DgInv05.TabIndex = 21
        '
        'RadioButton1
        '
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton1.Location = New System.Drawing.Point(6, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1-Inventory"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton2.Location = New System.Drawing.Point(140, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "2-Sells and Returns"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'RadioButton6
        '
        Me.RadioButton6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RadioButton6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton6.Location = New System.Drawing.Point(6, 44)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "6-Pays and Adju."
        Me.RadioButton6.UseVisualStyleBackColor = False
        '
        'RadioButton4
        '
        Me.RadioButton4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RadioButton4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton4.Location = New System.Drawing.Point(140, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "4-N/Credit"
        Me.RadioButton4.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RadioButton3)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton4)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton6)
        Me.Panel1.Location = New System.Drawing.Point(347, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(264, 70)
        Me.Panel1.TabIndex = 0
        '
        'RadioButton3
        '
        Me.RadioButton3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RadioButton3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton3.Location = New System.Drawing.Point(6, 24)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 18)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "3-N/Debit"
        Me.RadioButton3.UseVisualStyleBackColor = False
        '
        'TxtTrn1
        '
        Me.TxtTrn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrn1.Location = New System.Drawing.Point(53, 87)
        Me.TxtTrn1.MaxLength = 1
        Me.TxtTrn1.Name = "TxtTrn1"
        Me.TxtTrn1.ReadOnly = True
        Me.TxtTrn1.Size = New System.Drawing.Size(19, 22)
        Me.TxtTrn1.TabIndex = 415
        Me.TxtTrn1.TabStop = False
        Me.TxtTrn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I05Trn
        '
        Me.I05Trn.DataPropertyName = "I05Trn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Trn.DefaultCellStyle = DataGridViewCellStyle3
        Me.I05Trn.HeaderText = "Code"
        Me.I05Trn.Name = "I05Trn"
        Me.I05Trn.ToolTipText = "Code Identify Transaction"
        '
        'I05Nom
        '
        Me.I05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Description"
        Me.I05Nom.Name = "I05Nom"
        '
        'I05Abr
        '
        Me.I05Abr.DataPropertyName = "I05Abr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Abr.DefaultCellStyle = DataGridViewCellStyle4
        Me.I05Abr.HeaderText = "Short"
        Me.I05Abr.Name = "I05Abr"
        Me.I05Abr.Width = 80
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'In0501a
        '
        Me.AcceptButton = Me.BtnSeguir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(619, 509)
        Me.Controls.Add(Me.TxtTrn1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgInv05)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnSeguir)
        Me.Controls.Add(Me.TxtTrn2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "In0501a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In0501a"
        CType(Me.DgInv05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnSeguir As Button
    Friend WithEvents TxtTrn2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DgInv05 As DataGridView
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton6 As RadioButton
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents TxtTrn1 As TextBox
    Friend WithEvents I05Trn As DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As DataGridViewTextBoxColumn
    Friend WithEvents I05Abr As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
End Class
