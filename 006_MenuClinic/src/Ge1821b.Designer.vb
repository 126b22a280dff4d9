<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1821b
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.DgG18H3 = New System.Windows.Forms.DataGridView()
        Me.G18H3Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H3Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H3Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H3Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H3Mod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtG18H3Tex = New System.Windows.Forms.RichTextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnGoal = New System.Windows.Forms.Button()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.BtnSel = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        CType(Me.DgG18H3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(776, 40)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Customer Goals"
        '
        'DgG18H3
        '
        Me.DgG18H3.AllowUserToAddRows = False
        Me.DgG18H3.AllowUserToDeleteRows = False
        Me.DgG18H3.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG18H3.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG18H3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG18H3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G18H3Ct1, Me.G18H3Ct2, Me.G18H3Ct3, Me.G18H3Tex, Me.G18H3Mod})
        Me.DgG18H3.ReadOnly = True
        Me.DgG18H3.RowHeadersVisible = False
        Me.DgG18H3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG18H3.Location = New System.Drawing.Point(12, 55)
        Me.DgG18H3.Name = "DgG18H3"
        Me.DgG18H3.Size = New System.Drawing.Size(776, 260)
        Me.DgG18H3.TabIndex = 1
        '
        'G18H3Ct1
        '
        Me.G18H3Ct1.DataPropertyName = "G18H3Ct1"
        Me.G18H3Ct1.HeaderText = "L1"
        Me.G18H3Ct1.Name = "G18H3Ct1"
        Me.G18H3Ct1.Width = 50
        '
        'G18H3Ct2
        '
        Me.G18H3Ct2.DataPropertyName = "G18H3Ct2"
        Me.G18H3Ct2.HeaderText = "L2"
        Me.G18H3Ct2.Name = "G18H3Ct2"
        Me.G18H3Ct2.Width = 50
        '
        'G18H3Ct3
        '
        Me.G18H3Ct3.DataPropertyName = "G18H3Ct3"
        Me.G18H3Ct3.HeaderText = "L3"
        Me.G18H3Ct3.Name = "G18H3Ct3"
        Me.G18H3Ct3.Width = 50
        '
        'G18H3Tex
        '
        Me.G18H3Tex.DataPropertyName = "G18H3Tex"
        Me.G18H3Tex.HeaderText = "Goal"
        Me.G18H3Tex.Name = "G18H3Tex"
        Me.G18H3Tex.Width = 520
        '
        'G18H3Mod
        '
        Me.G18H3Mod.DataPropertyName = "G18H3Mod"
        Me.G18H3Mod.HeaderText = "Modified"
        Me.G18H3Mod.Name = "G18H3Mod"
        Me.G18H3Mod.Width = 90
        '
        'LblCanReg
        '
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 320)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(200, 24)
        Me.LblCanReg.TabIndex = 2
        Me.LblCanReg.Text = ""
        '
        'TxtG18H3Tex
        '
        Me.TxtG18H3Tex.ReadOnly = True
        Me.TxtG18H3Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG18H3Tex.MaxLength = 20000
        Me.TxtG18H3Tex.Location = New System.Drawing.Point(12, 350)
        Me.TxtG18H3Tex.Name = "TxtG18H3Tex"
        Me.TxtG18H3Tex.Size = New System.Drawing.Size(776, 130)
        Me.TxtG18H3Tex.TabIndex = 3
        '
        'BtnAdd
        '
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAdd.UseVisualStyleBackColor = False
        Me.BtnAdd.Location = New System.Drawing.Point(12, 488)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(120, 30)
        Me.BtnAdd.TabIndex = 4
        Me.BtnAdd.Text = "Add Title"
        '
        'BtnGoal
        '
        Me.BtnGoal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGoal.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnGoal.UseVisualStyleBackColor = False
        Me.BtnGoal.Location = New System.Drawing.Point(140, 488)
        Me.BtnGoal.Name = "BtnGoal"
        Me.BtnGoal.Size = New System.Drawing.Size(120, 30)
        Me.BtnGoal.TabIndex = 5
        Me.BtnGoal.Text = "Goal Text"
        '
        'BtnDel
        '
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDel.UseVisualStyleBackColor = False
        Me.BtnDel.Location = New System.Drawing.Point(268, 488)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(120, 30)
        Me.BtnDel.TabIndex = 6
        Me.BtnDel.Text = "Delete"
        '
        'BtnSel
        '
        Me.BtnSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSel.UseVisualStyleBackColor = False
        Me.BtnSel.Location = New System.Drawing.Point(396, 488)
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Size = New System.Drawing.Size(120, 30)
        Me.BtnSel.TabIndex = 7
        Me.BtnSel.Text = "Select"
        '
        'TxtMsg
        '
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Location = New System.Drawing.Point(12, 524)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(650, 28)
        Me.TxtMsg.TabIndex = 8
        '
        'BtnSalir
        '
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.UseVisualStyleBackColor = False
        Me.BtnSalir.Location = New System.Drawing.Point(668, 522)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 30)
        Me.BtnSalir.TabIndex = 9
        Me.BtnSalir.Text = "Exit"
        '
        'Ge1821b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.DgG18H3)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtG18H3Tex)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnGoal)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.BtnSel)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "Ge1821b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1821b"
        CType(Me.DgG18H3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents DgG18H3 As System.Windows.Forms.DataGridView
    Friend WithEvents G18H3Ct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G18H3Ct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G18H3Ct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G18H3Tex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G18H3Mod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents TxtG18H3Tex As System.Windows.Forms.RichTextBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnGoal As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents BtnSel As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
