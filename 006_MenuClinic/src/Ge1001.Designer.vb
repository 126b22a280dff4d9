<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Ge1001
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.PanelBtn = New System.Windows.Forms.Panel()
        Me.ComboTipoPersona = New System.Windows.Forms.ComboBox()
        Me.TxtG11Tip = New System.Windows.Forms.TextBox()
        Me.BtnNewCust = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.DGGes11 = New System.Windows.Forms.DataGridView()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.TxtApe = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.G11Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G10Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11Ape = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnTea = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PanelBtn.SuspendLayout()
        CType(Me.DGGes11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTitulo.Location = New System.Drawing.Point(37, 20)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(507, 91)
        Me.LblTitulo.TabIndex = 172
        Me.LblTitulo.Text = "CUSTOMERS AND PERSONAL STAFF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBtn
        '
        Me.PanelBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBtn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn.Controls.Add(Me.ComboTipoPersona)
        Me.PanelBtn.Controls.Add(Me.TxtG11Tip)
        Me.PanelBtn.Controls.Add(Me.BtnNewCust)
        Me.PanelBtn.Controls.Add(Me.BtnSalir)
        Me.PanelBtn.Location = New System.Drawing.Point(550, 20)
        Me.PanelBtn.Name = "PanelBtn"
        Me.PanelBtn.Size = New System.Drawing.Size(257, 91)
        Me.PanelBtn.TabIndex = 1
        '
        'ComboTipoPersona
        '
        Me.ComboTipoPersona.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipoPersona.FormattingEnabled = True
        Me.ComboTipoPersona.Items.AddRange(New Object() {"*: Select Kind of Customer", "0: Is a Person", "1: Is a Business"})
        Me.ComboTipoPersona.Location = New System.Drawing.Point(43, 60)
        Me.ComboTipoPersona.Name = "ComboTipoPersona"
        Me.ComboTipoPersona.Size = New System.Drawing.Size(202, 21)
        Me.ComboTipoPersona.TabIndex = 1
        '
        'TxtG11Tip
        '
        Me.TxtG11Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG11Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Tip.Location = New System.Drawing.Point(12, 61)
        Me.TxtG11Tip.MaxLength = 2
        Me.TxtG11Tip.Name = "TxtG11Tip"
        Me.TxtG11Tip.ReadOnly = True
        Me.TxtG11Tip.Size = New System.Drawing.Size(23, 20)
        Me.TxtG11Tip.TabIndex = 9
        Me.TxtG11Tip.TabStop = False
        Me.TxtG11Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnNewCust
        '
        Me.BtnNewCust.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnNewCust.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnNewCust.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewCust.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNewCust.FlatAppearance.BorderSize = 0
        Me.BtnNewCust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewCust.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewCust.ForeColor = System.Drawing.Color.Black
        Me.BtnNewCust.Location = New System.Drawing.Point(10, 2)
        Me.BtnNewCust.Name = "BtnNewCust"
        Me.BtnNewCust.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNewCust.Size = New System.Drawing.Size(100, 50)
        Me.BtnNewCust.TabIndex = 1
        Me.BtnNewCust.Text = "Add New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Customer"
        Me.BtnNewCust.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(142, 2)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(100, 50)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TxtMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(37, 114)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(770, 24)
        Me.TxtMsg.TabIndex = 181
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGGes11
        '
        Me.DGGes11.AllowUserToAddRows = False
        Me.DGGes11.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Azure
        Me.DGGes11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DGGes11.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGGes11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGGes11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGGes11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G11Cod, Me.G10Sit, Me.G11Nam, Me.G11Ape, Me.BtnMod, Me.BtnTea})
        Me.DGGes11.Location = New System.Drawing.Point(35, 166)
        Me.DGGes11.Name = "DGGes11"
        Me.DGGes11.RowHeadersWidth = 21
        Me.DGGes11.Size = New System.Drawing.Size(773, 594)
        Me.DGGes11.TabIndex = 182
        '
        'TxtCod
        '
        Me.TxtCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCod.Location = New System.Drawing.Point(63, 144)
        Me.TxtCod.MaxLength = 7
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.Size = New System.Drawing.Size(60, 20)
        Me.TxtCod.TabIndex = 1
        Me.TxtCod.TabStop = False
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNam
        '
        Me.TxtNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNam.Location = New System.Drawing.Point(182, 144)
        Me.TxtNam.MaxLength = 25
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(208, 20)
        Me.TxtNam.TabIndex = 2
        Me.TxtNam.TabStop = False
        Me.TxtNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtApe
        '
        Me.TxtApe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtApe.Location = New System.Drawing.Point(425, 144)
        Me.TxtApe.MaxLength = 25
        Me.TxtApe.Name = "TxtApe"
        Me.TxtApe.Size = New System.Drawing.Size(194, 20)
        Me.TxtApe.TabIndex = 3
        Me.TxtApe.TabStop = False
        Me.TxtApe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEnter.FlatAppearance.BorderSize = 0
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.Color.Black
        Me.BtnEnter.Location = New System.Drawing.Point(707, 140)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(100, 23)
        Me.BtnEnter.TabIndex = 183
        Me.BtnEnter.Text = "Refresh"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'G11Cod
        '
        Me.G11Cod.DataPropertyName = "G11Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G11Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.G11Cod.HeaderText = "CODE"
        Me.G11Cod.Name = "G11Cod"
        Me.G11Cod.Width = 70
        '
        'G10Sit
        '
        Me.G10Sit.DataPropertyName = "G10Sit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G10Sit.DefaultCellStyle = DataGridViewCellStyle5
        Me.G10Sit.HeaderText = "A/R"
        Me.G10Sit.Name = "G10Sit"
        Me.G10Sit.ToolTipText = "A:Active, R:Retired"
        Me.G10Sit.Width = 40
        '
        'G11Nam
        '
        Me.G11Nam.DataPropertyName = "G11Nam"
        Me.G11Nam.HeaderText = "NAME"
        Me.G11Nam.Name = "G11Nam"
        Me.G11Nam.Width = 240
        '
        'G11Ape
        '
        Me.G11Ape.DataPropertyName = "G11Ape"
        Me.G11Ape.HeaderText = "LAST NAME"
        Me.G11Ape.Name = "G11Ape"
        Me.G11Ape.Width = 240
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 80
        '
        'BtnTea
        '
        Me.BtnTea.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnTea.DataPropertyName = "BtnTea"
        Me.BtnTea.HeaderText = ""
        Me.BtnTea.Name = "BtnTea"
        Me.BtnTea.Text = "Mod/Team"
        Me.BtnTea.UseColumnTextForButtonValue = True
        '
        'Ge1001
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(842, 780)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtApe)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.DGGes11)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.PanelBtn)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1001"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1001"
        Me.PanelBtn.ResumeLayout(False)
        Me.PanelBtn.PerformLayout()
        CType(Me.DGGes11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents BtnNewCust As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents PanelBtn As Panel
    Friend WithEvents TxtMsg As Label
    Friend WithEvents TxtG11Tip As TextBox
    Friend WithEvents ComboTipoPersona As ComboBox
    Friend WithEvents DGGes11 As DataGridView
    Friend WithEvents TxtCod As TextBox
    Friend WithEvents TxtNam As TextBox
    Friend WithEvents TxtApe As TextBox
    Public WithEvents BtnEnter As Button
    Friend WithEvents G11Cod As DataGridViewTextBoxColumn
    Friend WithEvents G10Sit As DataGridViewTextBoxColumn
    Friend WithEvents G11Nam As DataGridViewTextBoxColumn
    Friend WithEvents G11Ape As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnTea As DataGridViewButtonColumn
End Class
