<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2001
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2001))
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.TxtI20Cia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtI20Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblPrdNam = New System.Windows.Forms.Label()
        Me.TxtI20Cod = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblTipNam
        '
        Me.LblTipNam.AutoSize = True
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTipNam.Location = New System.Drawing.Point(348, 171)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(39, 16)
        Me.LblTipNam.TabIndex = 160
        Me.LblTipNam.Text = "Tipo"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(348, 143)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(34, 16)
        Me.LblCiaNam.TabIndex = 159
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Cia
        '
        Me.TxtI20Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cia.Location = New System.Drawing.Point(302, 143)
        Me.TxtI20Cia.MaxLength = 2
        Me.TxtI20Cia.Name = "TxtI20Cia"
        Me.TxtI20Cia.ReadOnly = True
        Me.TxtI20Cia.Size = New System.Drawing.Size(40, 20)
        Me.TxtI20Cia.TabIndex = 145
        Me.TxtI20Cia.TabStop = False
        Me.TxtI20Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(77, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 16)
        Me.Label2.TabIndex = 158
        Me.Label2.Text = "1- Compañia  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox1.Location = New System.Drawing.Point(66, 244)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(424, 131)
        Me.RichTextBox1.TabIndex = 157
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Forward
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(520, 53)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(80, 56)
        Me.BtnValidar.TabIndex = 5
        Me.BtnValidar.Text = "&Entrar"
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(619, 53)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 56)
        Me.BtnSalir.TabIndex = 6
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtI20Tip
        '
        Me.TxtI20Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tip.Location = New System.Drawing.Point(302, 170)
        Me.TxtI20Tip.MaxLength = 2
        Me.TxtI20Tip.Name = "TxtI20Tip"
        Me.TxtI20Tip.Size = New System.Drawing.Size(40, 20)
        Me.TxtI20Tip.TabIndex = 1
        Me.TxtI20Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(77, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 16)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "2- Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblPrdNam
        '
        Me.LblPrdNam.AutoSize = True
        Me.LblPrdNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrdNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPrdNam.Location = New System.Drawing.Point(348, 200)
        Me.LblPrdNam.Name = "LblPrdNam"
        Me.LblPrdNam.Size = New System.Drawing.Size(62, 16)
        Me.LblPrdNam.TabIndex = 154
        Me.LblPrdNam.Text = "Nombre"
        Me.LblPrdNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Cod
        '
        Me.TxtI20Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cod.Location = New System.Drawing.Point(266, 197)
        Me.TxtI20Cod.MaxLength = 7
        Me.TxtI20Cod.Name = "TxtI20Cod"
        Me.TxtI20Cod.Size = New System.Drawing.Size(76, 20)
        Me.TxtI20Cod.TabIndex = 2
        Me.TxtI20Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(77, 198)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(180, 16)
        Me.Label27.TabIndex = 153
        Me.Label27.Text = "3- Código de Producto :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(66, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(424, 60)
        Me.Label1.TabIndex = 161
        Me.Label1.Text = "Mantinimiento: Ficha de un Producto"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IN2001
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(757, 411)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.TxtI20Cia)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtI20Tip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblPrdNam)
        Me.Controls.Add(Me.TxtI20Cod)
        Me.Controls.Add(Me.Label27)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2001"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2001"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTipNam As Label
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents TxtI20Cia As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents RichTextBox1 As RichTextBox
    Public WithEvents BtnValidar As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents TxtI20Tip As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LblPrdNam As Label
    Friend WithEvents TxtI20Cod As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
