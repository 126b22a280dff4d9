<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1201a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Cc1201a))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnCc1106a = New System.Windows.Forms.Button()
        Me.Btn1106 = New System.Windows.Forms.Button()
        Me.BtnDirClt = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnCc1206 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BoxNamClt = New System.Windows.Forms.ComboBox()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtInicioMes = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.TxtAGENro = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCIANro = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.DtpC12Feh = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.MenuDeConsultasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2206a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4306a = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(724, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(113, 86)
        Me.PictureBox1.TabIndex = 118
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnRefresh)
        Me.Panel2.Controls.Add(Me.BtnCc1106a)
        Me.Panel2.Controls.Add(Me.Btn1106)
        Me.Panel2.Controls.Add(Me.BtnDirClt)
        Me.Panel2.Controls.Add(Me.BtnSalir)
        Me.Panel2.Controls.Add(Me.BtnCc1206)
        Me.Panel2.Controls.Add(Me.MenuStrip1)
        Me.Panel2.Location = New System.Drawing.Point(19, 14)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 251)
        Me.Panel2.TabIndex = 1
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(15, 197)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(71, 35)
        Me.BtnRefresh.TabIndex = 116
        Me.BtnRefresh.Text = "Enter"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnCc1106a
        '
        Me.BtnCc1106a.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCc1106a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1106a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1106a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc1106a.Location = New System.Drawing.Point(15, 119)
        Me.BtnCc1106a.Name = "BtnCc1106a"
        Me.BtnCc1106a.Size = New System.Drawing.Size(140, 35)
        Me.BtnCc1106a.TabIndex = 13
        Me.BtnCc1106a.Text = "Ver Balance"
        Me.BtnCc1106a.UseVisualStyleBackColor = False
        '
        'Btn1106
        '
        Me.Btn1106.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn1106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn1106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn1106.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn1106.Location = New System.Drawing.Point(15, 78)
        Me.Btn1106.Name = "Btn1106"
        Me.Btn1106.Size = New System.Drawing.Size(140, 35)
        Me.Btn1106.TabIndex = 3
        Me.Btn1106.Text = "Ver Facturas"
        Me.Btn1106.UseVisualStyleBackColor = False
        '
        'BtnDirClt
        '
        Me.BtnDirClt.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnDirClt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDirClt.Location = New System.Drawing.Point(15, 36)
        Me.BtnDirClt.Name = "BtnDirClt"
        Me.BtnDirClt.Size = New System.Drawing.Size(140, 35)
        Me.BtnDirClt.TabIndex = 2
        Me.BtnDirClt.Text = "Customers Dir."
        Me.BtnDirClt.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(92, 197)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(64, 35)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnCc1206
        '
        Me.BtnCc1206.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCc1206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1206.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc1206.Location = New System.Drawing.Point(15, 156)
        Me.BtnCc1206.Name = "BtnCc1206"
        Me.BtnCc1206.Size = New System.Drawing.Size(140, 35)
        Me.BtnCc1206.TabIndex = 1
        Me.BtnCc1206.Text = "Ver Cobranza"
        Me.BtnCc1206.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuDeConsultasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(169, 25)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Navy
        Me.LblTitulo.Location = New System.Drawing.Point(194, 14)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(524, 86)
        Me.LblTitulo.TabIndex = 116
        Me.LblTitulo.Text = "Registro de Cobranza"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BoxNamClt)
        Me.Panel1.Controls.Add(Me.TxtCodClt)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtInicioMes)
        Me.Panel1.Controls.Add(Me.LblAgeNam)
        Me.Panel1.Controls.Add(Me.TxtAGENro)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtCIANro)
        Me.Panel1.Controls.Add(Me.LblCiaNam)
        Me.Panel1.Controls.Add(Me.DtpC12Feh)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(194, 103)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(648, 162)
        Me.Panel1.TabIndex = 0
        '
        'BoxNamClt
        '
        Me.BoxNamClt.AllowDrop = True
        Me.BoxNamClt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamClt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamClt.FormattingEnabled = True
        Me.BoxNamClt.Location = New System.Drawing.Point(154, 96)
        Me.BoxNamClt.Name = "BoxNamClt"
        Me.BoxNamClt.Size = New System.Drawing.Size(366, 24)
        Me.BoxNamClt.TabIndex = 2
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.Location = New System.Drawing.Point(524, 99)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(108, 20)
        Me.TxtCodClt.TabIndex = 3
        Me.TxtCodClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(9, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "04. Cliente que Paga :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(9, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 23)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "01. Compañia : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtInicioMes
        '
        Me.TxtInicioMes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtInicioMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInicioMes.Location = New System.Drawing.Point(267, 64)
        Me.TxtInicioMes.Name = "TxtInicioMes"
        Me.TxtInicioMes.ReadOnly = True
        Me.TxtInicioMes.Size = New System.Drawing.Size(365, 20)
        Me.TxtInicioMes.TabIndex = 99
        Me.TxtInicioMes.TabStop = False
        Me.TxtInicioMes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeNam
        '
        Me.LblAgeNam.AutoSize = True
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(205, 40)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(37, 16)
        Me.LblAgeNam.TabIndex = 83
        Me.LblAgeNam.Text = "Suc."
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAGENro
        '
        Me.TxtAGENro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAGENro.Location = New System.Drawing.Point(154, 39)
        Me.TxtAGENro.Name = "TxtAGENro"
        Me.TxtAGENro.ReadOnly = True
        Me.TxtAGENro.Size = New System.Drawing.Size(47, 20)
        Me.TxtAGENro.TabIndex = 99
        Me.TxtAGENro.TabStop = False
        Me.TxtAGENro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(9, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 23)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "02. Agencia o Sucursal: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCIANro
        '
        Me.TxtCIANro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCIANro.Location = New System.Drawing.Point(154, 14)
        Me.TxtCIANro.Name = "TxtCIANro"
        Me.TxtCIANro.ReadOnly = True
        Me.TxtCIANro.Size = New System.Drawing.Size(47, 20)
        Me.TxtCIANro.TabIndex = 99
        Me.TxtCIANro.TabStop = False
        Me.TxtCIANro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCiaNam.Location = New System.Drawing.Point(205, 15)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(34, 16)
        Me.LblCiaNam.TabIndex = 82
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DtpC12Feh
        '
        Me.DtpC12Feh.CustomFormat = "dd-MMM-yyyy"
        Me.DtpC12Feh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpC12Feh.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpC12Feh.Location = New System.Drawing.Point(154, 64)
        Me.DtpC12Feh.MaxDate = New Date(2014, 12, 31, 0, 0, 0, 0)
        Me.DtpC12Feh.MinDate = New Date(2012, 1, 1, 23, 59, 0, 0)
        Me.DtpC12Feh.Name = "DtpC12Feh"
        Me.DtpC12Feh.Size = New System.Drawing.Size(108, 20)
        Me.DtpC12Feh.TabIndex = 1
        Me.DtpC12Feh.Value = New Date(2012, 11, 1, 0, 0, 0, 0)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(9, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 23)
        Me.Label4.TabIndex = 84
        Me.Label4.Text = "03. Fecha : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(19, 268)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(823, 20)
        Me.LblMsg.TabIndex = 119
        Me.LblMsg.Text = "Registro de Cobranza"
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuDeConsultasToolStripMenuItem
        '
        Me.MenuDeConsultasToolStripMenuItem.AutoSize = False
        Me.MenuDeConsultasToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuDeConsultasToolStripMenuItem.Name = "MenuDeConsultasToolStripMenuItem"
        Me.MenuDeConsultasToolStripMenuItem.Size = New System.Drawing.Size(130, 21)
        Me.MenuDeConsultasToolStripMenuItem.Text = "MENU"
        Me.MenuDeConsultasToolStripMenuItem.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'MenuIn2206a
        '
        Me.MenuIn2206a.Name = "MenuIn2206a"
        Me.MenuIn2206a.Size = New System.Drawing.Size(314, 22)
        Me.MenuIn2206a.Text = "Ver Existencia"
        '
        'MenuIn4306a
        '
        Me.MenuIn4306a.Name = "MenuIn4306a"
        Me.MenuIn4306a.Size = New System.Drawing.Size(314, 22)
        Me.MenuIn4306a.Text = "Ver Facturas del Dia"
        '
        'SolicitarMercanciaAOtraAgenciaToolStripMenuItem
        '
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Name = "SolicitarMercanciaAOtraAgenciaToolStripMenuItem"
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.SolicitarMercanciaAOtraAgenciaToolStripMenuItem.Text = "Solicitar Mercancia a otra Agencia"
        '
        'SepararMercanciaASolicitudDelClienteToolStripMenuItem
        '
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Name = "SepararMercanciaASolicitudDelClienteToolStripMenuItem"
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Size = New System.Drawing.Size(314, 22)
        Me.SepararMercanciaASolicitudDelClienteToolStripMenuItem.Text = "Separar Mercancia a solicitud del Cliente"
        '
        'Cc1201a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(861, 301)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Cc1201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1201a"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents BtnCc1106a As System.Windows.Forms.Button
    Friend WithEvents Btn1106 As System.Windows.Forms.Button
    Friend WithEvents BtnDirClt As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnCc1206 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtCodClt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtInicioMes As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents TxtAGENro As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCIANro As System.Windows.Forms.TextBox
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents DtpC12Feh As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BoxNamClt As System.Windows.Forms.ComboBox
    Friend WithEvents MenuDeConsultasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2206a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn4306a As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SolicitarMercanciaAOtraAgenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SepararMercanciaASolicitudDelClienteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
