<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1003a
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
        Me.PanelCod = New System.Windows.Forms.Panel
        Me.TxtG10Color = New System.Windows.Forms.TextBox
        Me.CbG01Cia = New System.Windows.Forms.ComboBox
        Me.CbG03Color = New System.Windows.Forms.ComboBox
        Me.CbG03Que = New System.Windows.Forms.ComboBox
        Me.CBG10Sit = New System.Windows.Forms.ComboBox
        Me.TxtG10Cia = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TxtG10Sit = New System.Windows.Forms.TextBox
        Me.TxtG03Que = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtMsg = New System.Windows.Forms.Label
        Me.PanelBtn1 = New System.Windows.Forms.Panel
        Me.BtnNewMod = New System.Windows.Forms.Button
        Me.BtnDirectory = New System.Windows.Forms.Button
        Me.BtnRefresh = New System.Windows.Forms.Button
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.LblTitulo = New System.Windows.Forms.Label
        Me.TxtG10Dpt = New System.Windows.Forms.TextBox
        Me.CbG03Dpt = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelCod.SuspendLayout()
        Me.PanelBtn1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelCod
        '
        Me.PanelCod.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelCod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCod.Controls.Add(Me.TxtG10Dpt)
        Me.PanelCod.Controls.Add(Me.CbG03Dpt)
        Me.PanelCod.Controls.Add(Me.Label3)
        Me.PanelCod.Controls.Add(Me.TxtG10Color)
        Me.PanelCod.Controls.Add(Me.CbG01Cia)
        Me.PanelCod.Controls.Add(Me.CbG03Color)
        Me.PanelCod.Controls.Add(Me.CbG03Que)
        Me.PanelCod.Controls.Add(Me.CBG10Sit)
        Me.PanelCod.Controls.Add(Me.TxtG10Cia)
        Me.PanelCod.Controls.Add(Me.Label2)
        Me.PanelCod.Controls.Add(Me.Label27)
        Me.PanelCod.Controls.Add(Me.TxtG10Sit)
        Me.PanelCod.Controls.Add(Me.TxtG03Que)
        Me.PanelCod.Controls.Add(Me.Label4)
        Me.PanelCod.Controls.Add(Me.Label1)
        Me.PanelCod.Location = New System.Drawing.Point(16, 44)
        Me.PanelCod.Name = "PanelCod"
        Me.PanelCod.Size = New System.Drawing.Size(822, 164)
        Me.PanelCod.TabIndex = 194
        '
        'TxtG10Color
        '
        Me.TxtG10Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Color.Location = New System.Drawing.Point(176, 130)
        Me.TxtG10Color.MaxLength = 7
        Me.TxtG10Color.Name = "TxtG10Color"
        Me.TxtG10Color.ReadOnly = True
        Me.TxtG10Color.Size = New System.Drawing.Size(173, 22)
        Me.TxtG10Color.TabIndex = 636
        Me.TxtG10Color.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbG01Cia
        '
        Me.CbG01Cia.DisplayMember = "G01Nam"
        Me.CbG01Cia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG01Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG01Cia.Location = New System.Drawing.Point(352, 9)
        Me.CbG01Cia.Name = "CbG01Cia"
        Me.CbG01Cia.Size = New System.Drawing.Size(452, 24)
        Me.CbG01Cia.TabIndex = 5
        Me.CbG01Cia.ValueMember = "G01Nam"
        '
        'CbG03Color
        '
        Me.CbG03Color.DisplayMember = "G03Color"
        Me.CbG03Color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG03Color.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG03Color.Location = New System.Drawing.Point(352, 129)
        Me.CbG03Color.Name = "CbG03Color"
        Me.CbG03Color.Size = New System.Drawing.Size(452, 24)
        Me.CbG03Color.TabIndex = 4
        Me.CbG03Color.ValueMember = "G03Color"
        '
        'CbG03Que
        '
        Me.CbG03Que.DisplayMember = "G03qNam"
        Me.CbG03Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG03Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG03Que.Location = New System.Drawing.Point(352, 69)
        Me.CbG03Que.Name = "CbG03Que"
        Me.CbG03Que.Size = New System.Drawing.Size(452, 24)
        Me.CbG03Que.TabIndex = 2
        Me.CbG03Que.ValueMember = "G03qNam"
        '
        'CBG10Sit
        '
        Me.CBG10Sit.DisplayMember = "G10Sit"
        Me.CBG10Sit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBG10Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBG10Sit.Items.AddRange(New Object() {"A: Active", "R: Retired / Inactive"})
        Me.CBG10Sit.Location = New System.Drawing.Point(352, 39)
        Me.CBG10Sit.Name = "CBG10Sit"
        Me.CBG10Sit.Size = New System.Drawing.Size(452, 24)
        Me.CBG10Sit.TabIndex = 1
        Me.CBG10Sit.ValueMember = "G10Sit"
        '
        'TxtG10Cia
        '
        Me.TxtG10Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Cia.Location = New System.Drawing.Point(176, 10)
        Me.TxtG10Cia.MaxLength = 7
        Me.TxtG10Cia.Name = "TxtG10Cia"
        Me.TxtG10Cia.ReadOnly = True
        Me.TxtG10Cia.Size = New System.Drawing.Size(173, 22)
        Me.TxtG10Cia.TabIndex = 195
        Me.TxtG10Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label2.Location = New System.Drawing.Point(14, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(157, 21)
        Me.Label2.TabIndex = 191
        Me.Label2.Text = "1. Organization Code:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label27.Location = New System.Drawing.Point(14, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(157, 21)
        Me.Label27.TabIndex = 189
        Me.Label27.Text = "3. Role :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG10Sit
        '
        Me.TxtG10Sit.BackColor = System.Drawing.SystemColors.Control
        Me.TxtG10Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Sit.Location = New System.Drawing.Point(176, 40)
        Me.TxtG10Sit.MaxLength = 7
        Me.TxtG10Sit.Name = "TxtG10Sit"
        Me.TxtG10Sit.ReadOnly = True
        Me.TxtG10Sit.Size = New System.Drawing.Size(173, 22)
        Me.TxtG10Sit.TabIndex = 184
        Me.TxtG10Sit.TabStop = False
        Me.TxtG10Sit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG03Que
        '
        Me.TxtG03Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG03Que.Location = New System.Drawing.Point(176, 70)
        Me.TxtG03Que.MaxLength = 7
        Me.TxtG03Que.Name = "TxtG03Que"
        Me.TxtG03Que.ReadOnly = True
        Me.TxtG03Que.Size = New System.Drawing.Size(173, 22)
        Me.TxtG03Que.TabIndex = 1
        Me.TxtG03Que.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(14, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 21)
        Me.Label4.TabIndex = 190
        Me.Label4.Text = "5. Color :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(14, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 21)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "2. Situation :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TxtMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(16, 283)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(822, 24)
        Me.TxtMsg.TabIndex = 197
        Me.TxtMsg.Text = "Setup"
        Me.TxtMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelBtn1
        '
        Me.PanelBtn1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBtn1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn1.Controls.Add(Me.BtnNewMod)
        Me.PanelBtn1.Controls.Add(Me.BtnDirectory)
        Me.PanelBtn1.Controls.Add(Me.BtnRefresh)
        Me.PanelBtn1.Controls.Add(Me.BtnSalir)
        Me.PanelBtn1.Location = New System.Drawing.Point(16, 214)
        Me.PanelBtn1.Name = "PanelBtn1"
        Me.PanelBtn1.Size = New System.Drawing.Size(822, 68)
        Me.PanelBtn1.TabIndex = 195
        '
        'BtnNewMod
        '
        Me.BtnNewMod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnNewMod.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnNewMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnNewMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewMod.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNewMod.FlatAppearance.BorderSize = 0
        Me.BtnNewMod.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnNewMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewMod.ForeColor = System.Drawing.Color.Black
        Me.BtnNewMod.Location = New System.Drawing.Point(183, 8)
        Me.BtnNewMod.Name = "BtnNewMod"
        Me.BtnNewMod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNewMod.Size = New System.Drawing.Size(90, 47)
        Me.BtnNewMod.TabIndex = 4
        Me.BtnNewMod.Text = "UPDATE"
        Me.BtnNewMod.UseVisualStyleBackColor = False
        '
        'BtnDirectory
        '
        Me.BtnDirectory.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDirectory.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnDirectory.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnDirectory.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirectory.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDirectory.FlatAppearance.BorderSize = 0
        Me.BtnDirectory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirectory.ForeColor = System.Drawing.Color.Black
        Me.BtnDirectory.Location = New System.Drawing.Point(313, 12)
        Me.BtnDirectory.Name = "BtnDirectory"
        Me.BtnDirectory.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDirectory.Size = New System.Drawing.Size(90, 40)
        Me.BtnDirectory.TabIndex = 5
        Me.BtnDirectory.Text = "Directory"
        Me.BtnDirectory.UseVisualStyleBackColor = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.Color.Black
        Me.BtnRefresh.Location = New System.Drawing.Point(443, 12)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(90, 40)
        Me.BtnRefresh.TabIndex = 1
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.Black
        Me.BtnSalir.Location = New System.Drawing.Point(573, 12)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(90, 40)
        Me.BtnSalir.TabIndex = 2
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.MediumBlue
        Me.LblTitulo.Location = New System.Drawing.Point(16, 17)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(822, 24)
        Me.LblTitulo.TabIndex = 196
        Me.LblTitulo.Text = "Personal Name"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG10Dpt
        '
        Me.TxtG10Dpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Dpt.Location = New System.Drawing.Point(176, 100)
        Me.TxtG10Dpt.MaxLength = 7
        Me.TxtG10Dpt.Name = "TxtG10Dpt"
        Me.TxtG10Dpt.ReadOnly = True
        Me.TxtG10Dpt.Size = New System.Drawing.Size(173, 22)
        Me.TxtG10Dpt.TabIndex = 639
        Me.TxtG10Dpt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbG03Dpt
        '
        Me.CbG03Dpt.DisplayMember = "G03dDptNam"
        Me.CbG03Dpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbG03Dpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbG03Dpt.Location = New System.Drawing.Point(352, 99)
        Me.CbG03Dpt.Name = "CbG03Dpt"
        Me.CbG03Dpt.Size = New System.Drawing.Size(452, 24)
        Me.CbG03Dpt.TabIndex = 3
        Me.CbG03Dpt.ValueMember = "G03dDpt"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label3.Location = New System.Drawing.Point(14, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 21)
        Me.Label3.TabIndex = 637
        Me.Label3.Text = "4. Department :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ge1003a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 322)
        Me.Controls.Add(Me.PanelCod)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.PanelBtn1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1003a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ge1003a"
        Me.PanelCod.ResumeLayout(False)
        Me.PanelCod.PerformLayout()
        Me.PanelBtn1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelCod As System.Windows.Forms.Panel
    Friend WithEvents TxtG10Cia As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtG10Sit As System.Windows.Forms.TextBox
    Friend WithEvents TxtG03Que As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtMsg As System.Windows.Forms.Label
    Friend WithEvents PanelBtn1 As System.Windows.Forms.Panel
    Public WithEvents BtnNewMod As System.Windows.Forms.Button
    Public WithEvents BtnDirectory As System.Windows.Forms.Button
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents TxtG10Color As System.Windows.Forms.TextBox
    Friend WithEvents CbG01Cia As System.Windows.Forms.ComboBox
    Friend WithEvents CbG03Color As System.Windows.Forms.ComboBox
    Friend WithEvents CbG03Que As System.Windows.Forms.ComboBox
    Friend WithEvents CBG10Sit As System.Windows.Forms.ComboBox
    Friend WithEvents TxtG10Dpt As System.Windows.Forms.TextBox
    Friend WithEvents CbG03Dpt As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
