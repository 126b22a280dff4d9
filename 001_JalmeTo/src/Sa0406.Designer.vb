<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sa0406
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sa0406))
        Me.LblSyst = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DGS04 = New System.Windows.Forms.DataGridView()
        Me.S3Libr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4File = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Dato = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Larg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4PDec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Titu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S4Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblLibr = New System.Windows.Forms.Label()
        Me.TxtS3Libr = New System.Windows.Forms.TextBox()
        Me.TxtS4File = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.RichSQL = New System.Windows.Forms.RichTextBox()
        CType(Me.DGS04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblSyst
        '
        Me.LblSyst.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblSyst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSyst.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblSyst.Location = New System.Drawing.Point(415, 25)
        Me.LblSyst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblSyst.Name = "LblSyst"
        Me.LblSyst.Size = New System.Drawing.Size(123, 44)
        Me.LblSyst.TabIndex = 10
        Me.LblSyst.Text = "MODULO"
        Me.LblSyst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(905, 31)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(66, 38)
        Me.BtnExit.TabIndex = 15
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'DGS04
        '
        Me.DGS04.AllowUserToAddRows = False
        Me.DGS04.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGS04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGS04.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGS04.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGS04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGS04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.S3Libr, Me.S4File, Me.S4Dato, Me.S4Sort, Me.S4Tipo, Me.S4Larg, Me.S4PDec, Me.S4Titu, Me.S4Text, Me.BtnVer})
        Me.DGS04.Location = New System.Drawing.Point(34, 95)
        Me.DGS04.Name = "DGS04"
        Me.DGS04.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS04.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGS04.RowHeadersWidth = 21
        Me.DGS04.Size = New System.Drawing.Size(950, 488)
        Me.DGS04.TabIndex = 0
        '
        'S3Libr
        '
        Me.S3Libr.DataPropertyName = "S3Libr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S3Libr.DefaultCellStyle = DataGridViewCellStyle4
        Me.S3Libr.HeaderText = "Base de Datos"
        Me.S3Libr.Name = "S3Libr"
        Me.S3Libr.ReadOnly = True
        Me.S3Libr.ToolTipText = "Servidor Principal"
        Me.S3Libr.Visible = False
        '
        'S4File
        '
        Me.S4File.DataPropertyName = "S4File"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S4File.DefaultCellStyle = DataGridViewCellStyle5
        Me.S4File.HeaderText = "Tabla"
        Me.S4File.Name = "S4File"
        Me.S4File.ReadOnly = True
        Me.S4File.ToolTipText = "Tabla de Base de Datos"
        '
        'S4Dato
        '
        Me.S4Dato.DataPropertyName = "S4Dato"
        Me.S4Dato.HeaderText = "Columna"
        Me.S4Dato.Name = "S4Dato"
        Me.S4Dato.ReadOnly = True
        Me.S4Dato.ToolTipText = "Dato de la Tabla"
        '
        'S4Sort
        '
        Me.S4Sort.DataPropertyName = "S4Sort"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S4Sort.DefaultCellStyle = DataGridViewCellStyle6
        Me.S4Sort.HeaderText = "Sec."
        Me.S4Sort.Name = "S4Sort"
        Me.S4Sort.ReadOnly = True
        Me.S4Sort.ToolTipText = "Orden dentro de la tabla"
        Me.S4Sort.Width = 30
        '
        'S4Tipo
        '
        Me.S4Tipo.DataPropertyName = "S4Tipo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S4Tipo.DefaultCellStyle = DataGridViewCellStyle7
        Me.S4Tipo.HeaderText = "Tipo"
        Me.S4Tipo.Name = "S4Tipo"
        Me.S4Tipo.ReadOnly = True
        Me.S4Tipo.ToolTipText = "Tipo de Dato"
        Me.S4Tipo.Width = 30
        '
        'S4Larg
        '
        Me.S4Larg.DataPropertyName = "S4Larg"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.S4Larg.DefaultCellStyle = DataGridViewCellStyle8
        Me.S4Larg.HeaderText = "Tam,"
        Me.S4Larg.Name = "S4Larg"
        Me.S4Larg.ReadOnly = True
        Me.S4Larg.ToolTipText = "Tamaño del Dato"
        Me.S4Larg.Width = 40
        '
        'S4PDec
        '
        Me.S4PDec.DataPropertyName = "S4PDec"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S4PDec.DefaultCellStyle = DataGridViewCellStyle9
        Me.S4PDec.HeaderText = "PD"
        Me.S4PDec.Name = "S4PDec"
        Me.S4PDec.ReadOnly = True
        Me.S4PDec.ToolTipText = "Posiciones Decimales"
        Me.S4PDec.Width = 30
        '
        'S4Titu
        '
        Me.S4Titu.DataPropertyName = "S4Titu"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.S4Titu.DefaultCellStyle = DataGridViewCellStyle10
        Me.S4Titu.HeaderText = "Titulo"
        Me.S4Titu.Name = "S4Titu"
        Me.S4Titu.ReadOnly = True
        Me.S4Titu.ToolTipText = "Titulo"
        Me.S4Titu.Width = 120
        '
        'S4Text
        '
        Me.S4Text.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.S4Text.DataPropertyName = "S4Text"
        Me.S4Text.HeaderText = "Descripcion"
        Me.S4Text.Name = "S4Text"
        Me.S4Text.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Sel."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 35
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(37, 24)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 44)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "LanmeDex Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Librerias Asociadas al ERP, Diccionario de Datos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblLibr
        '
        Me.LblLibr.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblLibr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblLibr.Location = New System.Drawing.Point(546, 25)
        Me.LblLibr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblLibr.Name = "LblLibr"
        Me.LblLibr.Size = New System.Drawing.Size(123, 26)
        Me.LblLibr.TabIndex = 11
        Me.LblLibr.Text = "LIBRERIA"
        Me.LblLibr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtS3Libr
        '
        Me.TxtS3Libr.Location = New System.Drawing.Point(546, 49)
        Me.TxtS3Libr.MaxLength = 13
        Me.TxtS3Libr.Name = "TxtS3Libr"
        Me.TxtS3Libr.ReadOnly = True
        Me.TxtS3Libr.Size = New System.Drawing.Size(123, 20)
        Me.TxtS3Libr.TabIndex = 255
        Me.TxtS3Libr.TabStop = False
        Me.TxtS3Libr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtS4File
        '
        Me.TxtS4File.Location = New System.Drawing.Point(56, 73)
        Me.TxtS4File.MaxLength = 13
        Me.TxtS4File.Name = "TxtS4File"
        Me.TxtS4File.Size = New System.Drawing.Size(100, 20)
        Me.TxtS4File.TabIndex = 1
        Me.TxtS4File.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(823, 31)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(66, 38)
        Me.BtnEnter.TabIndex = 14
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'RichSQL
        '
        Me.RichSQL.Location = New System.Drawing.Point(34, 598)
        Me.RichSQL.MaxLength = 3000
        Me.RichSQL.Name = "RichSQL"
        Me.RichSQL.Size = New System.Drawing.Size(950, 51)
        Me.RichSQL.TabIndex = 256
        Me.RichSQL.Text = ""
        '
        'Sa0406
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1014, 661)
        Me.Controls.Add(Me.RichSQL)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtS4File)
        Me.Controls.Add(Me.TxtS3Libr)
        Me.Controls.Add(Me.LblLibr)
        Me.Controls.Add(Me.LblSyst)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.DGS04)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sa0406"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sa0406"
        CType(Me.DGS04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblSyst As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents DGS04 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents LblLibr As Label
    Friend WithEvents TxtS3Libr As TextBox
    Friend WithEvents TxtS4File As TextBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents S3Libr As DataGridViewTextBoxColumn
    Friend WithEvents S4File As DataGridViewTextBoxColumn
    Friend WithEvents S4Dato As DataGridViewTextBoxColumn
    Friend WithEvents S4Sort As DataGridViewTextBoxColumn
    Friend WithEvents S4Tipo As DataGridViewTextBoxColumn
    Friend WithEvents S4Larg As DataGridViewTextBoxColumn
    Friend WithEvents S4PDec As DataGridViewTextBoxColumn
    Friend WithEvents S4Titu As DataGridViewTextBoxColumn
    Friend WithEvents S4Text As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents RichSQL As RichTextBox
End Class
