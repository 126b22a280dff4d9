<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0101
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0101))
        Me.lblCiaNam = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtI01CIA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BtnVer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCiaNam
        '
        Me.lblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCiaNam.AutoSize = True
        Me.lblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCiaNam.Location = New System.Drawing.Point(235, 94)
        Me.lblCiaNam.Name = "lblCiaNam"
        Me.lblCiaNam.Size = New System.Drawing.Size(16, 16)
        Me.lblCiaNam.TabIndex = 159
        Me.lblCiaNam.Text = "- "
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnValidar.Location = New System.Drawing.Point(512, 40)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(80, 40)
        Me.BtnValidar.TabIndex = 157
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(598, 40)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 158
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtI01CIA
        '
        Me.TxtI01CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI01CIA.Location = New System.Drawing.Point(187, 92)
        Me.TxtI01CIA.MaxLength = 2
        Me.TxtI01CIA.Name = "TxtI01CIA"
        Me.TxtI01CIA.Size = New System.Drawing.Size(40, 20)
        Me.TxtI01CIA.TabIndex = 153
        Me.TxtI01CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(26, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(161, 16)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Codigo de Compañía: "
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.BackColor = System.Drawing.Color.SteelBlue
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(25, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(395, 40)
        Me.Label17.TabIndex = 155
        Me.Label17.Text = "Agregar / Modificar Compañías "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnVer
        '
        Me.BtnVer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVer.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnVer.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVer.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnVer.Location = New System.Drawing.Point(426, 40)
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Size = New System.Drawing.Size(80, 40)
        Me.BtnVer.TabIndex = 160
        Me.BtnVer.UseVisualStyleBackColor = False
        '
        'IN0101
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 151)
        Me.Controls.Add(Me.BtnVer)
        Me.Controls.Add(Me.lblCiaNam)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtI01CIA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN0101"
        Me.Text = "(Lanmedex)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblCiaNam As Label
    Friend WithEvents BtnValidar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtI01CIA As TextBox
    Public WithEvents Label4 As Label
    Public WithEvents Label17 As Label
    Friend WithEvents BtnVer As Button
End Class
