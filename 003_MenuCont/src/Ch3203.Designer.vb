<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3203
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
        Me.TxtC31Cta = New System.Windows.Forms.TextBox()
        Me.TxtC31Bco = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnSeguir = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtC31Cta
        '
        Me.TxtC31Cta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC31Cta.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC31Cta.Location = New System.Drawing.Point(268, 113)
        Me.TxtC31Cta.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtC31Cta.MaxLength = 3
        Me.TxtC31Cta.Name = "TxtC31Cta"
        Me.TxtC31Cta.Size = New System.Drawing.Size(49, 22)
        Me.TxtC31Cta.TabIndex = 2
        Me.TxtC31Cta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC31Bco
        '
        Me.TxtC31Bco.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC31Bco.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC31Bco.Location = New System.Drawing.Point(227, 113)
        Me.TxtC31Bco.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtC31Bco.MaxLength = 2
        Me.TxtC31Bco.Name = "TxtC31Bco"
        Me.TxtC31Bco.Size = New System.Drawing.Size(36, 22)
        Me.TxtC31Bco.TabIndex = 1
        Me.TxtC31Bco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(56, 110)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 30)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Banco y Cuenta:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCia
        '
        Me.TxtCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCia.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCia.Location = New System.Drawing.Point(227, 81)
        Me.TxtCia.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(587, 22)
        Me.TxtCia.TabIndex = 18
        Me.TxtCia.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(56, 78)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 30)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Compañia:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo.Location = New System.Drawing.Point(56, 26)
        Me.LblTitulo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(759, 41)
        Me.LblTitulo.TabIndex = 16
        Me.LblTitulo.Text = "Conciliacion Bancaria: Lectura de Estado de Cuenta del Banco"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Location = New System.Drawing.Point(691, 164)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(124, 49)
        Me.BtnSalir.TabIndex = 6
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnSeguir
        '
        Me.BtnSeguir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSeguir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSeguir.BackgroundImage = Global.MenuCont.My.Resources.Resources.Forward
        Me.BtnSeguir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSeguir.Location = New System.Drawing.Point(559, 164)
        Me.BtnSeguir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnSeguir.Name = "BtnSeguir"
        Me.BtnSeguir.Size = New System.Drawing.Size(124, 49)
        Me.BtnSeguir.TabIndex = 5
        Me.BtnSeguir.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(327, 113)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(443, 36)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Presiones ENTER para mostrarle la Lista de Cuentas Conciliables" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "luego selecci" & _
    "one la Cuenta de su preferencia con Doble Click." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Ch3203
        '
        Me.AcceptButton = Me.BtnSeguir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(869, 239)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnSeguir)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtC31Cta)
        Me.Controls.Add(Me.TxtC31Bco)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Ch3203"
        Me.Text = "Ch3203"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtC31Cta As TextBox
    Friend WithEvents TxtC31Bco As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCia As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LblTitulo As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnSeguir As Button
    Friend WithEvents Label3 As Label
End Class
