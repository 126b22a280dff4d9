<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1111
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CH1111))
        Me.BtnListado = New System.Windows.Forms.Button()
        Me.TxtEjrNro = New System.Windows.Forms.TextBox()
        Me.ComboCta = New System.Windows.Forms.ComboBox()
        Me.ComboPdoH = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCiaNro = New System.Windows.Forms.TextBox()
        Me.TxtCiaNam = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Radio4Col = New System.Windows.Forms.RadioButton()
        Me.Radio6Col = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'BtnListado
        '
        Me.BtnListado.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnListado.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnListado.BackgroundImage = My.Resources.Resources.Document
        Me.BtnListado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnListado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnListado.Location = New System.Drawing.Point(341, 191)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.Size = New System.Drawing.Size(130, 50)
        Me.BtnListado.TabIndex = 36
        Me.BtnListado.Text = "Generar Balance"
        Me.BtnListado.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnListado.UseVisualStyleBackColor = False
        '
        'TxtEjrNro
        '
        Me.TxtEjrNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjrNro.Location = New System.Drawing.Point(195, 106)
        Me.TxtEjrNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtEjrNro.MaxLength = 4
        Me.TxtEjrNro.Name = "TxtEjrNro"
        Me.TxtEjrNro.Size = New System.Drawing.Size(59, 20)
        Me.TxtEjrNro.TabIndex = 30
        Me.TxtEjrNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboCta
        '
        Me.ComboCta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboCta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCta.FormattingEnabled = True
        Me.ComboCta.Items.AddRange(New Object() {"01- Cuenta: 1.", "02- Cuenta: 1.2.", "03- Cuenta: 1.2.33.", "04- Cuenta: 1.2.33.44.", "05- Cuenta: 1.2.33.44.555", "06- Cuenta: 1.2.33.44.555.66", "07- Cuenta: 1.2.33.44.555.66.77", "08- A Nivel de Auxiliar", "09- A Nivel de Centro de Costo", "10-A Nivel de Auxiliar + Centro de Costo"})
        Me.ComboCta.Location = New System.Drawing.Point(194, 156)
        Me.ComboCta.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboCta.Name = "ComboCta"
        Me.ComboCta.Size = New System.Drawing.Size(438, 21)
        Me.ComboCta.TabIndex = 34
        '
        'ComboPdoH
        '
        Me.ComboPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboPdoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPdoH.FormattingEnabled = True
        Me.ComboPdoH.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboPdoH.Location = New System.Drawing.Point(194, 131)
        Me.ComboPdoH.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboPdoH.Name = "ComboPdoH"
        Me.ComboPdoH.Size = New System.Drawing.Size(59, 21)
        Me.ComboPdoH.TabIndex = 32
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(55, 156)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 19)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "4. Nivel del Listado:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(55, 131)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 19)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "3. Período HASTA:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(55, 106)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 19)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "2. Ejercicio:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(56, 81)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 19)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "1. Compañía:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(55, 38)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(577, 30)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Balance de Comprobación"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCiaNro
        '
        Me.TxtCiaNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNro.Location = New System.Drawing.Point(195, 82)
        Me.TxtCiaNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCiaNro.MaxLength = 2
        Me.TxtCiaNro.Name = "TxtCiaNro"
        Me.TxtCiaNro.ReadOnly = True
        Me.TxtCiaNro.Size = New System.Drawing.Size(59, 20)
        Me.TxtCiaNro.TabIndex = 37
        Me.TxtCiaNro.TabStop = False
        Me.TxtCiaNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCiaNam
        '
        Me.TxtCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNam.Location = New System.Drawing.Point(258, 82)
        Me.TxtCiaNam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCiaNam.Name = "TxtCiaNam"
        Me.TxtCiaNam.ReadOnly = True
        Me.TxtCiaNam.Size = New System.Drawing.Size(374, 20)
        Me.TxtCiaNam.TabIndex = 38
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(504, 191)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(130, 50)
        Me.BtnSalir.TabIndex = 39
        Me.BtnSalir.Text = "Exit"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Radio4Col
        '
        Me.Radio4Col.AutoSize = True
        Me.Radio4Col.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio4Col.Location = New System.Drawing.Point(203, 207)
        Me.Radio4Col.Name = "Radio4Col"
        Me.Radio4Col.Size = New System.Drawing.Size(127, 20)
        Me.Radio4Col.TabIndex = 40
        Me.Radio4Col.TabStop = True
        Me.Radio4Col.Text = "Cuatro Columnas"
        Me.Radio4Col.UseVisualStyleBackColor = True
        '
        'Radio6Col
        '
        Me.Radio6Col.AutoSize = True
        Me.Radio6Col.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Radio6Col.Location = New System.Drawing.Point(203, 230)
        Me.Radio6Col.Name = "Radio6Col"
        Me.Radio6Col.Size = New System.Drawing.Size(115, 20)
        Me.Radio6Col.TabIndex = 41
        Me.Radio6Col.TabStop = True
        Me.Radio6Col.Text = "Seis Columnas"
        Me.Radio6Col.UseVisualStyleBackColor = True
        '
        'CH1111
        '
        Me.AcceptButton = Me.BtnListado
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(680, 297)
        Me.Controls.Add(Me.Radio6Col)
        Me.Controls.Add(Me.Radio4Col)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCiaNam)
        Me.Controls.Add(Me.TxtCiaNro)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.TxtEjrNro)
        Me.Controls.Add(Me.ComboCta)
        Me.Controls.Add(Me.ComboPdoH)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CH1111"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1111"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnListado As Button
    Friend WithEvents TxtEjrNro As TextBox
    Friend WithEvents ComboCta As ComboBox
    Friend WithEvents ComboPdoH As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCiaNro As TextBox
    Friend WithEvents TxtCiaNam As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Radio4Col As RadioButton
    Friend WithEvents Radio6Col As RadioButton
End Class
