<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In0506a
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGInv05 = New System.Windows.Forms.DataGridView()
        Me.BoxDOC = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.I05Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Niv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Trx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Sig = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGInv05
        '
        Me.DGInv05.AllowUserToAddRows = False
        Me.DGInv05.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGInv05.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DGInv05.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv05.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DGInv05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I05Trn, Me.I05Nom, Me.I05Abr, Me.I05Niv, Me.I05Trx, Me.I05Sig, Me.I05Doc, Me.I05Que, Me.BtnSel})
        Me.DGInv05.Location = New System.Drawing.Point(24, 87)
        Me.DGInv05.Name = "DGInv05"
        Me.DGInv05.ReadOnly = True
        Me.DGInv05.RowHeadersWidth = 20
        Me.DGInv05.Size = New System.Drawing.Size(694, 354)
        Me.DGInv05.TabIndex = 53
        '
        'BoxDOC
        '
        Me.BoxDOC.AutoCompleteCustomSource.AddRange(New String() {"0 - Todos", "1 - N/D y N/Cr", "2 - Cobranza"})
        Me.BoxDOC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxDOC.Items.AddRange(New Object() {"0 - Todos", "1 - Inventario", "2 - Facturacion", "3 - Notas de Db.", "4 - Notas de Cr.", "6 - Cobranza"})
        Me.BoxDOC.Location = New System.Drawing.Point(49, 57)
        Me.BoxDOC.MaxDropDownItems = 4
        Me.BoxDOC.Name = "BoxDOC"
        Me.BoxDOC.Size = New System.Drawing.Size(182, 21)
        Me.BoxDOC.TabIndex = 54
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(24, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(694, 25)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Directorio de Transacciones y Operaciones"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.DarkBlue
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(546, 49)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(83, 33)
        Me.BtnEnter.TabIndex = 57
        Me.BtnEnter.Text = "Refresh"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(358, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Registros: "
        '
        'TxtCanReg
        '
        Me.TxtCanReg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.Location = New System.Drawing.Point(424, 58)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(46, 22)
        Me.TxtCanReg.TabIndex = 59
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.DarkBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(635, 49)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(83, 33)
        Me.BtnSalir.TabIndex = 58
        Me.BtnSalir.Text = "Exit"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'I05Trn
        '
        Me.I05Trn.DataPropertyName = "I05Trn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Trn.DefaultCellStyle = DataGridViewCellStyle9
        Me.I05Trn.HeaderText = "Code"
        Me.I05Trn.Name = "I05Trn"
        Me.I05Trn.ReadOnly = True
        Me.I05Trn.Width = 50
        '
        'I05Nom
        '
        Me.I05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Long Description"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        '
        'I05Abr
        '
        Me.I05Abr.DataPropertyName = "I05Abr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Abr.DefaultCellStyle = DataGridViewCellStyle10
        Me.I05Abr.HeaderText = "Short"
        Me.I05Abr.Name = "I05Abr"
        Me.I05Abr.ReadOnly = True
        Me.I05Abr.Width = 60
        '
        'I05Niv
        '
        Me.I05Niv.DataPropertyName = "I05Niv"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Niv.DefaultCellStyle = DataGridViewCellStyle11
        Me.I05Niv.HeaderText = "Niv"
        Me.I05Niv.Name = "I05Niv"
        Me.I05Niv.ReadOnly = True
        Me.I05Niv.Visible = False
        Me.I05Niv.Width = 35
        '
        'I05Trx
        '
        Me.I05Trx.DataPropertyName = "I05Trx"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Trx.DefaultCellStyle = DataGridViewCellStyle12
        Me.I05Trx.HeaderText = "Trn."
        Me.I05Trx.Name = "I05Trx"
        Me.I05Trx.ReadOnly = True
        Me.I05Trx.ToolTipText = "Reverse / Oposite"
        Me.I05Trx.Width = 35
        '
        'I05Sig
        '
        Me.I05Sig.DataPropertyName = "I05Sig"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Sig.DefaultCellStyle = DataGridViewCellStyle13
        Me.I05Sig.HeaderText = "Sig."
        Me.I05Sig.Name = "I05Sig"
        Me.I05Sig.ReadOnly = True
        Me.I05Sig.ToolTipText = "Signo Contable"
        Me.I05Sig.Width = 35
        '
        'I05Doc
        '
        Me.I05Doc.DataPropertyName = "I05Doc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Doc.DefaultCellStyle = DataGridViewCellStyle14
        Me.I05Doc.HeaderText = "Tipo"
        Me.I05Doc.Name = "I05Doc"
        Me.I05Doc.ReadOnly = True
        Me.I05Doc.ToolTipText = "Tipo de Documento Contable"
        Me.I05Doc.Visible = False
        Me.I05Doc.Width = 35
        '
        'I05Que
        '
        Me.I05Que.DataPropertyName = "I05Que"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Que.DefaultCellStyle = DataGridViewCellStyle15
        Me.I05Que.HeaderText = "Que"
        Me.I05Que.Name = "I05Que"
        Me.I05Que.ReadOnly = True
        Me.I05Que.ToolTipText = "Concepto"
        Me.I05Que.Visible = False
        Me.I05Que.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 60
        '
        'In0506a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(740, 460)
        Me.Controls.Add(Me.DGInv05)
        Me.Controls.Add(Me.BoxDOC)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "In0506a"
        Me.Text = "In0506a"
        CType(Me.DGInv05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGInv05 As System.Windows.Forms.DataGridView
    Friend WithEvents BoxDOC As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCanReg As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents I05Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Abr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Niv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Trx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Sig As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
