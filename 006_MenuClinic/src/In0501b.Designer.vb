<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In0501b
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
        Me.TxtI05Que = New System.Windows.Forms.TextBox()
        Me.TxtI05Sig = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtI05TRX = New System.Windows.Forms.TextBox()
        Me.TxtI05Doc = New System.Windows.Forms.TextBox()
        Me.TxtI05NIV = New System.Windows.Forms.TextBox()
        Me.TxtI05NOM = New System.Windows.Forms.TextBox()
        Me.TxtI05TRN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BoxI05Que = New System.Windows.Forms.ComboBox()
        Me.BoxI05Doc = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BoxI05Sig = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI05Abr = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TxtI05Que
        '
        Me.TxtI05Que.Location = New System.Drawing.Point(231, 224)
        Me.TxtI05Que.Name = "TxtI05Que"
        Me.TxtI05Que.ReadOnly = True
        Me.TxtI05Que.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05Que.TabIndex = 449
        Me.TxtI05Que.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05Sig
        '
        Me.TxtI05Sig.Location = New System.Drawing.Point(231, 193)
        Me.TxtI05Sig.MaxLength = 1
        Me.TxtI05Sig.Name = "TxtI05Sig"
        Me.TxtI05Sig.ReadOnly = True
        Me.TxtI05Sig.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05Sig.TabIndex = 21
        Me.TxtI05Sig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(15, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 16)
        Me.Label9.TabIndex = 448
        Me.Label9.Text = "Concepto :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(15, 193)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 16)
        Me.Label12.TabIndex = 445
        Me.Label12.Text = "Signo Contable :"
        '
        'TxtI05TRX
        '
        Me.TxtI05TRX.Location = New System.Drawing.Point(231, 164)
        Me.TxtI05TRX.MaxLength = 3
        Me.TxtI05TRX.Name = "TxtI05TRX"
        Me.TxtI05TRX.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05TRX.TabIndex = 3
        Me.TxtI05TRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05Doc
        '
        Me.TxtI05Doc.Location = New System.Drawing.Point(231, 89)
        Me.TxtI05Doc.Name = "TxtI05Doc"
        Me.TxtI05Doc.ReadOnly = True
        Me.TxtI05Doc.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05Doc.TabIndex = 429
        Me.TxtI05Doc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NIV
        '
        Me.TxtI05NIV.Location = New System.Drawing.Point(231, 139)
        Me.TxtI05NIV.MaxLength = 1
        Me.TxtI05NIV.Name = "TxtI05NIV"
        Me.TxtI05NIV.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05NIV.TabIndex = 2
        Me.TxtI05NIV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NOM
        '
        Me.TxtI05NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05NOM.Location = New System.Drawing.Point(297, 56)
        Me.TxtI05NOM.MaxLength = 50
        Me.TxtI05NOM.Name = "TxtI05NOM"
        Me.TxtI05NOM.Size = New System.Drawing.Size(376, 22)
        Me.TxtI05NOM.TabIndex = 1
        '
        'TxtI05TRN
        '
        Me.TxtI05TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05TRN.Location = New System.Drawing.Point(231, 55)
        Me.TxtI05TRN.MaxLength = 3
        Me.TxtI05TRN.Name = "TxtI05TRN"
        Me.TxtI05TRN.ReadOnly = True
        Me.TxtI05TRN.Size = New System.Drawing.Size(48, 22)
        Me.TxtI05TRN.TabIndex = 400
        Me.TxtI05TRN.TabStop = False
        Me.TxtI05TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(297, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 16)
        Me.Label3.TabIndex = 427
        Me.Label3.Text = "Contra el Nivel del Operador"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 164)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(173, 16)
        Me.Label27.TabIndex = 430
        Me.Label27.Text = "Transacción Contrapartida :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 426
        Me.Label6.Text = "Nivel de Seguridad :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 18)
        Me.Label2.TabIndex = 420
        Me.Label2.Text = "Codigo de Transacción:"
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(525, 283)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(90, 31)
        Me.BtnValidar.TabIndex = 31
        Me.BtnValidar.Text = "ENTER"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(639, 283)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 31)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.Text = "Exit"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(412, 283)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(90, 31)
        Me.BtnModificar.TabIndex = 33
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BoxI05Que
        '
        Me.BoxI05Que.DisplayMember = "I05rAbr"
        Me.BoxI05Que.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Que.Location = New System.Drawing.Point(297, 222)
        Me.BoxI05Que.Name = "BoxI05Que"
        Me.BoxI05Que.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Que.TabIndex = 23
        Me.BoxI05Que.ValueMember = "I05rQue"
        '
        'BoxI05Doc
        '
        Me.BoxI05Doc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Doc.Items.AddRange(New Object() {"0 - **Error", "1 - Movimiento Interno de Inventario", "2 - Ventas ", "3 - N/Db. en Cuentas por Cobrar ", "4 - N/Cr. en Cuentas por Cobrar", "5 - **Error", "6 - Cobranza"})
        Me.BoxI05Doc.Location = New System.Drawing.Point(297, 89)
        Me.BoxI05Doc.Name = "BoxI05Doc"
        Me.BoxI05Doc.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05Doc.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(18, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(717, 25)
        Me.Label1.TabIndex = 450
        Me.Label1.Text = "Mantenimiento de los Parámetros del Registro de Transacciones "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxI05Sig
        '
        Me.BoxI05Sig.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Sig.Items.AddRange(New Object() {"+ Positive", "- Negative"})
        Me.BoxI05Sig.Location = New System.Drawing.Point(297, 195)
        Me.BoxI05Sig.Name = "BoxI05Sig"
        Me.BoxI05Sig.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Sig.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(15, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 451
        Me.Label4.Text = "Tipo de Operacion Contable :"
        '
        'TxtI05Abr
        '
        Me.TxtI05Abr.Location = New System.Drawing.Point(593, 223)
        Me.TxtI05Abr.Name = "TxtI05Abr"
        Me.TxtI05Abr.ReadOnly = True
        Me.TxtI05Abr.Size = New System.Drawing.Size(80, 20)
        Me.TxtI05Abr.TabIndex = 452
        Me.TxtI05Abr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'In0501b
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(749, 331)
        Me.Controls.Add(Me.TxtI05Abr)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BoxI05Sig)
        Me.Controls.Add(Me.TxtI05Que)
        Me.Controls.Add(Me.TxtI05Sig)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtI05TRX)
        Me.Controls.Add(Me.TxtI05Doc)
        Me.Controls.Add(Me.TxtI05NIV)
        Me.Controls.Add(Me.TxtI05NOM)
        Me.Controls.Add(Me.TxtI05TRN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BoxI05Que)
        Me.Controls.Add(Me.BoxI05Doc)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "In0501b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In0501b"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtI05Que As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05Sig As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtI05TRX As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05Doc As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05NIV As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05NOM As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05TRN As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BoxI05Que As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05Doc As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BoxI05Sig As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtI05Abr As System.Windows.Forms.TextBox
End Class
