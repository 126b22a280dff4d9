<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class CC0101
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0101))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ComboRf1 = New System.Windows.Forms.ComboBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtC01Rf2 = New System.Windows.Forms.TextBox()
        Me.LblTdP = New System.Windows.Forms.Label()
        Me.TxtC01COD = New System.Windows.Forms.TextBox()
        Me.TxtC01Rf1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(21, 165)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(606, 163)
        Me.RichTextBox1.TabIndex = 141
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'ComboRf1
        '
        Me.ComboRf1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRf1.FormattingEnabled = True
        Me.ComboRf1.Items.AddRange(New Object() {"V-Venezolano", "E-Extranjero", "J-Persona Juridica", "G-Excento"})
        Me.ComboRf1.Location = New System.Drawing.Point(207, 82)
        Me.ComboRf1.Name = "ComboRf1"
        Me.ComboRf1.Size = New System.Drawing.Size(160, 21)
        Me.ComboRf1.TabIndex = 0
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(471, 82)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(75, 60)
        Me.BtnValidar.TabIndex = 13
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(552, 82)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtC01Rf2
        '
        Me.TxtC01Rf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Rf2.Location = New System.Drawing.Point(248, 109)
        Me.TxtC01Rf2.MaxLength = 9
        Me.TxtC01Rf2.Name = "TxtC01Rf2"
        Me.TxtC01Rf2.Size = New System.Drawing.Size(119, 20)
        Me.TxtC01Rf2.TabIndex = 1
        Me.TxtC01Rf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTdP
        '
        Me.LblTdP.AutoSize = True
        Me.LblTdP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTdP.ForeColor = System.Drawing.Color.Black
        Me.LblTdP.Location = New System.Drawing.Point(18, 110)
        Me.LblTdP.Name = "LblTdP"
        Me.LblTdP.Size = New System.Drawing.Size(176, 16)
        Me.LblTdP.TabIndex = 140
        Me.LblTdP.Text = "2. Nro. de Cedula  o RIF:"
        Me.LblTdP.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtC01COD
        '
        Me.TxtC01COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01COD.Location = New System.Drawing.Point(207, 135)
        Me.TxtC01COD.MaxLength = 7
        Me.TxtC01COD.Name = "TxtC01COD"
        Me.TxtC01COD.Size = New System.Drawing.Size(160, 20)
        Me.TxtC01COD.TabIndex = 2
        Me.TxtC01COD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01Rf1
        '
        Me.TxtC01Rf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Rf1.Location = New System.Drawing.Point(207, 110)
        Me.TxtC01Rf1.MaxLength = 1
        Me.TxtC01Rf1.Name = "TxtC01Rf1"
        Me.TxtC01Rf1.ReadOnly = True
        Me.TxtC01Rf1.Size = New System.Drawing.Size(32, 20)
        Me.TxtC01Rf1.TabIndex = 133
        Me.TxtC01Rf1.TabStop = False
        Me.TxtC01Rf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(18, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 16)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "1. Tipo de Persona :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(18, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(155, 16)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "3. Código de Cliente :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label28.Location = New System.Drawing.Point(21, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(606, 48)
        Me.Label28.TabIndex = 135
        Me.Label28.Text = "Ficha de Clientes"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Search
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.Color.White
        Me.BtnBuscar.Location = New System.Drawing.Point(392, 82)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 60)
        Me.BtnBuscar.TabIndex = 11
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'CC0101
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(650, 350)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ComboRf1)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtC01Rf2)
        Me.Controls.Add(Me.LblTdP)
        Me.Controls.Add(Me.TxtC01COD)
        Me.Controls.Add(Me.TxtC01Rf1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0101"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents ComboRf1 As ComboBox
    Public WithEvents BtnValidar As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents TxtC01Rf2 As TextBox
    Friend WithEvents LblTdP As Label
    Friend WithEvents TxtC01COD As TextBox
    Friend WithEvents TxtC01Rf1 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Public WithEvents BtnBuscar As Button
End Class
