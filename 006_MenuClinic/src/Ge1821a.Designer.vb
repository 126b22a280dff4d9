<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1821a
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
        Me.LblTitulo1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblBorn = New System.Windows.Forms.Label()
        Me.PicCust = New System.Windows.Forms.PictureBox()
        Me.TxtG18H2Tex = New System.Windows.Forms.RichTextBox()
        Me.LblNam = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnAddMod = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.TxtG18H1TexA = New System.Windows.Forms.TextBox()
        Me.TxtG18H1TexB = New System.Windows.Forms.TextBox()
        Me.WDateTime = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Lblargo = New System.Windows.Forms.Label()
        Me.BtnGoals = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.PicCust, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTitulo1
        '
        Me.LblTitulo1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo1.Location = New System.Drawing.Point(120, 31)
        Me.LblTitulo1.Name = "LblTitulo1"
        Me.LblTitulo1.Size = New System.Drawing.Size(550, 38)
        Me.LblTitulo1.TabIndex = 550
        Me.LblTitulo1.Text = "INITIAL EVALUATION AND PLAN OF CARE"
        Me.LblTitulo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(14, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 24)
        Me.Label2.TabIndex = 556
        Me.Label2.Text = "Name: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(14, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 41)
        Me.Label3.TabIndex = 557
        Me.Label3.Text = "Diagnosis:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBorn
        '
        Me.LblBorn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBorn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBorn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBorn.Location = New System.Drawing.Point(394, 72)
        Me.LblBorn.Name = "LblBorn"
        Me.LblBorn.Size = New System.Drawing.Size(274, 24)
        Me.LblBorn.TabIndex = 559
        Me.LblBorn.Text = "Birth Date: "
        Me.LblBorn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicCust
        '
        Me.PicCust.BackgroundImage = My.Resources.Resources.Pic_Ge1101a
        Me.PicCust.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicCust.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicCust.Location = New System.Drawing.Point(17, 3)
        Me.PicCust.Name = "PicCust"
        Me.PicCust.Size = New System.Drawing.Size(94, 63)
        Me.PicCust.TabIndex = 560
        Me.PicCust.TabStop = False
        '
        'TxtG18H2Tex
        '
        Me.TxtG18H2Tex.AcceptsTab = True
        Me.TxtG18H2Tex.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG18H2Tex.EnableAutoDragDrop = True
        Me.TxtG18H2Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG18H2Tex.Location = New System.Drawing.Point(12, 144)
        Me.TxtG18H2Tex.MaxLength = 20000
        Me.TxtG18H2Tex.Name = "TxtG18H2Tex"
        Me.TxtG18H2Tex.Size = New System.Drawing.Size(828, 608)
        Me.TxtG18H2Tex.TabIndex = 3
        Me.TxtG18H2Tex.Text = "Write here the INITIAL EVALUATION"
        '
        'LblNam
        '
        Me.LblNam.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNam.Location = New System.Drawing.Point(120, 72)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(270, 24)
        Me.LblNam.TabIndex = 562
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEnter.Location = New System.Drawing.Point(681, 5)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 23)
        Me.BtnEnter.TabIndex = 28
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(769, 5)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(70, 23)
        Me.BtnExit.TabIndex = 29
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.Color.SkyBlue
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.Maroon
        Me.BtnEliminar.Location = New System.Drawing.Point(120, 5)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(175, 23)
        Me.BtnEliminar.TabIndex = 21
        Me.BtnEliminar.Text = "DELETE ALL (CLEAR)"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnAddMod
        '
        Me.BtnAddMod.BackColor = System.Drawing.Color.SkyBlue
        Me.BtnAddMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAddMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAddMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAddMod.Location = New System.Drawing.Point(306, 5)
        Me.BtnAddMod.Name = "BtnAddMod"
        Me.BtnAddMod.Size = New System.Drawing.Size(186, 23)
        Me.BtnAddMod.TabIndex = 23
        Me.BtnAddMod.Text = "SAVE EVALUATION"
        Me.BtnAddMod.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(9, 756)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(702, 22)
        Me.LblMsg.TabIndex = 577
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG18H1TexA
        '
        Me.TxtG18H1TexA.Location = New System.Drawing.Point(120, 99)
        Me.TxtG18H1TexA.MaxLength = 1000
        Me.TxtG18H1TexA.Name = "TxtG18H1TexA"
        Me.TxtG18H1TexA.Size = New System.Drawing.Size(718, 20)
        Me.TxtG18H1TexA.TabIndex = 1
        '
        'TxtG18H1TexB
        '
        Me.TxtG18H1TexB.Location = New System.Drawing.Point(120, 120)
        Me.TxtG18H1TexB.MaxLength = 1000
        Me.TxtG18H1TexB.Name = "TxtG18H1TexB"
        Me.TxtG18H1TexB.Size = New System.Drawing.Size(718, 20)
        Me.TxtG18H1TexB.TabIndex = 2
        Me.TxtG18H1TexB.Text = "ICD-10 CODE: "
        '
        'WDateTime
        '
        Me.WDateTime.CustomFormat = "MMM/dd/yyyy"
        Me.WDateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WDateTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.WDateTime.Location = New System.Drawing.Point(680, 73)
        Me.WDateTime.Name = "WDateTime"
        Me.WDateTime.Size = New System.Drawing.Size(158, 21)
        Me.WDateTime.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(680, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 38)
        Me.Label1.TabIndex = 581
        Me.Label1.Text = "EVALUATION DATE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblargo
        '
        Me.Lblargo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Lblargo.Location = New System.Drawing.Point(717, 756)
        Me.Lblargo.Name = "Lblargo"
        Me.Lblargo.Size = New System.Drawing.Size(121, 22)
        Me.Lblargo.TabIndex = 582
        Me.Lblargo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnGoals
        '
        Me.BtnGoals.BackColor = System.Drawing.Color.SkyBlue
        Me.BtnGoals.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGoals.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnGoals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGoals.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGoals.Location = New System.Drawing.Point(500, 5)
        Me.BtnGoals.Name = "BtnGoals"
        Me.BtnGoals.Size = New System.Drawing.Size(168, 23)
        Me.BtnGoals.TabIndex = 22
        Me.BtnGoals.Text = "Add/Mod GOALS"
        Me.BtnGoals.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtnExit)
        Me.Panel1.Controls.Add(Me.Lblargo)
        Me.Panel1.Controls.Add(Me.BtnGoals)
        Me.Panel1.Controls.Add(Me.LblMsg)
        Me.Panel1.Controls.Add(Me.TxtG18H1TexB)
        Me.Panel1.Controls.Add(Me.TxtG18H2Tex)
        Me.Panel1.Controls.Add(Me.WDateTime)
        Me.Panel1.Controls.Add(Me.TxtG18H1TexA)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnEnter)
        Me.Panel1.Controls.Add(Me.BtnAddMod)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.BtnEliminar)
        Me.Panel1.Controls.Add(Me.LblNam)
        Me.Panel1.Controls.Add(Me.PicCust)
        Me.Panel1.Controls.Add(Me.LblBorn)
        Me.Panel1.Controls.Add(Me.LblTitulo1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(860, 790)
        Me.Panel1.TabIndex = 583
        '
        'Ge1821a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1011, 811)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Ge1821a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1821a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PicCust, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents LblTitulo1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents LblBorn As Label
    Friend WithEvents PicCust As PictureBox
    Friend WithEvents TxtG18H2Tex As RichTextBox
    Public WithEvents LblNam As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnEliminar As Button
    Friend WithEvents BtnAddMod As Button
    Friend WithEvents LblMsg As Label
    Friend WithEvents TxtG18H1TexA As TextBox
    Friend WithEvents TxtG18H1TexB As TextBox
    Friend WithEvents WDateTime As DateTimePicker
    Public WithEvents Label1 As Label
    Friend WithEvents Lblargo As Label
    Friend WithEvents BtnGoals As Button
    Friend WithEvents Panel1 As Panel
End Class
