<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DI0201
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DI0201))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.LblNAMCIA = New System.Windows.Forms.Label()
        Me.LblOperNam = New System.Windows.Forms.Label()
        Me.TxtD02CIA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGDiv02 = New System.Windows.Forms.DataGridView()
        Me.D01Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Chk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.DGDiv02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.Info
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(73, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(693, 18)
        Me.Label7.TabIndex = 133
        Me.Label7.Text = "Esta es una lista de TODAS las  Divisiónes.  Marque las que desea para  esta Comp" &
    "añia "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(158, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(608, 111)
        Me.Label6.TabIndex = 131
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(113, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = " Nota: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(670, 505)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(96, 26)
        Me.BtnSalir.TabIndex = 124
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(551, 505)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(96, 26)
        Me.BtnModificar.TabIndex = 122
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'LblNAMCIA
        '
        Me.LblNAMCIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNAMCIA.AutoSize = True
        Me.LblNAMCIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNAMCIA.ForeColor = System.Drawing.Color.Black
        Me.LblNAMCIA.Location = New System.Drawing.Point(254, 85)
        Me.LblNAMCIA.Name = "LblNAMCIA"
        Me.LblNAMCIA.Size = New System.Drawing.Size(17, 16)
        Me.LblNAMCIA.TabIndex = 117
        Me.LblNAMCIA.Text = "- "
        Me.LblNAMCIA.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblOperNam
        '
        Me.LblOperNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblOperNam.AutoSize = True
        Me.LblOperNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperNam.ForeColor = System.Drawing.Color.DarkRed
        Me.LblOperNam.Location = New System.Drawing.Point(254, 61)
        Me.LblOperNam.Name = "LblOperNam"
        Me.LblOperNam.Size = New System.Drawing.Size(70, 16)
        Me.LblOperNam.TabIndex = 115
        Me.LblOperNam.Text = "Usuario: "
        '
        'TxtD02CIA
        '
        Me.TxtD02CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtD02CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtD02CIA.Location = New System.Drawing.Point(214, 85)
        Me.TxtD02CIA.Name = "TxtD02CIA"
        Me.TxtD02CIA.ReadOnly = True
        Me.TxtD02CIA.Size = New System.Drawing.Size(32, 20)
        Me.TxtD02CIA.TabIndex = 113
        Me.TxtD02CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(113, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 16)
        Me.Label3.TabIndex = 116
        Me.Label3.Text = "Compañía :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Olive
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(70, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(696, 24)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Mantenimiento:  Divisiones para cada Compañia "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGDiv02
        '
        Me.DGDiv02.AllowUserToAddRows = False
        Me.DGDiv02.AllowUserToDeleteRows = False
        Me.DGDiv02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGDiv02.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGDiv02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGDiv02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGDiv02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.D01Nro, Me.D01Nam, Me.D01Cia, Me.D01Chk})
        Me.DGDiv02.Location = New System.Drawing.Point(73, 247)
        Me.DGDiv02.Name = "DGDiv02"
        Me.DGDiv02.Size = New System.Drawing.Size(693, 237)
        Me.DGDiv02.TabIndex = 134
        '
        'D01Nro
        '
        Me.D01Nro.DataPropertyName = "D01Nro"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01Nro.DefaultCellStyle = DataGridViewCellStyle12
        Me.D01Nro.HeaderText = "Division"
        Me.D01Nro.Name = "D01Nro"
        Me.D01Nro.ReadOnly = True
        Me.D01Nro.Width = 80
        '
        'D01Nam
        '
        Me.D01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D01Nam.DataPropertyName = "D01Nam"
        Me.D01Nam.HeaderText = "Descripcion de la Division"
        Me.D01Nam.Name = "D01Nam"
        Me.D01Nam.ReadOnly = True
        '
        'D01Cia
        '
        Me.D01Cia.DataPropertyName = "D01Cia"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01Cia.DefaultCellStyle = DataGridViewCellStyle13
        Me.D01Cia.HeaderText = "Asignada"
        Me.D01Cia.Name = "D01Cia"
        Me.D01Cia.ReadOnly = True
        '
        'D01Chk
        '
        Me.D01Chk.DataPropertyName = "D01Chk"
        Me.D01Chk.HeaderText = "Chk"
        Me.D01Chk.Name = "D01Chk"
        Me.D01Chk.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.D01Chk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DI0201
        '
        Me.AcceptButton = Me.BtnModificar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(836, 562)
        Me.Controls.Add(Me.DGDiv02)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.LblNAMCIA)
        Me.Controls.Add(Me.LblOperNam)
        Me.Controls.Add(Me.TxtD02CIA)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "DI0201"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DI0201 - (Sagu)"
        CType(Me.DGDiv02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnModificar As Button
    Friend WithEvents LblNAMCIA As Label
    Friend WithEvents LblOperNam As Label
    Friend WithEvents TxtD02CIA As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DGDiv02 As DataGridView
    Friend WithEvents D01Nro As DataGridViewTextBoxColumn
    Friend WithEvents D01Nam As DataGridViewTextBoxColumn
    Friend WithEvents D01Cia As DataGridViewTextBoxColumn
    Friend WithEvents D01Chk As DataGridViewCheckBoxColumn
End Class
