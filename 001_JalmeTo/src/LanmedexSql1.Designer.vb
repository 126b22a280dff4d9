<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LanmedexSql1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanmedexSql1))
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.TxtUsuario = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtRutaMotor = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnSFile = New System.Windows.Forms.ToolStripButton()
        Me.BtnSEjecutar = New System.Windows.Forms.ToolStripButton()
        Me.BtnSGrabar = New System.Windows.Forms.ToolStripButton()
        Me.BtnSExel = New System.Windows.Forms.ToolStripButton()
        Me.BtnSExit = New System.Windows.Forms.ToolStripButton()
        Me.BtnSLibr = New System.Windows.Forms.ToolStripButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtDirectorio = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtNombre = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TxtSql = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtPassword
        '
        Me.TxtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.Location = New System.Drawing.Point(15, 331)
        Me.TxtPassword.MaxLength = 50
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(193, 24)
        Me.TxtPassword.TabIndex = 6
        Me.TxtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtUsuario
        '
        Me.TxtUsuario.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUsuario.Location = New System.Drawing.Point(15, 265)
        Me.TxtUsuario.MaxLength = 50
        Me.TxtUsuario.Name = "TxtUsuario"
        Me.TxtUsuario.Size = New System.Drawing.Size(193, 24)
        Me.TxtUsuario.TabIndex = 5
        Me.TxtUsuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(15, 241)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 24)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Usuario:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Green
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(605, 5)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(565, 40)
        Me.LblTit.TabIndex = 37
        Me.LblTit.Text = "CONSULTA: BASES DE DATOS Y ENVIO A EXCEL  "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtRutaMotor
        '
        Me.TxtRutaMotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRutaMotor.Location = New System.Drawing.Point(15, 200)
        Me.TxtRutaMotor.MaxLength = 100
        Me.TxtRutaMotor.Name = "TxtRutaMotor"
        Me.TxtRutaMotor.Size = New System.Drawing.Size(193, 24)
        Me.TxtRutaMotor.TabIndex = 4
        Me.TxtRutaMotor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(15, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(193, 44)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Sentencia SQL:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(15, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 24)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Servidor/IP"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(15, 307)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 24)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "Password:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnSFile, Me.BtnSEjecutar, Me.BtnSGrabar, Me.BtnSExel, Me.BtnSExit, Me.BtnSLibr})
        Me.ToolStrip1.Location = New System.Drawing.Point(15, 5)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(586, 41)
        Me.ToolStrip1.TabIndex = 50
        Me.ToolStrip1.Text = "Menu de Opciones"
        '
        'BtnSFile
        '
        Me.BtnSFile.AutoSize = False
        Me.BtnSFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSFile.Image = Global.JalmeTo.My.Resources.Resources.Search
        Me.BtnSFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSFile.Name = "BtnSFile"
        Me.BtnSFile.Size = New System.Drawing.Size(60, 40)
        Me.BtnSFile.Text = "Ubicar Archivos"
        '
        'BtnSEjecutar
        '
        Me.BtnSEjecutar.AutoSize = False
        Me.BtnSEjecutar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSEjecutar.Image = Global.JalmeTo.My.Resources.Resources.Refresh
        Me.BtnSEjecutar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSEjecutar.Name = "BtnSEjecutar"
        Me.BtnSEjecutar.Size = New System.Drawing.Size(60, 40)
        Me.BtnSEjecutar.Text = "Ejecutar Comando / Run Sql"
        '
        'BtnSGrabar
        '
        Me.BtnSGrabar.AutoSize = False
        Me.BtnSGrabar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSGrabar.Image = Global.JalmeTo.My.Resources.Resources.Folder_Download_icon
        Me.BtnSGrabar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSGrabar.Name = "BtnSGrabar"
        Me.BtnSGrabar.Size = New System.Drawing.Size(60, 40)
        Me.BtnSGrabar.Text = "Salvar Comando / Save"
        '
        'BtnSExel
        '
        Me.BtnSExel.AutoSize = False
        Me.BtnSExel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSExel.Image = Global.JalmeTo.My.Resources.Resources.Excel
        Me.BtnSExel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSExel.Name = "BtnSExel"
        Me.BtnSExel.Size = New System.Drawing.Size(60, 40)
        Me.BtnSExel.Text = "Enviar a Excel"
        '
        'BtnSExit
        '
        Me.BtnSExit.AutoSize = False
        Me.BtnSExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSExit.Image = Global.JalmeTo.My.Resources.Resources.HP_X11
        Me.BtnSExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSExit.Name = "BtnSExit"
        Me.BtnSExit.Size = New System.Drawing.Size(60, 40)
        Me.BtnSExit.Text = "Salida / Exit"
        '
        'BtnSLibr
        '
        Me.BtnSLibr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSLibr.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnSLibr.Image = CType(resources.GetObject("BtnSLibr.Image"), System.Drawing.Image)
        Me.BtnSLibr.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnSLibr.Name = "BtnSLibr"
        Me.BtnSLibr.Size = New System.Drawing.Size(34, 38)
        Me.BtnSLibr.Text = "ToolStripButton1"
        Me.BtnSLibr.ToolTipText = "Ver Librerias del Sistema Lanmedex"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(15, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(193, 24)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Directorio Ubicacion:  "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDirectorio
        '
        Me.TxtDirectorio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDirectorio.Location = New System.Drawing.Point(214, 73)
        Me.TxtDirectorio.MaxLength = 100
        Me.TxtDirectorio.Name = "TxtDirectorio"
        Me.TxtDirectorio.Size = New System.Drawing.Size(956, 24)
        Me.TxtDirectorio.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(15, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(193, 24)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Nombre Descripcion:  "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtNombre
        '
        Me.TxtNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNombre.Location = New System.Drawing.Point(214, 48)
        Me.TxtNombre.MaxLength = 500
        Me.TxtNombre.Name = "TxtNombre"
        Me.TxtNombre.Size = New System.Drawing.Size(387, 24)
        Me.TxtNombre.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.BackgroundImage = Global.JalmeTo.My.Resources.Resources.LANMEDEX_Logo_Contrast
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(15, 473)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(193, 80)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'TxtSql
        '
        Me.TxtSql.AcceptsTab = True
        Me.TxtSql.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSql.Location = New System.Drawing.Point(214, 100)
        Me.TxtSql.MaxLength = 2000000
        Me.TxtSql.Name = "TxtSql"
        Me.TxtSql.Size = New System.Drawing.Size(956, 472)
        Me.TxtSql.TabIndex = 55
        Me.TxtSql.Text = ""
        '
        'LanmedexSql1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1183, 595)
        Me.Controls.Add(Me.TxtSql)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtNombre)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtDirectorio)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.TxtUsuario)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.TxtRutaMotor)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 30)
        Me.Name = "LanmedexSql1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtPassword As TextBox
    Friend WithEvents TxtUsuario As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtRutaMotor As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents BtnSFile As ToolStripButton
    Friend WithEvents BtnSEjecutar As ToolStripButton
    Friend WithEvents BtnSGrabar As ToolStripButton
    Friend WithEvents BtnSExel As ToolStripButton
    Friend WithEvents BtnSExit As ToolStripButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtDirectorio As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtNombre As TextBox
    Friend WithEvents TxtSql As RichTextBox
    Friend WithEvents BtnSLibr As ToolStripButton
End Class
