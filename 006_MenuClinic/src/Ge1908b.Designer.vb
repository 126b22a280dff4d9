<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1908b
    Inherits System.Windows.Forms.Form

    'Form es reemplazado para limpiar la lista de componentes.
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
        Me.BtnApp1 = New System.Windows.Forms.Button()
        Me.BtnApp2 = New System.Windows.Forms.Button()
        Me.BtnApp3 = New System.Windows.Forms.Button()
        Me.BtnApp5 = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BtnApp1
        '
        Me.BtnApp1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp1.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnApp1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp1.FlatAppearance.BorderSize = 0
        Me.BtnApp1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnApp1.Location = New System.Drawing.Point(25, 20)
        Me.BtnApp1.Name = "BtnApp1"
        Me.BtnApp1.Size = New System.Drawing.Size(245, 60)
        Me.BtnApp1.TabIndex = 585
        Me.BtnApp1.Text = "1.Move Appointmets from " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Waiting to Arrive"
        Me.BtnApp1.UseVisualStyleBackColor = False
        '
        'BtnApp2
        '
        Me.BtnApp2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp2.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnApp2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp2.FlatAppearance.BorderSize = 0
        Me.BtnApp2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnApp2.Location = New System.Drawing.Point(25, 82)
        Me.BtnApp2.Name = "BtnApp2"
        Me.BtnApp2.Size = New System.Drawing.Size(245, 60)
        Me.BtnApp2.TabIndex = 586
        Me.BtnApp2.Text = "2.Move Appointmets from " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrive to In Process"
        Me.BtnApp2.UseVisualStyleBackColor = False
        '
        'BtnApp3
        '
        Me.BtnApp3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp3.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnApp3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp3.FlatAppearance.BorderSize = 0
        Me.BtnApp3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnApp3.Location = New System.Drawing.Point(25, 144)
        Me.BtnApp3.Name = "BtnApp3"
        Me.BtnApp3.Size = New System.Drawing.Size(245, 60)
        Me.BtnApp3.TabIndex = 587
        Me.BtnApp3.Text = "3.Move Appointmets from " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In Proccess to END" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnApp3.UseVisualStyleBackColor = False
        '
        'BtnApp5
        '
        Me.BtnApp5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp5.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnApp5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp5.FlatAppearance.BorderSize = 0
        Me.BtnApp5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnApp5.Location = New System.Drawing.Point(25, 206)
        Me.BtnApp5.Name = "BtnApp5"
        Me.BtnApp5.Size = New System.Drawing.Size(245, 60)
        Me.BtnApp5.TabIndex = 588
        Me.BtnApp5.Text = "Cancel All Appointments NOT Arived Before Yesterday"
        Me.BtnApp5.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnExit.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(25, 268)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(245, 60)
        Me.BtnExit.TabIndex = 589
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'Ge1908b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(294, 345)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnApp5)
        Me.Controls.Add(Me.BtnApp3)
        Me.Controls.Add(Me.BtnApp2)
        Me.Controls.Add(Me.BtnApp1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1908b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1908b"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnApp1 As Button
    Friend WithEvents BtnApp2 As Button
    Friend WithEvents BtnApp3 As Button
    Friend WithEvents BtnApp5 As Button
    Friend WithEvents BtnExit As Button
End Class
