<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1201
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1201))
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnCc1106a = New System.Windows.Forms.Button()
        Me.BtnCc1406 = New System.Windows.Forms.Button()
        Me.BtnCc1506 = New System.Windows.Forms.Button()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnDirClt = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnDirAge = New System.Windows.Forms.Button()
        Me.TxtTasaDia = New System.Windows.Forms.TextBox()
        Me.BoxNamClt = New System.Windows.Forms.ComboBox()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.TxtInicioMes = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.DtpC12Femi = New System.Windows.Forms.DateTimePicker()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(35, 341)
        Me.LblMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(1029, 25)
        Me.LblMsg.TabIndex = 124
        Me.LblMsg.Text = "Registro de Cobranza"
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(912, 29)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(149, 105)
        Me.PictureBox1.TabIndex = 123
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.BtnCc1106a)
        Me.Panel2.Controls.Add(Me.BtnCc1406)
        Me.Panel2.Controls.Add(Me.BtnCc1506)
        Me.Panel2.Location = New System.Drawing.Point(35, 29)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(277, 308)
        Me.Panel2.TabIndex = 121
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 11)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 28)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "MENU"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCc1106a
        '
        Me.BtnCc1106a.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCc1106a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1106a.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1106a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc1106a.Location = New System.Drawing.Point(20, 156)
        Me.BtnCc1106a.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCc1106a.Name = "BtnCc1106a"
        Me.BtnCc1106a.Size = New System.Drawing.Size(240, 43)
        Me.BtnCc1106a.TabIndex = 13
        Me.BtnCc1106a.Text = "Ver Saldo de Clientes"
        Me.BtnCc1106a.UseVisualStyleBackColor = False
        '
        'BtnCc1406
        '
        Me.BtnCc1406.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCc1406.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1406.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc1406.Location = New System.Drawing.Point(20, 56)
        Me.BtnCc1406.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCc1406.Name = "BtnCc1406"
        Me.BtnCc1406.Size = New System.Drawing.Size(240, 43)
        Me.BtnCc1406.TabIndex = 3
        Me.BtnCc1406.Text = "Ver Facturas en Proceso"
        Me.BtnCc1406.UseVisualStyleBackColor = False
        '
        'BtnCc1506
        '
        Me.BtnCc1506.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnCc1506.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1506.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1506.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc1506.Location = New System.Drawing.Point(20, 106)
        Me.BtnCc1506.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnCc1506.Name = "BtnCc1506"
        Me.BtnCc1506.Size = New System.Drawing.Size(240, 43)
        Me.BtnCc1506.TabIndex = 1
        Me.BtnCc1506.Text = "Ver Cobranza en Proceso"
        Me.BtnCc1506.UseVisualStyleBackColor = False
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(478, 129)
        Me.BtnRefresh.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(110, 43)
        Me.BtnRefresh.TabIndex = 116
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnDirClt
        '
        Me.BtnDirClt.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnDirClt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDirClt.Location = New System.Drawing.Point(16, 74)
        Me.BtnDirClt.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnDirClt.Name = "BtnDirClt"
        Me.BtnDirClt.Size = New System.Drawing.Size(120, 30)
        Me.BtnDirClt.TabIndex = 2
        Me.BtnDirClt.Text = "CLIENTE"
        Me.BtnDirClt.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(616, 129)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(110, 43)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Navy
        Me.LblTitulo.Location = New System.Drawing.Point(317, 29)
        Me.LblTitulo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(590, 68)
        Me.LblTitulo.TabIndex = 122
        Me.LblTitulo.Text = "Registro de Cobranza"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnDirAge)
        Me.Panel1.Controls.Add(Me.TxtTasaDia)
        Me.Panel1.Controls.Add(Me.BoxNamClt)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtCodClt)
        Me.Panel1.Controls.Add(Me.BtnDirClt)
        Me.Panel1.Controls.Add(Me.TxtInicioMes)
        Me.Panel1.Controls.Add(Me.LblAgeNam)
        Me.Panel1.Controls.Add(Me.DtpC12Femi)
        Me.Panel1.Location = New System.Drawing.Point(317, 138)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(747, 198)
        Me.Panel1.TabIndex = 120
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button1.Location = New System.Drawing.Point(16, 42)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 30)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "FECHA"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'BtnDirAge
        '
        Me.BtnDirAge.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnDirAge.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDirAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAge.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDirAge.Location = New System.Drawing.Point(16, 10)
        Me.BtnDirAge.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnDirAge.Name = "BtnDirAge"
        Me.BtnDirAge.Size = New System.Drawing.Size(120, 30)
        Me.BtnDirAge.TabIndex = 119
        Me.BtnDirAge.Text = "AGENCIA"
        Me.BtnDirAge.UseVisualStyleBackColor = False
        '
        'TxtTasaDia
        '
        Me.TxtTasaDia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtTasaDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTasaDia.Location = New System.Drawing.Point(516, 47)
        Me.TxtTasaDia.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtTasaDia.Name = "TxtTasaDia"
        Me.TxtTasaDia.ReadOnly = True
        Me.TxtTasaDia.Size = New System.Drawing.Size(210, 20)
        Me.TxtTasaDia.TabIndex = 118
        Me.TxtTasaDia.TabStop = False
        Me.TxtTasaDia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxNamClt
        '
        Me.BoxNamClt.AllowDrop = True
        Me.BoxNamClt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamClt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamClt.DisplayMember = "C01NamCod"
        Me.BoxNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamClt.FormattingEnabled = True
        Me.BoxNamClt.Location = New System.Drawing.Point(139, 79)
        Me.BoxNamClt.Margin = New System.Windows.Forms.Padding(4)
        Me.BoxNamClt.Name = "BoxNamClt"
        Me.BoxNamClt.Size = New System.Drawing.Size(487, 24)
        Me.BoxNamClt.TabIndex = 2
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.Location = New System.Drawing.Point(630, 79)
        Me.TxtCodClt.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(96, 26)
        Me.TxtCodClt.TabIndex = 3
        Me.TxtCodClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtInicioMes
        '
        Me.TxtInicioMes.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtInicioMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInicioMes.Location = New System.Drawing.Point(290, 47)
        Me.TxtInicioMes.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtInicioMes.Name = "TxtInicioMes"
        Me.TxtInicioMes.ReadOnly = True
        Me.TxtInicioMes.Size = New System.Drawing.Size(218, 20)
        Me.TxtInicioMes.TabIndex = 99
        Me.TxtInicioMes.TabStop = False
        Me.TxtInicioMes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(143, 16)
        Me.LblAgeNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(583, 16)
        Me.LblAgeNam.TabIndex = 83
        Me.LblAgeNam.Text = "Suc."
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DtpC12Femi
        '
        Me.DtpC12Femi.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpC12Femi.CustomFormat = "dd-MMM-yyyy"
        Me.DtpC12Femi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpC12Femi.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpC12Femi.Location = New System.Drawing.Point(139, 47)
        Me.DtpC12Femi.Margin = New System.Windows.Forms.Padding(4)
        Me.DtpC12Femi.MaxDate = New Date(2014, 12, 31, 0, 0, 0, 0)
        Me.DtpC12Femi.MinDate = New Date(2012, 1, 1, 23, 59, 0, 0)
        Me.DtpC12Femi.Name = "DtpC12Femi"
        Me.DtpC12Femi.Size = New System.Drawing.Size(143, 22)
        Me.DtpC12Femi.TabIndex = 1
        Me.DtpC12Femi.Value = New Date(2012, 11, 1, 0, 0, 0, 0)
        '
        'LblCiaNam
        '
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.Color.Navy
        Me.LblCiaNam.Location = New System.Drawing.Point(317, 95)
        Me.LblCiaNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(590, 40)
        Me.LblCiaNam.TabIndex = 82
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CC1201
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1088, 394)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 40)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "CC1201"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CC1201"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblMsg As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents BtnCc1106a As Button
    Friend WithEvents BtnCc1406 As Button
    Friend WithEvents BtnDirClt As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnCc1506 As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BoxNamClt As ComboBox
    Friend WithEvents TxtCodClt As TextBox
    Friend WithEvents TxtInicioMes As TextBox
    Friend WithEvents LblAgeNam As Label
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents DtpC12Femi As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtTasaDia As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents BtnDirAge As Button
End Class
