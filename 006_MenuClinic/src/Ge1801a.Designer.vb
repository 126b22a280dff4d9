<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1801a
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
        Me.LblAsociados11 = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.LblG181Ct1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnAddMod = New System.Windows.Forms.Button()
        Me.TxtG181Tex1 = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblG181Ct2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG181Tex2 = New System.Windows.Forms.TextBox()
        Me.LblG182Ct3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG182Tex3 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'LblAsociados11
        '
        Me.LblAsociados11.BackColor = System.Drawing.Color.OliveDrab
        Me.LblAsociados11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAsociados11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAsociados11.Location = New System.Drawing.Point(25, 138)
        Me.LblAsociados11.Name = "LblAsociados11"
        Me.LblAsociados11.Size = New System.Drawing.Size(137, 25)
        Me.LblAsociados11.TabIndex = 274
        Me.LblAsociados11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.OliveDrab
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMsg.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblMsg.Location = New System.Drawing.Point(26, 533)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(693, 20)
        Me.LblMsg.TabIndex = 273
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblG181Ct1
        '
        Me.LblG181Ct1.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG181Ct1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG181Ct1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG181Ct1.Location = New System.Drawing.Point(118, 60)
        Me.LblG181Ct1.Name = "LblG181Ct1"
        Me.LblG181Ct1.Size = New System.Drawing.Size(44, 25)
        Me.LblG181Ct1.TabIndex = 268
        Me.LblG181Ct1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.OliveDrab
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(26, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 25)
        Me.Label3.TabIndex = 267
        Me.Label3.Text = "Level: 1 "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnValidar.Location = New System.Drawing.Point(26, 345)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(80, 60)
        Me.BtnValidar.TabIndex = 14
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(26, 415)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 60)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(26, 199)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(80, 60)
        Me.BtnEliminar.TabIndex = 11
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnAddMod
        '
        Me.BtnAddMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAddMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAddMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAddMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAddMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAddMod.Location = New System.Drawing.Point(26, 273)
        Me.BtnAddMod.Name = "BtnAddMod"
        Me.BtnAddMod.Size = New System.Drawing.Size(80, 60)
        Me.BtnAddMod.TabIndex = 12
        Me.BtnAddMod.UseVisualStyleBackColor = False
        '
        'TxtG181Tex1
        '
        Me.TxtG181Tex1.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG181Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG181Tex1.Location = New System.Drawing.Point(164, 61)
        Me.TxtG181Tex1.MaxLength = 1000
        Me.TxtG181Tex1.Name = "TxtG181Tex1"
        Me.TxtG181Tex1.ReadOnly = True
        Me.TxtG181Tex1.Size = New System.Drawing.Size(555, 22)
        Me.TxtG181Tex1.TabIndex = 21
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(26, 28)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(693, 25)
        Me.LblTit.TabIndex = 266
        Me.LblTit.Text = "Add / Mod Therapies Documents"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblG181Ct2
        '
        Me.LblG181Ct2.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG181Ct2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG181Ct2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG181Ct2.Location = New System.Drawing.Point(118, 86)
        Me.LblG181Ct2.Name = "LblG181Ct2"
        Me.LblG181Ct2.Size = New System.Drawing.Size(44, 25)
        Me.LblG181Ct2.TabIndex = 276
        Me.LblG181Ct2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.OliveDrab
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(26, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 25)
        Me.Label2.TabIndex = 275
        Me.Label2.Text = "Level: 2 "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG181Tex2
        '
        Me.TxtG181Tex2.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG181Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG181Tex2.Location = New System.Drawing.Point(164, 88)
        Me.TxtG181Tex2.MaxLength = 1000
        Me.TxtG181Tex2.Name = "TxtG181Tex2"
        Me.TxtG181Tex2.ReadOnly = True
        Me.TxtG181Tex2.Size = New System.Drawing.Size(555, 22)
        Me.TxtG181Tex2.TabIndex = 1
        '
        'LblG182Ct3
        '
        Me.LblG182Ct3.BackColor = System.Drawing.Color.OliveDrab
        Me.LblG182Ct3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG182Ct3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblG182Ct3.Location = New System.Drawing.Point(118, 112)
        Me.LblG182Ct3.Name = "LblG182Ct3"
        Me.LblG182Ct3.Size = New System.Drawing.Size(44, 25)
        Me.LblG182Ct3.TabIndex = 279
        Me.LblG182Ct3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.OliveDrab
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(26, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 25)
        Me.Label5.TabIndex = 278
        Me.Label5.Text = "Level: 2 "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG182Tex3
        '
        Me.TxtG182Tex3.AcceptsTab = True
        Me.TxtG182Tex3.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG182Tex3.EnableAutoDragDrop = True
        Me.TxtG182Tex3.Location = New System.Drawing.Point(164, 112)
        Me.TxtG182Tex3.MaxLength = 10000
        Me.TxtG182Tex3.Name = "TxtG182Tex3"
        Me.TxtG182Tex3.ReadOnly = True
        Me.TxtG182Tex3.Size = New System.Drawing.Size(555, 412)
        Me.TxtG182Tex3.TabIndex = 2
        Me.TxtG182Tex3.Text = ""
        '
        'Ge1801a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(743, 575)
        Me.Controls.Add(Me.TxtG182Tex3)
        Me.Controls.Add(Me.LblG182Ct3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG181Tex2)
        Me.Controls.Add(Me.LblG181Ct2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblAsociados11)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.LblG181Ct1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnAddMod)
        Me.Controls.Add(Me.TxtG181Tex1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ge1801a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1801a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblAsociados11 As Label
    Friend WithEvents LblMsg As Label
    Friend WithEvents LblG181Ct1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnValidar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnEliminar As Button
    Friend WithEvents BtnAddMod As Button
    Friend WithEvents TxtG181Tex1 As TextBox
    Friend WithEvents LblTit As Label
    Friend WithEvents LblG181Ct2 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtG181Tex2 As TextBox
    Friend WithEvents LblG182Ct3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtG182Tex3 As RichTextBox
End Class
