<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnData))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuCPB = New System.Windows.Forms.MenuStrip()
        Me.MenuAudCpb = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAudCpb12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAudCpb14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeguridadDelSistemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAud_Pa0406a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuAud_Pa0101a = New System.Windows.Forms.ToolStripMenuItem()
        Me.SistemaDePruebaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuCPB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(71, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 120)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Contabilidad: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Auditorias y Procesos Especiales"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(775, 82)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(137, 120)
        Me.BtnSalir.TabIndex = 128
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(623, 82)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 120)
        Me.PictureBox1.TabIndex = 125
        Me.PictureBox1.TabStop = False
        '
        'MenuCPB
        '
        Me.MenuCPB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MenuCPB.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuCPB.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAudCpb, Me.SeguridadDelSistemaToolStripMenuItem})
        Me.MenuCPB.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MenuCPB.Location = New System.Drawing.Point(77, 217)
        Me.MenuCPB.Name = "MenuCPB"
        Me.MenuCPB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCPB.Size = New System.Drawing.Size(306, 52)
        Me.MenuCPB.TabIndex = 1
        Me.MenuCPB.TabStop = True
        Me.MenuCPB.Text = "Auditoria de Comprobantes Actualizados en el Mayor"
        Me.MenuCPB.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical90
        '
        'MenuAudCpb
        '
        Me.MenuAudCpb.AutoSize = False
        Me.MenuAudCpb.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.MenuAudCpb.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAudCpb12, Me.MenuAudCpb14})
        Me.MenuAudCpb.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuAudCpb.Name = "MenuAudCpb"
        Me.MenuAudCpb.Size = New System.Drawing.Size(300, 25)
        Me.MenuAudCpb.Text = "Auditoria de Comprobantes"
        Me.MenuAudCpb.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'MenuAudCpb12
        '
        Me.MenuAudCpb12.Name = "MenuAudCpb12"
        Me.MenuAudCpb12.Size = New System.Drawing.Size(421, 22)
        Me.MenuAudCpb12.Text = "1. Auditoria de Comprobantes Actualizados en el Mayor"
        '
        'MenuAudCpb14
        '
        Me.MenuAudCpb14.Name = "MenuAudCpb14"
        Me.MenuAudCpb14.Size = New System.Drawing.Size(421, 22)
        Me.MenuAudCpb14.Text = "2. Auditoria de Comprobantes Diarios (En Proceso)"
        '
        'SeguridadDelSistemaToolStripMenuItem
        '
        Me.SeguridadDelSistemaToolStripMenuItem.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SeguridadDelSistemaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAud_Pa0406a, Me.MenuAud_Pa0101a, Me.SistemaDePruebaToolStripMenuItem})
        Me.SeguridadDelSistemaToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeguridadDelSistemaToolStripMenuItem.Name = "SeguridadDelSistemaToolStripMenuItem"
        Me.SeguridadDelSistemaToolStripMenuItem.Size = New System.Drawing.Size(299, 21)
        Me.SeguridadDelSistemaToolStripMenuItem.Text = "Seguridad del Sistema"
        Me.SeguridadDelSistemaToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'MenuAud_Pa0406a
        '
        Me.MenuAud_Pa0406a.Name = "MenuAud_Pa0406a"
        Me.MenuAud_Pa0406a.Size = New System.Drawing.Size(221, 22)
        Me.MenuAud_Pa0406a.Text = "Usuarios Conectados"
        '
        'MenuAud_Pa0101a
        '
        Me.MenuAud_Pa0101a.Name = "MenuAud_Pa0101a"
        Me.MenuAud_Pa0101a.Size = New System.Drawing.Size(221, 22)
        Me.MenuAud_Pa0101a.Text = "Parametros del Sistema"
        '
        'SistemaDePruebaToolStripMenuItem
        '
        Me.SistemaDePruebaToolStripMenuItem.Name = "SistemaDePruebaToolStripMenuItem"
        Me.SistemaDePruebaToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SistemaDePruebaToolStripMenuItem.Text = "Sistema de Prueba"
        '
        'MBtnData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 421)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuCPB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuCPB
        Me.Name = "MBtnData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnData - (Sagu-Contabilidad General)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuCPB.ResumeLayout(False)
        Me.MenuCPB.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuCPB As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuAudCpb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAudCpb12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAudCpb14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeguridadDelSistemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAud_Pa0406a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAud_Pa0101a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaDePruebaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
