<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1006a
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
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dg10 = New System.Windows.Forms.DataGridView()
        Me.I10TIP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10IVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10DC1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10DC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10DC3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10SEQ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10FXU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnComm = New System.Windows.Forms.Button()
        CType(Me.Dg10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(778, 25)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 40)
        Me.BtnSalir.TabIndex = 18
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(44, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(600, 40)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Tipos de Productos (Clasificacion Nivel: 1)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dg10
        '
        Me.Dg10.AllowUserToAddRows = False
        Me.Dg10.AllowUserToDeleteRows = False
        Me.Dg10.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I10TIP, Me.I10NAM, Me.I10IVA, Me.I10DC1, Me.I10DC2, Me.I10DC3, Me.I10SEQ, Me.I10FXU, Me.BtnSel})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg10.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dg10.Location = New System.Drawing.Point(31, 74)
        Me.Dg10.Name = "Dg10"
        Me.Dg10.ReadOnly = True
        Me.Dg10.RowHeadersWidth = 21
        Me.Dg10.Size = New System.Drawing.Size(822, 307)
        Me.Dg10.TabIndex = 19
        '
        'I10TIP
        '
        Me.I10TIP.DataPropertyName = "I10TIP"
        Me.I10TIP.HeaderText = "Tipo"
        Me.I10TIP.Name = "I10TIP"
        Me.I10TIP.ReadOnly = True
        Me.I10TIP.Width = 40
        '
        'I10NAM
        '
        Me.I10NAM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I10NAM.DataPropertyName = "I10NAM"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10NAM.DefaultCellStyle = DataGridViewCellStyle3
        Me.I10NAM.HeaderText = "Descripcion"
        Me.I10NAM.Name = "I10NAM"
        Me.I10NAM.ReadOnly = True
        '
        'I10IVA
        '
        Me.I10IVA.DataPropertyName = "I10IVA"
        Me.I10IVA.HeaderText = "%   I.V.A."
        Me.I10IVA.Name = "I10IVA"
        Me.I10IVA.ReadOnly = True
        Me.I10IVA.Width = 70
        '
        'I10DC1
        '
        Me.I10DC1.DataPropertyName = "I10DC1"
        Me.I10DC1.HeaderText = "% Dcto.1"
        Me.I10DC1.Name = "I10DC1"
        Me.I10DC1.ReadOnly = True
        Me.I10DC1.Width = 70
        '
        'I10DC2
        '
        Me.I10DC2.DataPropertyName = "I10DC2"
        Me.I10DC2.HeaderText = "% Dcto.2"
        Me.I10DC2.Name = "I10DC2"
        Me.I10DC2.ReadOnly = True
        Me.I10DC2.Width = 70
        '
        'I10DC3
        '
        Me.I10DC3.DataPropertyName = "I10DC3"
        Me.I10DC3.HeaderText = "% Dcto.3"
        Me.I10DC3.Name = "I10DC3"
        Me.I10DC3.ReadOnly = True
        Me.I10DC3.Width = 70
        '
        'I10SEQ
        '
        Me.I10SEQ.DataPropertyName = "I10SEQ"
        Me.I10SEQ.HeaderText = "Usa: Medida"
        Me.I10SEQ.Name = "I10SEQ"
        Me.I10SEQ.ReadOnly = True
        Me.I10SEQ.ToolTipText = "Tiene unidades de Medidas ?"
        Me.I10SEQ.Width = 70
        '
        'I10FXU
        '
        Me.I10FXU.DataPropertyName = "I10FXU"
        Me.I10FXU.HeaderText = "Usa: Fraccion"
        Me.I10FXU.Name = "I10FXU"
        Me.I10FXU.ReadOnly = True
        Me.I10FXU.ToolTipText = "Producto contiene Fracciones ?"
        Me.I10FXU.Width = 70
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'BtnComm
        '
        Me.BtnComm.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnComm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComm.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnComm.Location = New System.Drawing.Point(650, 25)
        Me.BtnComm.Name = "BtnComm"
        Me.BtnComm.Size = New System.Drawing.Size(122, 40)
        Me.BtnComm.TabIndex = 20
        Me.BtnComm.Text = "Ver Commodities"
        Me.BtnComm.UseVisualStyleBackColor = False
        '
        'IN1006a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(874, 400)
        Me.Controls.Add(Me.BtnComm)
        Me.Controls.Add(Me.Dg10)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "IN1006a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1006 - (OBTARIX) Facturacion e Inventario de Productos"
        Me.TopMost = True
        CType(Me.Dg10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Dg10 As DataGridView
    Friend WithEvents I10TIP As DataGridViewTextBoxColumn
    Friend WithEvents I10NAM As DataGridViewTextBoxColumn
    Friend WithEvents I10IVA As DataGridViewTextBoxColumn
    Friend WithEvents I10DC1 As DataGridViewTextBoxColumn
    Friend WithEvents I10DC2 As DataGridViewTextBoxColumn
    Friend WithEvents I10DC3 As DataGridViewTextBoxColumn
    Friend WithEvents I10SEQ As DataGridViewTextBoxColumn
    Friend WithEvents I10FXU As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents BtnComm As Button
End Class
