<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1401a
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblC14IdeCpb = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblEyP = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblC14Cpb = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC14Tip = New System.Windows.Forms.TextBox()
        Me.BtnTip = New System.Windows.Forms.Button()
        Me.LblC08Nom = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DtpC14Feh = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC07Nom = New System.Windows.Forms.TextBox()
        Me.BtnLineas = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(535, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "COMPROBANTE CONTABLE"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(564, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(600, 18)
        Me.LblCia.TabIndex = 102
        Me.LblCia.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "I.D. Comprobante"
        '
        'LblC14IdeCpb
        '
        Me.LblC14IdeCpb.AutoSize = False
        Me.LblC14IdeCpb.Location = New System.Drawing.Point(120, 80)
        Me.LblC14IdeCpb.Name = "LblC14IdeCpb"
        Me.LblC14IdeCpb.Size = New System.Drawing.Size(80, 18)
        Me.LblC14IdeCpb.TabIndex = 104
        Me.LblC14IdeCpb.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(210, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Ejr - Pdo"
        '
        'LblEyP
        '
        Me.LblEyP.AutoSize = False
        Me.LblEyP.Location = New System.Drawing.Point(280, 80)
        Me.LblEyP.Name = "LblEyP"
        Me.LblEyP.Size = New System.Drawing.Size(80, 18)
        Me.LblEyP.TabIndex = 106
        Me.LblEyP.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(370, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 18)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Numero"
        '
        'LblC14Cpb
        '
        Me.LblC14Cpb.AutoSize = False
        Me.LblC14Cpb.Location = New System.Drawing.Point(430, 80)
        Me.LblC14Cpb.Name = "LblC14Cpb"
        Me.LblC14Cpb.Size = New System.Drawing.Size(80, 18)
        Me.LblC14Cpb.TabIndex = 108
        Me.LblC14Cpb.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Location = New System.Drawing.Point(22, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 18)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Tipo Cpb."
        '
        'TxtC14Tip
        '
        Me.TxtC14Tip.Location = New System.Drawing.Point(120, 106)
        Me.TxtC14Tip.Name = "TxtC14Tip"
        Me.TxtC14Tip.Size = New System.Drawing.Size(50, 20)
        Me.TxtC14Tip.TabIndex = 110
        Me.TxtC14Tip.MaxLength = 3
        '
        'BtnTip
        '
        Me.BtnTip.BackColor = System.Drawing.Color.Teal
        Me.BtnTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnTip.Location = New System.Drawing.Point(175, 104)
        Me.BtnTip.Name = "BtnTip"
        Me.BtnTip.Size = New System.Drawing.Size(30, 24)
        Me.BtnTip.TabIndex = 111
        Me.BtnTip.Text = "..."
        Me.BtnTip.UseVisualStyleBackColor = False
        '
        'LblC08Nom
        '
        Me.LblC08Nom.AutoSize = False
        Me.LblC08Nom.Location = New System.Drawing.Point(210, 108)
        Me.LblC08Nom.Name = "LblC08Nom"
        Me.LblC08Nom.Size = New System.Drawing.Size(300, 18)
        Me.LblC08Nom.TabIndex = 112
        Me.LblC08Nom.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Location = New System.Drawing.Point(22, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 18)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "Fecha"
        '
        'DtpC14Feh
        '
        Me.DtpC14Feh.Location = New System.Drawing.Point(120, 134)
        Me.DtpC14Feh.Name = "DtpC14Feh"
        Me.DtpC14Feh.Size = New System.Drawing.Size(110, 20)
        Me.DtpC14Feh.TabIndex = 114
        Me.DtpC14Feh.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Location = New System.Drawing.Point(22, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Concepto"
        '
        'TxtC07Nom
        '
        Me.TxtC07Nom.Location = New System.Drawing.Point(120, 162)
        Me.TxtC07Nom.Name = "TxtC07Nom"
        Me.TxtC07Nom.Size = New System.Drawing.Size(400, 20)
        Me.TxtC07Nom.TabIndex = 116
        Me.TxtC07Nom.MaxLength = 40
        Me.TxtC07Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'BtnLineas
        '
        Me.BtnLineas.BackColor = System.Drawing.Color.Teal
        Me.BtnLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLineas.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnLineas.Location = New System.Drawing.Point(530, 159)
        Me.BtnLineas.Name = "BtnLineas"
        Me.BtnLineas.Size = New System.Drawing.Size(94, 26)
        Me.BtnLineas.TabIndex = 117
        Me.BtnLineas.Text = "Lineas >>"
        Me.BtnLineas.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 210)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(604, 22)
        Me.LblMsg.TabIndex = 118
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1401a
        '
        Me.AcceptButton = Me.BtnLineas
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 250)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblC14IdeCpb)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblEyP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblC14Cpb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC14Tip)
        Me.Controls.Add(Me.BtnTip)
        Me.Controls.Add(Me.LblC08Nom)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpC14Feh)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC07Nom)
        Me.Controls.Add(Me.BtnLineas)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1401a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1401a - (Sagu) Cabecera del Comprobante "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblC14IdeCpb As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblEyP As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblC14Cpb As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtC14Tip As TextBox
    Friend WithEvents BtnTip As Button
    Friend WithEvents LblC08Nom As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DtpC14Feh As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtC07Nom As TextBox
    Friend WithEvents BtnLineas As Button
    Friend WithEvents LblMsg As Label
End Class
