<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuSegu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MenuSegu))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblSistema = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MODULOS_MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0106a_N = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0101a = New System.Windows.Forms.ToolStripMenuItem()
        Me.USUARIOS_MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0306a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0301a = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0406a = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRUEBAS_MenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Btn_Menu_Pa0106a_P = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblMenu = New System.Windows.Forms.Label()
        Me.Btn_Menu_Q79706a = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(2055, 250)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "Seguridad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(50, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(364, 144)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Modulo de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seguridad"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSistema
        '
        Me.LblSistema.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblSistema.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblSistema.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSistema.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblSistema.Location = New System.Drawing.Point(50, 278)
        Me.LblSistema.Name = "LblSistema"
        Me.LblSistema.Size = New System.Drawing.Size(364, 60)
        Me.LblSistema.TabIndex = 121
        Me.LblSistema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnExit.Location = New System.Drawing.Point(828, 7)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(62, 43)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = My.Resources.Resources.LANMEDEX_Logo_Contrast
        Me.PictureBox1.Location = New System.Drawing.Point(432, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(535, 218)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 116
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1575, 831)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1309, 496)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 114
        Me.PictureBox2.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MODULOS_MenuItem, Me.USUARIOS_MenuItem, Me.PRUEBAS_MenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(379, 13)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(417, 34)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MODULOS_MenuItem
        '
        Me.MODULOS_MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Menu_Pa0106a_N, Me.Btn_Menu_Pa0101a, Me.Btn_Menu_Q79706a})
        Me.MODULOS_MenuItem.Name = "MODULOS_MenuItem"
        Me.MODULOS_MenuItem.Size = New System.Drawing.Size(95, 30)
        Me.MODULOS_MenuItem.Text = "MODULOS"
        '
        'Btn_Menu_Pa0106a_N
        '
        Me.Btn_Menu_Pa0106a_N.Name = "Btn_Menu_Pa0106a_N"
        Me.Btn_Menu_Pa0106a_N.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Pa0106a_N.Text = "Modulos: Directorio"
        '
        'Btn_Menu_Pa0101a
        '
        Me.Btn_Menu_Pa0101a.Name = "Btn_Menu_Pa0101a"
        Me.Btn_Menu_Pa0101a.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Pa0101a.Text = "Modulos: Agregar, Modificar, Eliminar"
        '
        'USUARIOS_MenuItem
        '
        Me.USUARIOS_MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Menu_Pa0306a, Me.Btn_Menu_Pa0301a, Me.Btn_Menu_Pa0406a})
        Me.USUARIOS_MenuItem.Name = "USUARIOS_MenuItem"
        Me.USUARIOS_MenuItem.Size = New System.Drawing.Size(96, 30)
        Me.USUARIOS_MenuItem.Text = "USUARIOS"
        '
        'Btn_Menu_Pa0306a
        '
        Me.Btn_Menu_Pa0306a.Name = "Btn_Menu_Pa0306a"
        Me.Btn_Menu_Pa0306a.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Pa0306a.Text = "Usuarios: Directorio General"
        '
        'Btn_Menu_Pa0301a
        '
        Me.Btn_Menu_Pa0301a.Name = "Btn_Menu_Pa0301a"
        Me.Btn_Menu_Pa0301a.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Pa0301a.Text = "Usuarios: Agregar, Modificar, Eliminar"
        '
        'Btn_Menu_Pa0406a
        '
        Me.Btn_Menu_Pa0406a.Name = "Btn_Menu_Pa0406a"
        Me.Btn_Menu_Pa0406a.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Pa0406a.Text = "Usuarios: Conectados al Sistema"
        '
        'PRUEBAS_MenuItem
        '
        Me.PRUEBAS_MenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Btn_Menu_Pa0106a_P})
        Me.PRUEBAS_MenuItem.Name = "PRUEBAS_MenuItem"
        Me.PRUEBAS_MenuItem.Size = New System.Drawing.Size(88, 30)
        Me.PRUEBAS_MenuItem.Text = "PRUEBAS"
        '
        'Btn_Menu_Pa0106a_P
        '
        Me.Btn_Menu_Pa0106a_P.Name = "Btn_Menu_Pa0106a_P"
        Me.Btn_Menu_Pa0106a_P.Size = New System.Drawing.Size(217, 24)
        Me.Btn_Menu_Pa0106a_P.Text = "Modulos: Directorio"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblMenu)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Controls.Add(Me.BtnExit)
        Me.Panel1.Location = New System.Drawing.Point(53, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(914, 60)
        Me.Panel1.TabIndex = 122
        '
        'LblMenu
        '
        Me.LblMenu.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMenu.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMenu.Location = New System.Drawing.Point(142, 13)
        Me.LblMenu.Name = "LblMenu"
        Me.LblMenu.Size = New System.Drawing.Size(80, 34)
        Me.LblMenu.TabIndex = 6
        Me.LblMenu.Text = "Menu:"
        Me.LblMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Menu_Q79706a
        '
        Me.Btn_Menu_Q79706a.Name = "Btn_Menu_Q79706a"
        Me.Btn_Menu_Q79706a.Size = New System.Drawing.Size(342, 24)
        Me.Btn_Menu_Q79706a.Text = "Modulos: Licencias de USO"
        '
        'MenuSegu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(19.0!, 37.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(1020, 397)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblSistema)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.Name = "MenuSegu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sagu - Seguridad y Acceso "
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents LblSistema As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MODULOS_MenuItem As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0106a_N As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0101a As ToolStripMenuItem
    Friend WithEvents USUARIOS_MenuItem As ToolStripMenuItem
    Friend WithEvents PRUEBAS_MenuItem As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0106a_P As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0306a As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0301a As ToolStripMenuItem
    Friend WithEvents Btn_Menu_Pa0406a As ToolStripMenuItem
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblMenu As Label
    Friend WithEvents Btn_Menu_Q79706a As ToolStripMenuItem
End Class
