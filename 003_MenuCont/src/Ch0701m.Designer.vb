<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0701m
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblC07Cod = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblC07Feh = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC07Nom = New System.Windows.Forms.TextBox()
        Me.BtnModificar = New System.Windows.Forms.Button()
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
        Me.LblTit.Size = New System.Drawing.Size(455, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "MODIFICAR CONCEPTO o MEMO"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(484, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Codigo"
        '
        'LblC07Cod
        '
        Me.LblC07Cod.AutoSize = False
        Me.LblC07Cod.Location = New System.Drawing.Point(90, 60)
        Me.LblC07Cod.Name = "LblC07Cod"
        Me.LblC07Cod.Size = New System.Drawing.Size(80, 18)
        Me.LblC07Cod.TabIndex = 103
        Me.LblC07Cod.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(180, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Fecha"
        '
        'LblC07Feh
        '
        Me.LblC07Feh.AutoSize = False
        Me.LblC07Feh.Location = New System.Drawing.Point(240, 60)
        Me.LblC07Feh.Name = "LblC07Feh"
        Me.LblC07Feh.Size = New System.Drawing.Size(100, 18)
        Me.LblC07Feh.TabIndex = 105
        Me.LblC07Feh.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(22, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 18)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Concepto"
        '
        'TxtC07Nom
        '
        Me.TxtC07Nom.Location = New System.Drawing.Point(90, 86)
        Me.TxtC07Nom.Name = "TxtC07Nom"
        Me.TxtC07Nom.Size = New System.Drawing.Size(380, 20)
        Me.TxtC07Nom.TabIndex = 107
        Me.TxtC07Nom.MaxLength = 40
        Me.TxtC07Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.Color.Teal
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(484, 83)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(60, 26)
        Me.BtnModificar.TabIndex = 108
        Me.BtnModificar.Text = "Grabar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 150)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(524, 22)
        Me.LblMsg.TabIndex = 109
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0701m
        '
        Me.AcceptButton = Me.BtnModificar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(560, 190)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblC07Cod)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblC07Feh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC07Nom)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch0701m"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0701m - (Sagu) Modificar Concepto "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents LblC07Cod As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblC07Feh As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtC07Nom As TextBox
    Friend WithEvents BtnModificar As Button
    Friend WithEvents LblMsg As Label
End Class
