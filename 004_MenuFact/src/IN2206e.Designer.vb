<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2206e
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2206e))
        Me.LblCia = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Btn_Reparar = New System.Windows.Forms.Button()
        Me.DGInv22 = New System.Windows.Forms.DataGridView()
        Me.I32Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGInv22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCia.Location = New System.Drawing.Point(27, 26)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(711, 52)
        Me.LblCia.TabIndex = 133
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(935, 26)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(101, 52)
        Me.BtnSalir.TabIndex = 134
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Btn_Reparar
        '
        Me.Btn_Reparar.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Btn_Reparar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Reparar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Reparar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Btn_Reparar.Location = New System.Drawing.Point(807, 26)
        Me.Btn_Reparar.Margin = New System.Windows.Forms.Padding(4)
        Me.Btn_Reparar.Name = "Btn_Reparar"
        Me.Btn_Reparar.Size = New System.Drawing.Size(119, 52)
        Me.Btn_Reparar.TabIndex = 135
        Me.Btn_Reparar.Text = "REPARAR"
        Me.Btn_Reparar.UseVisualStyleBackColor = False
        '
        'DGInv22
        '
        Me.DGInv22.AllowUserToAddRows = False
        Me.DGInv22.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv22.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGInv22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I32Cia, Me.I32Tip, Me.I32Cod, Me.I32Prv, Me.I32Age, Me.I21Fab, Me.I21Nam})
        Me.DGInv22.Location = New System.Drawing.Point(27, 90)
        Me.DGInv22.Margin = New System.Windows.Forms.Padding(4)
        Me.DGInv22.Name = "DGInv22"
        Me.DGInv22.ReadOnly = True
        Me.DGInv22.Size = New System.Drawing.Size(1009, 450)
        Me.DGInv22.TabIndex = 136
        '
        'I32Cia
        '
        Me.I32Cia.DataPropertyName = "I32Cia"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Cia.DefaultCellStyle = DataGridViewCellStyle8
        Me.I32Cia.HeaderText = "Cia."
        Me.I32Cia.Name = "I32Cia"
        Me.I32Cia.ReadOnly = True
        Me.I32Cia.Width = 60
        '
        'I32Tip
        '
        Me.I32Tip.DataPropertyName = "I32Tip"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Tip.DefaultCellStyle = DataGridViewCellStyle9
        Me.I32Tip.HeaderText = "Tipo"
        Me.I32Tip.Name = "I32Tip"
        Me.I32Tip.ReadOnly = True
        Me.I32Tip.ToolTipText = "Tipo de Producto"
        Me.I32Tip.Width = 60
        '
        'I32Cod
        '
        Me.I32Cod.DataPropertyName = "I32Cod"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Cod.DefaultCellStyle = DataGridViewCellStyle10
        Me.I32Cod.HeaderText = "Codigo"
        Me.I32Cod.Name = "I32Cod"
        Me.I32Cod.ReadOnly = True
        Me.I32Cod.Width = 80
        '
        'I32Prv
        '
        Me.I32Prv.DataPropertyName = "I32Prv"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Prv.DefaultCellStyle = DataGridViewCellStyle11
        Me.I32Prv.HeaderText = "Prov."
        Me.I32Prv.Name = "I32Prv"
        Me.I32Prv.ReadOnly = True
        Me.I32Prv.Width = 80
        '
        'I32Age
        '
        Me.I32Age.DataPropertyName = "I32Age"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Age.DefaultCellStyle = DataGridViewCellStyle12
        Me.I32Age.HeaderText = "Age."
        Me.I32Age.Name = "I32Age"
        Me.I32Age.ReadOnly = True
        Me.I32Age.Width = 60
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21Fab.HeaderText = "Cod.Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.Width = 90
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'IN2206e
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1067, 554)
        Me.Controls.Add(Me.DGInv22)
        Me.Controls.Add(Me.Btn_Reparar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IN2206e"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2206e"
        CType(Me.DGInv22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Btn_Reparar As System.Windows.Forms.Button
    Friend WithEvents DGInv22 As System.Windows.Forms.DataGridView
    Friend WithEvents I32Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
