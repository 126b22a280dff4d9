<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1101t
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
        Me.LblIde = New System.Windows.Forms.Label()
        Me.TxtC11Tex = New System.Windows.Forms.RichTextBox()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtC11TexOld = New System.Windows.Forms.RichTextBox()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblIde
        '
        Me.LblIde.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblIde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIde.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIde.Location = New System.Drawing.Point(16, 7)
        Me.LblIde.Name = "LblIde"
        Me.LblIde.Size = New System.Drawing.Size(596, 30)
        Me.LblIde.TabIndex = 601
        Me.LblIde.Text = "I.D.:"
        Me.LblIde.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC11Tex
        '
        Me.TxtC11Tex.AcceptsTab = True
        Me.TxtC11Tex.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtC11Tex.EnableAutoDragDrop = True
        Me.TxtC11Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Tex.Location = New System.Drawing.Point(16, 41)
        Me.TxtC11Tex.MaxLength = 20000
        Me.TxtC11Tex.Name = "TxtC11Tex"
        Me.TxtC11Tex.Size = New System.Drawing.Size(734, 84)
        Me.TxtC11Tex.TabIndex = 0
        Me.TxtC11Tex.Text = ""
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnMod.Location = New System.Drawing.Point(664, 7)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(40, 30)
        Me.BtnMod.TabIndex = 2
        Me.BtnMod.UseVisualStyleBackColor = False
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
        Me.BtnExit.Location = New System.Drawing.Point(710, 7)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(40, 30)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'TxtC11TexOld
        '
        Me.TxtC11TexOld.AcceptsTab = True
        Me.TxtC11TexOld.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtC11TexOld.EnableAutoDragDrop = True
        Me.TxtC11TexOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11TexOld.Location = New System.Drawing.Point(16, 131)
        Me.TxtC11TexOld.MaxLength = 20000
        Me.TxtC11TexOld.Name = "TxtC11TexOld"
        Me.TxtC11TexOld.ReadOnly = True
        Me.TxtC11TexOld.Size = New System.Drawing.Size(734, 170)
        Me.TxtC11TexOld.TabIndex = 604
        Me.TxtC11TexOld.TabStop = False
        Me.TxtC11TexOld.Text = ""
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnDel.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnDel.Location = New System.Drawing.Point(618, 7)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(40, 30)
        Me.BtnDel.TabIndex = 1
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'Cc1101t
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(766, 313)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.TxtC11TexOld)
        Me.Controls.Add(Me.LblIde)
        Me.Controls.Add(Me.BtnMod)
        Me.Controls.Add(Me.TxtC11Tex)
        Me.Controls.Add(Me.BtnExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Cc1101t"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1101t"
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents LblIde As Label
    Friend WithEvents BtnMod As Button
    Friend WithEvents TxtC11Tex As RichTextBox
    Friend WithEvents BtnExit As Button
    Friend WithEvents TxtC11TexOld As RichTextBox
    Friend WithEvents BtnDel As Button
End Class
