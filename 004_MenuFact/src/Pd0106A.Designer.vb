<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pd0106a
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGPds04 = New System.Windows.Forms.DataGridView()
        Me.P01TIP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01SYS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGPds04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(43, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(367, 21)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Consulta: Tipo de Papel de Seguridad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Maroon
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(504, 36)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 28)
        Me.BtnSalir.TabIndex = 21
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGPds04
        '
        Me.DGPds04.AllowUserToAddRows = False
        Me.DGPds04.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGPds04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGPds04.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPds04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGPds04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPds04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P01TIP, Me.P01NAM, Me.P01SYS})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGPds04.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGPds04.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.DGPds04.Location = New System.Drawing.Point(43, 69)
        Me.DGPds04.Name = "DGPds04"
        Me.DGPds04.ReadOnly = True
        Me.DGPds04.Size = New System.Drawing.Size(536, 185)
        Me.DGPds04.TabIndex = 22
        '
        'P01TIP
        '
        Me.P01TIP.DataPropertyName = "P01TIP"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01TIP.DefaultCellStyle = DataGridViewCellStyle4
        Me.P01TIP.HeaderText = "Tipo"
        Me.P01TIP.Name = "P01TIP"
        Me.P01TIP.ReadOnly = True
        Me.P01TIP.Width = 40
        '
        'P01NAM
        '
        Me.P01NAM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P01NAM.DataPropertyName = "P01NAM"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P01NAM.DefaultCellStyle = DataGridViewCellStyle5
        Me.P01NAM.HeaderText = "Descripcion"
        Me.P01NAM.Name = "P01NAM"
        Me.P01NAM.ReadOnly = True
        '
        'P01SYS
        '
        Me.P01SYS.DataPropertyName = "P01SYS"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P01SYS.DefaultCellStyle = DataGridViewCellStyle6
        Me.P01SYS.HeaderText = "Sistema"
        Me.P01SYS.Name = "P01SYS"
        Me.P01SYS.ReadOnly = True
        '
        'Pd0106a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(625, 294)
        Me.Controls.Add(Me.DGPds04)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Pd0106a"
        Me.Text = "Pd0106a"
        CType(Me.DGPds04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DGPds04 As System.Windows.Forms.DataGridView
    Friend WithEvents P01TIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P01NAM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P01SYS As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
