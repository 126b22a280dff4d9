<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Sa0201
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sa0201))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGS02 = New System.Windows.Forms.DataGridView()
        Me.S2Syst = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S2Libr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S2Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnExit = New System.Windows.Forms.Button()
        CType(Me.DGS02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(38, 33)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 44)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "LanmeDex Software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Libreri" &
    "as Asociadas al ERP, Diccionario de Datos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGS02
        '
        Me.DGS02.AllowUserToAddRows = False
        Me.DGS02.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGS02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGS02.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGS02.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGS02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGS02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.S2Syst, Me.S2Libr, Me.S2Text, Me.BtnVer})
        Me.DGS02.Location = New System.Drawing.Point(41, 81)
        Me.DGS02.Name = "DGS02"
        Me.DGS02.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGS02.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGS02.RowHeadersWidth = 21
        Me.DGS02.Size = New System.Drawing.Size(689, 281)
        Me.DGS02.TabIndex = 1
        '
        'S2Syst
        '
        Me.S2Syst.DataPropertyName = "S2Syst"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S2Syst.DefaultCellStyle = DataGridViewCellStyle4
        Me.S2Syst.HeaderText = "Modulo"
        Me.S2Syst.Name = "S2Syst"
        Me.S2Syst.ReadOnly = True
        Me.S2Syst.ToolTipText = "Sistema o Modulo"
        Me.S2Syst.Width = 80
        '
        'S2Libr
        '
        Me.S2Libr.DataPropertyName = "S2Libr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.S2Libr.DefaultCellStyle = DataGridViewCellStyle5
        Me.S2Libr.HeaderText = "Base de Datos"
        Me.S2Libr.Name = "S2Libr"
        Me.S2Libr.ReadOnly = True
        Me.S2Libr.ToolTipText = "Servidor Principal"
        Me.S2Libr.Width = 130
        '
        'S2Text
        '
        Me.S2Text.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.S2Text.DataPropertyName = "S2Text"
        Me.S2Text.HeaderText = "Descripcion"
        Me.S2Text.Name = "S2Text"
        Me.S2Text.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Tablas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 80
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(664, 33)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(66, 38)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'Sa0201
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(769, 385)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.DGS02)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Sa0201"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sa0201"
        CType(Me.DGS02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents DGS02 As DataGridView
    Friend WithEvents BtnExit As Button
    Friend WithEvents S2Syst As DataGridViewTextBoxColumn
    Friend WithEvents S2Libr As DataGridViewTextBoxColumn
    Friend WithEvents S2Text As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
