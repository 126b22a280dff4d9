<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1830b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1830b))
        Me.PanelBtn = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblApp = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.LblCt2 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCt3 = New System.Windows.Forms.Label()
        Me.LblTex = New System.Windows.Forms.Label()
        Me.LblCt1 = New System.Windows.Forms.Label()
        Me.RTH4Tex = New System.Windows.Forms.RichTextBox()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.PanelBtn.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelBtn
        '
        Me.PanelBtn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelBtn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn.Controls.Add(Me.BtnDel)
        Me.PanelBtn.Controls.Add(Me.Label4)
        Me.PanelBtn.Controls.Add(Me.Label3)
        Me.PanelBtn.Controls.Add(Me.Label2)
        Me.PanelBtn.Controls.Add(Me.Label1)
        Me.PanelBtn.Controls.Add(Me.LblApp)
        Me.PanelBtn.Controls.Add(Me.BtnAdd)
        Me.PanelBtn.Controls.Add(Me.LblCt2)
        Me.PanelBtn.Controls.Add(Me.BtnSalir)
        Me.PanelBtn.Controls.Add(Me.LblCt3)
        Me.PanelBtn.Controls.Add(Me.LblTex)
        Me.PanelBtn.Controls.Add(Me.LblCt1)
        Me.PanelBtn.Location = New System.Drawing.Point(23, 22)
        Me.PanelBtn.Name = "PanelBtn"
        Me.PanelBtn.Size = New System.Drawing.Size(996, 60)
        Me.PanelBtn.TabIndex = 193
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(161, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 205
        Me.Label4.Text = "L3"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 204
        Me.Label3.Text = "L2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(90, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 203
        Me.Label2.Text = "L1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 195
        Me.Label1.Text = "ID. App."
        '
        'LblApp
        '
        Me.LblApp.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblApp.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblApp.Location = New System.Drawing.Point(10, 22)
        Me.LblApp.Name = "LblApp"
        Me.LblApp.Size = New System.Drawing.Size(65, 22)
        Me.LblApp.TabIndex = 202
        Me.LblApp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnAdd.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAdd.FlatAppearance.BorderSize = 0
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.Color.Black
        Me.BtnAdd.Location = New System.Drawing.Point(855, 9)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAdd.Size = New System.Drawing.Size(60, 40)
        Me.BtnAdd.TabIndex = 191
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'LblCt2
        '
        Me.LblCt2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblCt2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCt2.Location = New System.Drawing.Point(120, 22)
        Me.LblCt2.Name = "LblCt2"
        Me.LblCt2.Size = New System.Drawing.Size(30, 22)
        Me.LblCt2.TabIndex = 201
        Me.LblCt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnSalir.Location = New System.Drawing.Point(923, 9)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(60, 40)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCt3
        '
        Me.LblCt3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblCt3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCt3.Location = New System.Drawing.Point(156, 22)
        Me.LblCt3.Name = "LblCt3"
        Me.LblCt3.Size = New System.Drawing.Size(30, 22)
        Me.LblCt3.TabIndex = 200
        Me.LblCt3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTex
        '
        Me.LblTex.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTex.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTex.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTex.Location = New System.Drawing.Point(195, 8)
        Me.LblTex.Name = "LblTex"
        Me.LblTex.Size = New System.Drawing.Size(588, 40)
        Me.LblTex.TabIndex = 199
        Me.LblTex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCt1
        '
        Me.LblCt1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblCt1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCt1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCt1.Location = New System.Drawing.Point(84, 22)
        Me.LblCt1.Name = "LblCt1"
        Me.LblCt1.Size = New System.Drawing.Size(30, 22)
        Me.LblCt1.TabIndex = 198
        Me.LblCt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RTH4Tex
        '
        Me.RTH4Tex.AcceptsTab = True
        Me.RTH4Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RTH4Tex.Location = New System.Drawing.Point(21, 85)
        Me.RTH4Tex.MaxLength = 7900
        Me.RTH4Tex.Name = "RTH4Tex"
        Me.RTH4Tex.Size = New System.Drawing.Size(996, 422)
        Me.RTH4Tex.TabIndex = 194
        Me.RTH4Tex.Text = ""
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnDel.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDel.FlatAppearance.BorderSize = 0
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.ForeColor = System.Drawing.Color.Black
        Me.BtnDel.Location = New System.Drawing.Point(789, 9)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDel.Size = New System.Drawing.Size(60, 40)
        Me.BtnDel.TabIndex = 206
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'Ge1830b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1035, 522)
        Me.Controls.Add(Me.RTH4Tex)
        Me.Controls.Add(Me.PanelBtn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ge1830b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1830b"
        Me.PanelBtn.ResumeLayout(False)
        Me.PanelBtn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelBtn As Panel
    Public WithEvents BtnAdd As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblApp As Label
    Friend WithEvents LblCt2 As Label
    Friend WithEvents LblCt3 As Label
    Friend WithEvents LblTex As Label
    Friend WithEvents LblCt1 As Label
    Friend WithEvents RTH4Tex As RichTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Public WithEvents BtnDel As Button
End Class
