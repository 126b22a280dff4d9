<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0106a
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0106a))
        Me.BtnTest = New System.Windows.Forms.Button()
        Me.LblMsgErr = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DgPar01a = New System.Windows.Forms.DataGridView()
        Me.P01ASys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01QMotor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01ANam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtSys = New System.Windows.Forms.TextBox()
        Me.TxtMot = New System.Windows.Forms.TextBox()
        Me.LblPar = New System.Windows.Forms.Label()
        CType(Me.DgPar01a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnTest
        '
        Me.BtnTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTest.Location = New System.Drawing.Point(584, 33)
        Me.BtnTest.Name = "BtnTest"
        Me.BtnTest.Size = New System.Drawing.Size(178, 39)
        Me.BtnTest.TabIndex = 53
        Me.BtnTest.Text = "Parametros de Prueba"
        Me.BtnTest.UseVisualStyleBackColor = True
        '
        'LblMsgErr
        '
        Me.LblMsgErr.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblMsgErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsgErr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsgErr.Location = New System.Drawing.Point(43, 506)
        Me.LblMsgErr.Name = "LblMsgErr"
        Me.LblMsgErr.Size = New System.Drawing.Size(869, 22)
        Me.LblMsgErr.TabIndex = 52
        Me.LblMsgErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(768, 33)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(63, 40)
        Me.BtnEnter.TabIndex = 51
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(848, 32)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(63, 40)
        Me.BtnExit.TabIndex = 50
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'DgPar01a
        '
        Me.DgPar01a.AllowUserToAddRows = False
        Me.DgPar01a.AllowUserToDeleteRows = False
        Me.DgPar01a.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgPar01a.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgPar01a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgPar01a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgPar01a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P01ASys, Me.P01QMotor, Me.P01ANam, Me.P01Version, Me.BtnVer, Me.BtnSel})
        Me.DgPar01a.Location = New System.Drawing.Point(42, 107)
        Me.DgPar01a.Name = "DgPar01a"
        Me.DgPar01a.ReadOnly = True
        Me.DgPar01a.RowHeadersWidth = 21
        Me.DgPar01a.Size = New System.Drawing.Size(869, 396)
        Me.DgPar01a.TabIndex = 0
        '
        'P01ASys
        '
        Me.P01ASys.DataPropertyName = "P01ASys"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01ASys.DefaultCellStyle = DataGridViewCellStyle2
        Me.P01ASys.HeaderText = "Sistema"
        Me.P01ASys.Name = "P01ASys"
        Me.P01ASys.ReadOnly = True
        Me.P01ASys.Width = 80
        '
        'P01QMotor
        '
        Me.P01QMotor.DataPropertyName = "P01QMotor"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01QMotor.DefaultCellStyle = DataGridViewCellStyle3
        Me.P01QMotor.HeaderText = "Motor"
        Me.P01QMotor.Name = "P01QMotor"
        Me.P01QMotor.ReadOnly = True
        Me.P01QMotor.ToolTipText = "1:Sql, 2:Oracle, 3:IBM"
        Me.P01QMotor.Width = 50
        '
        'P01ANam
        '
        Me.P01ANam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P01ANam.DataPropertyName = "P01ANam"
        Me.P01ANam.HeaderText = "Descripcion"
        Me.P01ANam.Name = "P01ANam"
        Me.P01ANam.ReadOnly = True
        '
        'P01Version
        '
        Me.P01Version.DataPropertyName = "P01Version"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01Version.DefaultCellStyle = DataGridViewCellStyle1
        Me.P01Version.HeaderText = "Version"
        Me.P01Version.Name = "P01Version"
        Me.P01Version.ReadOnly = True
        Me.P01Version.Width = 140
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.ToolTipText = "Seleccionar"
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(43, 32)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(530, 40)
        Me.LblTit.TabIndex = 47
        Me.LblTit.Text = "SISTEMAS INTEGRADOS DE LANMEDEX SOFTWARE"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtSys
        '
        Me.TxtSys.Location = New System.Drawing.Point(79, 81)
        Me.TxtSys.MaxLength = 5
        Me.TxtSys.Name = "TxtSys"
        Me.TxtSys.Size = New System.Drawing.Size(50, 20)
        Me.TxtSys.TabIndex = 1
        Me.TxtSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMot
        '
        Me.TxtMot.Location = New System.Drawing.Point(148, 81)
        Me.TxtMot.MaxLength = 1
        Me.TxtMot.Name = "TxtMot"
        Me.TxtMot.Size = New System.Drawing.Size(30, 20)
        Me.TxtMot.TabIndex = 2
        Me.TxtMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblPar
        '
        Me.LblPar.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblPar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblPar.Location = New System.Drawing.Point(43, 529)
        Me.LblPar.Name = "LblPar"
        Me.LblPar.Size = New System.Drawing.Size(869, 22)
        Me.LblPar.TabIndex = 54
        Me.LblPar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pa0106a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(954, 561)
        Me.Controls.Add(Me.LblPar)
        Me.Controls.Add(Me.TxtMot)
        Me.Controls.Add(Me.TxtSys)
        Me.Controls.Add(Me.BtnTest)
        Me.Controls.Add(Me.LblMsgErr)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.DgPar01a)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0106a"
        CType(Me.DgPar01a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnTest As Button
    Friend WithEvents LblMsgErr As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents DgPar01a As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtSys As TextBox
    Friend WithEvents P01ASys As DataGridViewTextBoxColumn
    Friend WithEvents P01QMotor As DataGridViewTextBoxColumn
    Friend WithEvents P01ANam As DataGridViewTextBoxColumn
    Friend WithEvents P01Version As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents TxtMot As TextBox
    Friend WithEvents LblPar As Label
End Class
