<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1805a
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
        Me.TxtG182Tex3 = New System.Windows.Forms.RichTextBox()
        Me.LblG182Ct3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG181Tex2 = New System.Windows.Forms.TextBox()
        Me.LblG181Ct2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblAsociados11 = New System.Windows.Forms.Label()
        Me.LblG181Ct1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtG181Tex1 = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtG182Tex3
        '
        Me.TxtG182Tex3.AcceptsTab = True
        Me.TxtG182Tex3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG182Tex3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtG182Tex3.EnableAutoDragDrop = True
        Me.TxtG182Tex3.Location = New System.Drawing.Point(174, 115)
        Me.TxtG182Tex3.MaxLength = 10000
        Me.TxtG182Tex3.Name = "TxtG182Tex3"
        Me.TxtG182Tex3.ReadOnly = True
        Me.TxtG182Tex3.Size = New System.Drawing.Size(555, 412)
        Me.TxtG182Tex3.TabIndex = 281
        Me.TxtG182Tex3.Text = ""
        '
        'LblG182Ct3
        '
        Me.LblG182Ct3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblG182Ct3.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG182Ct3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG182Ct3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG182Ct3.Location = New System.Drawing.Point(128, 115)
        Me.LblG182Ct3.Name = "LblG182Ct3"
        Me.LblG182Ct3.Size = New System.Drawing.Size(44, 25)
        Me.LblG182Ct3.TabIndex = 295
        Me.LblG182Ct3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.OliveDrab
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(36, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 25)
        Me.Label5.TabIndex = 294
        Me.Label5.Text = "Level: 2 "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG181Tex2
        '
        Me.TxtG181Tex2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG181Tex2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtG181Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG181Tex2.Location = New System.Drawing.Point(174, 91)
        Me.TxtG181Tex2.MaxLength = 1000
        Me.TxtG181Tex2.Name = "TxtG181Tex2"
        Me.TxtG181Tex2.ReadOnly = True
        Me.TxtG181Tex2.Size = New System.Drawing.Size(555, 22)
        Me.TxtG181Tex2.TabIndex = 280
        '
        'LblG181Ct2
        '
        Me.LblG181Ct2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblG181Ct2.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG181Ct2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG181Ct2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG181Ct2.Location = New System.Drawing.Point(128, 89)
        Me.LblG181Ct2.Name = "LblG181Ct2"
        Me.LblG181Ct2.Size = New System.Drawing.Size(44, 25)
        Me.LblG181Ct2.TabIndex = 293
        Me.LblG181Ct2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.OliveDrab
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(36, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 25)
        Me.Label2.TabIndex = 292
        Me.Label2.Text = "Level: 2 "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAsociados11
        '
        Me.LblAsociados11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAsociados11.BackColor = System.Drawing.Color.OliveDrab
        Me.LblAsociados11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAsociados11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAsociados11.Location = New System.Drawing.Point(35, 141)
        Me.LblAsociados11.Name = "LblAsociados11"
        Me.LblAsociados11.Size = New System.Drawing.Size(137, 25)
        Me.LblAsociados11.TabIndex = 291
        Me.LblAsociados11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblG181Ct1
        '
        Me.LblG181Ct1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblG181Ct1.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG181Ct1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG181Ct1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG181Ct1.Location = New System.Drawing.Point(128, 63)
        Me.LblG181Ct1.Name = "LblG181Ct1"
        Me.LblG181Ct1.Size = New System.Drawing.Size(44, 25)
        Me.LblG181Ct1.TabIndex = 289
        Me.LblG181Ct1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.OliveDrab
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(36, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 25)
        Me.Label3.TabIndex = 288
        Me.Label3.Text = "Level: 1 "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(628, 31)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(101, 25)
        Me.BtnSalir.TabIndex = 285
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtG181Tex1
        '
        Me.TxtG181Tex1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG181Tex1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtG181Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG181Tex1.Location = New System.Drawing.Point(174, 64)
        Me.TxtG181Tex1.MaxLength = 1000
        Me.TxtG181Tex1.Name = "TxtG181Tex1"
        Me.TxtG181Tex1.ReadOnly = True
        Me.TxtG181Tex1.Size = New System.Drawing.Size(555, 22)
        Me.TxtG181Tex1.TabIndex = 286
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(36, 31)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(586, 25)
        Me.LblTit.TabIndex = 287
        Me.LblTit.Text = "Add / Mod Therapies Documents"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ge1805a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(764, 561)
        Me.Controls.Add(Me.TxtG182Tex3)
        Me.Controls.Add(Me.LblG182Ct3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG181Tex2)
        Me.Controls.Add(Me.LblG181Ct2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblAsociados11)
        Me.Controls.Add(Me.LblG181Ct1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtG181Tex1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1805a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1805a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtG182Tex3 As System.Windows.Forms.RichTextBox
    Friend WithEvents LblG182Ct3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG181Tex2 As System.Windows.Forms.TextBox
    Friend WithEvents LblG181Ct2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblAsociados11 As System.Windows.Forms.Label
    Friend WithEvents LblG181Ct1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtG181Tex1 As System.Windows.Forms.TextBox
    Friend WithEvents LblTit As System.Windows.Forms.Label
End Class
