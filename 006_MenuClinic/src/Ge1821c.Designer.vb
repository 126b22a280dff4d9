<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1821c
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
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtG18H3Tex = New System.Windows.Forms.RichTextBox()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.LblCt1 = New System.Windows.Forms.Label()
        Me.LblCt2 = New System.Windows.Forms.Label()
        Me.LblCt3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(758, 170)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(50, 30)
        Me.BtnExit.TabIndex = 592
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'TxtG18H3Tex
        '
        Me.TxtG18H3Tex.AcceptsTab = True
        Me.TxtG18H3Tex.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtG18H3Tex.EnableAutoDragDrop = True
        Me.TxtG18H3Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG18H3Tex.Location = New System.Drawing.Point(12, 14)
        Me.TxtG18H3Tex.MaxLength = 20000
        Me.TxtG18H3Tex.Name = "TxtG18H3Tex"
        Me.TxtG18H3Tex.Size = New System.Drawing.Size(734, 190)
        Me.TxtG18H3Tex.TabIndex = 593
        Me.TxtG18H3Tex.Text = ""
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnMod.Location = New System.Drawing.Point(759, 124)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(50, 30)
        Me.BtnMod.TabIndex = 594
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'LblCt1
        '
        Me.LblCt1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCt1.Location = New System.Drawing.Point(759, 17)
        Me.LblCt1.Name = "LblCt1"
        Me.LblCt1.Size = New System.Drawing.Size(50, 22)
        Me.LblCt1.TabIndex = 595
        Me.LblCt1.Text = "L1: "
        Me.LblCt1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCt2
        '
        Me.LblCt2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCt2.Location = New System.Drawing.Point(759, 40)
        Me.LblCt2.Name = "LblCt2"
        Me.LblCt2.Size = New System.Drawing.Size(50, 22)
        Me.LblCt2.TabIndex = 596
        Me.LblCt2.Text = "L2: "
        Me.LblCt2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCt3
        '
        Me.LblCt3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCt3.Location = New System.Drawing.Point(759, 63)
        Me.LblCt3.Name = "LblCt3"
        Me.LblCt3.Size = New System.Drawing.Size(50, 22)
        Me.LblCt3.TabIndex = 597
        Me.LblCt3.Text = "L3: "
        Me.LblCt3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ge1821c
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 216)
        Me.Controls.Add(Me.LblCt3)
        Me.Controls.Add(Me.LblCt2)
        Me.Controls.Add(Me.LblCt1)
        Me.Controls.Add(Me.BtnMod)
        Me.Controls.Add(Me.TxtG18H3Tex)
        Me.Controls.Add(Me.BtnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1821c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1821c"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnExit As Button
    Friend WithEvents TxtG18H3Tex As RichTextBox
    Friend WithEvents BtnMod As Button
    Public WithEvents LblCt1 As Label
    Public WithEvents LblCt2 As Label
    Public WithEvents LblCt3 As Label
End Class
