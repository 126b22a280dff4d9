<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpcionesImpresion
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GbDestino = New System.Windows.Forms.GroupBox()
        Me.RbPantalla = New System.Windows.Forms.RadioButton()
        Me.RbImpresora = New System.Windows.Forms.RadioButton()
        Me.LblImpresora = New System.Windows.Forms.Label()
        Me.CbImpresora = New System.Windows.Forms.ComboBox()
        Me.BtnAceptar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.GbDestino.SuspendLayout()
        Me.SuspendLayout()
        '
        'GbDestino
        '
        Me.GbDestino.Controls.Add(Me.RbPantalla)
        Me.GbDestino.Controls.Add(Me.RbImpresora)
        Me.GbDestino.Location = New System.Drawing.Point(12, 12)
        Me.GbDestino.Name = "GbDestino"
        Me.GbDestino.Size = New System.Drawing.Size(360, 70)
        Me.GbDestino.TabIndex = 0
        Me.GbDestino.TabStop = False
        Me.GbDestino.Text = "Imprimir por"
        '
        'RbPantalla
        '
        Me.RbPantalla.AutoSize = True
        Me.RbPantalla.Checked = True
        Me.RbPantalla.Location = New System.Drawing.Point(20, 30)
        Me.RbPantalla.Name = "RbPantalla"
        Me.RbPantalla.TabIndex = 0
        Me.RbPantalla.TabStop = True
        Me.RbPantalla.Text = "Pantalla"
        '
        'RbImpresora
        '
        Me.RbImpresora.AutoSize = True
        Me.RbImpresora.Location = New System.Drawing.Point(180, 30)
        Me.RbImpresora.Name = "RbImpresora"
        Me.RbImpresora.TabIndex = 1
        Me.RbImpresora.Text = "Impresora"
        '
        'LblImpresora
        '
        Me.LblImpresora.AutoSize = True
        Me.LblImpresora.Location = New System.Drawing.Point(12, 98)
        Me.LblImpresora.Name = "LblImpresora"
        Me.LblImpresora.Text = "Impresora:"
        '
        'CbImpresora
        '
        Me.CbImpresora.Enabled = False
        Me.CbImpresora.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbImpresora.Location = New System.Drawing.Point(90, 95)
        Me.CbImpresora.Name = "CbImpresora"
        Me.CbImpresora.Size = New System.Drawing.Size(282, 21)
        Me.CbImpresora.TabIndex = 1
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Location = New System.Drawing.Point(196, 135)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(85, 28)
        Me.BtnAceptar.TabIndex = 2
        Me.BtnAceptar.Text = "Aceptar"
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Location = New System.Drawing.Point(287, 135)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.Size = New System.Drawing.Size(85, 28)
        Me.BtnCancelar.TabIndex = 3
        Me.BtnCancelar.Text = "Cancelar"
        '
        'OpcionesImpresion
        '
        Me.AcceptButton = Me.BtnAceptar
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(384, 175)
        Me.Controls.Add(Me.GbDestino)
        Me.Controls.Add(Me.LblImpresora)
        Me.Controls.Add(Me.CbImpresora)
        Me.Controls.Add(Me.BtnAceptar)
        Me.Controls.Add(Me.BtnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OpcionesImpresion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opciones de Impresion"
        Me.GbDestino.ResumeLayout(False)
        Me.GbDestino.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents GbDestino As System.Windows.Forms.GroupBox
    Friend WithEvents RbPantalla As System.Windows.Forms.RadioButton
    Friend WithEvents RbImpresora As System.Windows.Forms.RadioButton
    Friend WithEvents LblImpresora As System.Windows.Forms.Label
    Friend WithEvents CbImpresora As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAceptar As System.Windows.Forms.Button
    Friend WithEvents BtnCancelar As System.Windows.Forms.Button
End Class
