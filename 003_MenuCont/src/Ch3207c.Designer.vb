<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3207c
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
        Me.TxtMemo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbDoH = New System.Windows.Forms.ComboBox()
        Me.BtnAgrupar = New System.Windows.Forms.Button()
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
        Me.LblTit.Text = "AGRUPAR MOVIMIENTOS DEL BANCO POR CONCEPTO"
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
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Memo comienza con"
        '
        'TxtMemo
        '
        Me.TxtMemo.Location = New System.Drawing.Point(140, 78)
        Me.TxtMemo.Name = "TxtMemo"
        Me.TxtMemo.Size = New System.Drawing.Size(300, 20)
        Me.TxtMemo.TabIndex = 104
        Me.TxtMemo.MaxLength = 40
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(22, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Debe / Haber"
        '
        'CmbDoH
        '
        Me.CmbDoH.Location = New System.Drawing.Point(140, 106)
        Me.CmbDoH.Name = "CmbDoH"
        Me.CmbDoH.Size = New System.Drawing.Size(60, 21)
        Me.CmbDoH.TabIndex = 106
        Me.CmbDoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BtnAgrupar
        '
        Me.BtnAgrupar.BackColor = System.Drawing.Color.Teal
        Me.BtnAgrupar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgrupar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAgrupar.Location = New System.Drawing.Point(450, 103)
        Me.BtnAgrupar.Name = "BtnAgrupar"
        Me.BtnAgrupar.Size = New System.Drawing.Size(80, 26)
        Me.BtnAgrupar.TabIndex = 107
        Me.BtnAgrupar.Text = "Agrupar"
        Me.BtnAgrupar.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 160)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(604, 22)
        Me.LblMsg.TabIndex = 108
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch3207c
        '
        Me.AcceptButton = Me.BtnAgrupar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 200)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtMemo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CmbDoH)
        Me.Controls.Add(Me.BtnAgrupar)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch3207c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch3207c - (Sagu) Agrupar Movimientos del Banco "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCta As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtMemo As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CmbDoH As ComboBox
    Friend WithEvents BtnAgrupar As Button
    Friend WithEvents LblMsg As Label
End Class
