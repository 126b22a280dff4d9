<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1826a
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.TxtApe = New System.Windows.Forms.TextBox()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.DGGes11 = New System.Windows.Forms.DataGridView()
        Me.TxtMsg = New System.Windows.Forms.Label()
        Me.PanelBtn = New System.Windows.Forms.Panel()
        Me.ComboSit = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.G10Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11Ape = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamApe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H1TexA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnApp = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGGes11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBtn.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEnter.FlatAppearance.BorderSize = 0
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.Color.Black
        Me.BtnEnter.Location = New System.Drawing.Point(9, 8)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(90, 40)
        Me.BtnEnter.TabIndex = 191
        Me.BtnEnter.Text = "Refresh"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'TxtApe
        '
        Me.TxtApe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtApe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtApe.Location = New System.Drawing.Point(260, 112)
        Me.TxtApe.MaxLength = 25
        Me.TxtApe.Name = "TxtApe"
        Me.TxtApe.Size = New System.Drawing.Size(110, 20)
        Me.TxtApe.TabIndex = 187
        Me.TxtApe.TabStop = False
        Me.TxtApe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNam
        '
        Me.TxtNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNam.Location = New System.Drawing.Point(139, 112)
        Me.TxtNam.MaxLength = 25
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(110, 20)
        Me.TxtNam.TabIndex = 186
        Me.TxtNam.TabStop = False
        Me.TxtNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCod
        '
        Me.TxtCod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCod.Location = New System.Drawing.Point(70, 112)
        Me.TxtCod.MaxLength = 7
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.Size = New System.Drawing.Size(53, 20)
        Me.TxtCod.TabIndex = 184
        Me.TxtCod.TabStop = False
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGGes11
        '
        Me.DGGes11.AllowUserToAddRows = False
        Me.DGGes11.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Azure
        Me.DGGes11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGGes11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGGes11.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGGes11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGGes11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGGes11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G10Cod, Me.G11Nam, Me.G11Ape, Me.G11NamApe, Me.G18H1TexA, Me.BtnMod, Me.BtnApp, Me.BtnVer})
        Me.DGGes11.Location = New System.Drawing.Point(40, 134)
        Me.DGGes11.Name = "DGGes11"
        Me.DGGes11.RowHeadersWidth = 21
        Me.DGGes11.Size = New System.Drawing.Size(1100, 615)
        Me.DGGes11.TabIndex = 190
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TxtMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(40, 752)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(1100, 24)
        Me.TxtMsg.TabIndex = 189
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBtn
        '
        Me.PanelBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBtn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn.Controls.Add(Me.BtnEnter)
        Me.PanelBtn.Controls.Add(Me.ComboSit)
        Me.PanelBtn.Controls.Add(Me.BtnSalir)
        Me.PanelBtn.Location = New System.Drawing.Point(918, 22)
        Me.PanelBtn.Name = "PanelBtn"
        Me.PanelBtn.Size = New System.Drawing.Size(222, 85)
        Me.PanelBtn.TabIndex = 185
        '
        'ComboSit
        '
        Me.ComboSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSit.FormattingEnabled = True
        Me.ComboSit.Items.AddRange(New Object() {"A: Actives", "R: Retired / Inactives", "T: All"})
        Me.ComboSit.Location = New System.Drawing.Point(10, 54)
        Me.ComboSit.Name = "ComboSit"
        Me.ComboSit.Size = New System.Drawing.Size(193, 21)
        Me.ComboSit.TabIndex = 1
        '
        'BtnSalir
        '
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
        Me.BtnSalir.Location = New System.Drawing.Point(114, 8)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(90, 40)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTitulo.Location = New System.Drawing.Point(40, 23)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(872, 84)
        Me.LblTitulo.TabIndex = 188
        Me.LblTitulo.Text = "CUSTOMERS: INITIAL EVALUATION"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G10Cod
        '
        Me.G10Cod.DataPropertyName = "G10Cod"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G10Cod.DefaultCellStyle = DataGridViewCellStyle3
        Me.G10Cod.HeaderText = "CODE"
        Me.G10Cod.Name = "G10Cod"
        Me.G10Cod.Width = 70
        '
        'G11Nam
        '
        Me.G11Nam.DataPropertyName = "G11Nam"
        Me.G11Nam.HeaderText = "NAME"
        Me.G11Nam.Name = "G11Nam"
        Me.G11Nam.Visible = False
        Me.G11Nam.Width = 250
        '
        'G11Ape
        '
        Me.G11Ape.DataPropertyName = "G11Ape"
        Me.G11Ape.HeaderText = "LAST NAME"
        Me.G11Ape.Name = "G11Ape"
        Me.G11Ape.Visible = False
        Me.G11Ape.Width = 250
        '
        'G11NamApe
        '
        Me.G11NamApe.DataPropertyName = "G11NamApe"
        Me.G11NamApe.HeaderText = "Name and Last Name"
        Me.G11NamApe.Name = "G11NamApe"
        Me.G11NamApe.Width = 250
        '
        'G18H1TexA
        '
        Me.G18H1TexA.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G18H1TexA.DataPropertyName = "G18H1TexA"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G18H1TexA.DefaultCellStyle = DataGridViewCellStyle4
        Me.G18H1TexA.HeaderText = "DIAGNOSIS"
        Me.G18H1TexA.Name = "G18H1TexA"
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod/Eval."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 80
        '
        'BtnApp
        '
        Me.BtnApp.DataPropertyName = "BtnApp"
        Me.BtnApp.HeaderText = ""
        Me.BtnApp.Name = "BtnApp"
        Me.BtnApp.Text = "Mod/App."
        Me.BtnApp.UseColumnTextForButtonValue = True
        Me.BtnApp.Width = 80
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "View Hist."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 80
        '
        'Ge1826a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 801)
        Me.Controls.Add(Me.TxtApe)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.DGGes11)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.PanelBtn)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ge1826a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ge1826a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGGes11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBtn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BtnEnter As Button
    Friend WithEvents TxtApe As TextBox
    Friend WithEvents TxtNam As TextBox
    Friend WithEvents TxtCod As TextBox
    Friend WithEvents DGGes11 As DataGridView
    Friend WithEvents TxtMsg As Label
    Friend WithEvents PanelBtn As Panel
    Friend WithEvents ComboSit As ComboBox
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents G10Cod As DataGridViewTextBoxColumn
    Friend WithEvents G11Nam As DataGridViewTextBoxColumn
    Friend WithEvents G11Ape As DataGridViewTextBoxColumn
    Friend WithEvents G11NamApe As DataGridViewTextBoxColumn
    Friend WithEvents G18H1TexA As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnApp As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
