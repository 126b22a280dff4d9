<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3207b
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
        Me.LblCta = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblC32FehR = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblC32Org = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC32Cpb = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblC32Mon = New System.Windows.Forms.Label()
        Me.LblC32DoH = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC32Memo = New System.Windows.Forms.TextBox()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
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
        Me.LblTit.Text = "MOVIMIENTO A CONCILIAR"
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
        'LblCta
        '
        Me.LblCta.AutoSize = False
        Me.LblCta.Location = New System.Drawing.Point(22, 52)
        Me.LblCta.Name = "LblCta"
        Me.LblCta.Size = New System.Drawing.Size(600, 18)
        Me.LblCta.TabIndex = 102
        Me.LblCta.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Fecha Ref."
        '
        'LblC32FehR
        '
        Me.LblC32FehR.AutoSize = False
        Me.LblC32FehR.Location = New System.Drawing.Point(110, 80)
        Me.LblC32FehR.Name = "LblC32FehR"
        Me.LblC32FehR.Size = New System.Drawing.Size(100, 18)
        Me.LblC32FehR.TabIndex = 104
        Me.LblC32FehR.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(220, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Origen"
        '
        'LblC32Org
        '
        Me.LblC32Org.AutoSize = False
        Me.LblC32Org.Location = New System.Drawing.Point(280, 80)
        Me.LblC32Org.Name = "LblC32Org"
        Me.LblC32Org.Size = New System.Drawing.Size(100, 18)
        Me.LblC32Org.TabIndex = 106
        Me.LblC32Org.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(22, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 18)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Referencia"
        '
        'TxtC32Cpb
        '
        Me.TxtC32Cpb.Location = New System.Drawing.Point(110, 106)
        Me.TxtC32Cpb.Name = "TxtC32Cpb"
        Me.TxtC32Cpb.Size = New System.Drawing.Size(90, 20)
        Me.TxtC32Cpb.TabIndex = 108
        Me.TxtC32Cpb.MaxLength = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = False
        Me.Label4.Location = New System.Drawing.Point(220, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 18)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Monto"
        '
        'LblC32Mon
        '
        Me.LblC32Mon.AutoSize = False
        Me.LblC32Mon.Location = New System.Drawing.Point(280, 108)
        Me.LblC32Mon.Name = "LblC32Mon"
        Me.LblC32Mon.Size = New System.Drawing.Size(120, 18)
        Me.LblC32Mon.TabIndex = 110
        Me.LblC32Mon.Text = ""
        '
        'LblC32DoH
        '
        Me.LblC32DoH.AutoSize = False
        Me.LblC32DoH.Location = New System.Drawing.Point(410, 108)
        Me.LblC32DoH.Name = "LblC32DoH"
        Me.LblC32DoH.Size = New System.Drawing.Size(40, 18)
        Me.LblC32DoH.TabIndex = 111
        Me.LblC32DoH.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Location = New System.Drawing.Point(22, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 18)
        Me.Label5.TabIndex = 112
        Me.Label5.Text = "Memo"
        '
        'TxtC32Memo
        '
        Me.TxtC32Memo.Location = New System.Drawing.Point(110, 134)
        Me.TxtC32Memo.Name = "TxtC32Memo"
        Me.TxtC32Memo.Size = New System.Drawing.Size(400, 20)
        Me.TxtC32Memo.TabIndex = 113
        Me.TxtC32Memo.MaxLength = 40
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.Color.Teal
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGrabar.Location = New System.Drawing.Point(430, 170)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(60, 26)
        Me.BtnGrabar.TabIndex = 114
        Me.BtnGrabar.Text = "Grabar"
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.Color.Teal
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(500, 170)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(70, 26)
        Me.BtnEliminar.TabIndex = 115
        Me.BtnEliminar.Text = "Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 220)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(604, 22)
        Me.LblMsg.TabIndex = 116
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch3207b
        '
        Me.AcceptButton = Me.BtnGrabar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 260)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblC32FehR)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblC32Org)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC32Cpb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblC32Mon)
        Me.Controls.Add(Me.LblC32DoH)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC32Memo)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch3207b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch3207b - (Sagu) Movimiento Bancario "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCta As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblC32FehR As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblC32Org As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtC32Cpb As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LblC32Mon As Label
    Friend WithEvents LblC32DoH As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtC32Memo As TextBox
    Friend WithEvents BtnGrabar As Button
    Friend WithEvents BtnEliminar As Button
    Friend WithEvents LblMsg As Label
End Class
