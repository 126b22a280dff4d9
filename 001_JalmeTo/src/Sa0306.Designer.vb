<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sa0306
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sa0306))
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DGS03 = New System.Windows.Forms.DataGridView()
        Me.S3Libr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S3File = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S3Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S3Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblSyst = New System.Windows.Forms.Label()
        Me.LblTablas = New System.Windows.Forms.Label()
        Me.TxtTabla = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        CType(Me.DGS03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackgroundImage = Global.JalmeTo.My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(748, 31)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(60, 38)
        Me.BtnExit.TabIndex = 10
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'DGS03
        '
        Me.DGS03.AllowUserToAddRows = False
        Me.DGS03.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        Me.DGS03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGS03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGS03.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGS03.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS03.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGS03.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGS03.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.S3Libr, Me.S3File, Me.S3Text, Me.S3Date, Me.BtnVer})
        Me.DGS03.Location = New System.Drawing.Point(33, 79)
        Me.DGS03.Name = "DGS03"
        Me.DGS03.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS03.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGS03.RowHeadersWidth = 21
        Me.DGS03.Size = New System.Drawing.Size(775, 549)
        Me.DGS03.TabIndex = 0
        '
        'S3Libr
        '
        Me.S3Libr.DataPropertyName = "S3Libr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S3Libr.DefaultCellStyle = DataGridViewCellStyle3
        Me.S3Libr.HeaderText = "Base de Datos"
        Me.S3Libr.Name = "S3Libr"
        Me.S3Libr.ReadOnly = True
        Me.S3Libr.ToolTipText = "Servidor Principal"
        Me.S3Libr.Width = 110
        '
        'S3File
        '
        Me.S3File.DataPropertyName = "S3File"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.S3File.DefaultCellStyle = DataGridViewCellStyle4
        Me.S3File.HeaderText = "Tabla"
        Me.S3File.Name = "S3File"
        Me.S3File.ReadOnly = True
        Me.S3File.ToolTipText = "Tabla de Base de Datos"
        '
        'S3Text
        '
        Me.S3Text.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.S3Text.DataPropertyName = "S3Text"
        Me.S3Text.HeaderText = "Descripcion"
        Me.S3Text.Name = "S3Text"
        Me.S3Text.ReadOnly = True
        '
        'S3Date
        '
        Me.S3Date.DataPropertyName = "S3Date"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S3Date.DefaultCellStyle = DataGridViewCellStyle5
        Me.S3Date.HeaderText = "Fecha"
        Me.S3Date.Name = "S3Date"
        Me.S3Date.ReadOnly = True
        Me.S3Date.Width = 80
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Campos"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 80
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(33, 31)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 44)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "LanmeDex Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Librerias y " & _
    "su Contenido. Tablas Asociadas"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSyst
        '
        Me.LblSyst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSyst.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblSyst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSyst.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblSyst.Location = New System.Drawing.Point(411, 32)
        Me.LblSyst.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblSyst.Name = "LblSyst"
        Me.LblSyst.Size = New System.Drawing.Size(123, 44)
        Me.LblSyst.TabIndex = 6
        Me.LblSyst.Text = "MODULO"
        Me.LblSyst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTablas
        '
        Me.LblTablas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTablas.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTablas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTablas.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTablas.Location = New System.Drawing.Point(542, 32)
        Me.LblTablas.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTablas.Name = "LblTablas"
        Me.LblTablas.Size = New System.Drawing.Size(123, 24)
        Me.LblTablas.TabIndex = 7
        Me.LblTablas.Text = "TABLA"
        Me.LblTablas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTabla
        '
        Me.TxtTabla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTabla.Location = New System.Drawing.Point(544, 57)
        Me.TxtTabla.MaxLength = 12
        Me.TxtTabla.Name = "TxtTabla"
        Me.TxtTabla.Size = New System.Drawing.Size(122, 20)
        Me.TxtTabla.TabIndex = 1
        Me.TxtTabla.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackgroundImage = Global.JalmeTo.My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(678, 31)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 38)
        Me.BtnEnter.TabIndex = 9
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'Sa0306
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(838, 657)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtTabla)
        Me.Controls.Add(Me.LblTablas)
        Me.Controls.Add(Me.LblSyst)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.DGS03)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sa0306"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sa0306"
        CType(Me.DGS03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnExit As Button
    Friend WithEvents DGS03 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents LblSyst As Label
    Friend WithEvents S3Libr As DataGridViewTextBoxColumn
    Friend WithEvents S3File As DataGridViewTextBoxColumn
    Friend WithEvents S3Text As DataGridViewTextBoxColumn
    Friend WithEvents S3Date As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents LblTablas As Label
    Friend WithEvents TxtTabla As TextBox
    Friend WithEvents BtnEnter As Button
End Class
