<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0506b
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0506b))
        Me.BoxTRN = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.txtNOM = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGInv05 = New System.Windows.Forms.DataGridView()
        Me.BtnRecarga = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtTrn1 = New System.Windows.Forms.TextBox()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.I05Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Cex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05CorT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Niv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Lok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv05, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BoxTRN
        '
        Me.BoxTRN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxTRN.AutoCompleteCustomSource.AddRange(New String() {"0 - Todas", "1 - Inventario", "2 - Facturación", "3 - CxC Clientes"})
        Me.BoxTRN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxTRN.Items.AddRange(New Object() {"0 - Todas", "1 - Inventario", "2 - Facturación", "3 - Cobranza", "4 - N/Db. y N/Cr."})
        Me.BoxTRN.Location = New System.Drawing.Point(651, 71)
        Me.BoxTRN.Name = "BoxTRN"
        Me.BoxTRN.Size = New System.Drawing.Size(171, 21)
        Me.BoxTRN.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(37, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(430, 25)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Directorio de Transacciones y Operaciones"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CMDBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CMDBuscar.Location = New System.Drawing.Point(651, 31)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(83, 33)
        Me.CMDBuscar.TabIndex = 11
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'txtNOM
        '
        Me.txtNOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNOM.Location = New System.Drawing.Point(105, 73)
        Me.txtNOM.MaxLength = 30
        Me.txtNOM.Name = "txtNOM"
        Me.txtNOM.Size = New System.Drawing.Size(333, 20)
        Me.txtNOM.TabIndex = 2
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(740, 31)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(83, 33)
        Me.BtnSalir.TabIndex = 13
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGInv05
        '
        Me.DGInv05.AllowUserToAddRows = False
        Me.DGInv05.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv05.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv05.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I05Trn, Me.I05Nom, Me.I05Cex, Me.I05CorT, Me.I05Niv, Me.I05Lok, Me.BtnVer, Me.BtnSel})
        Me.DGInv05.Location = New System.Drawing.Point(27, 96)
        Me.DGInv05.Name = "DGInv05"
        Me.DGInv05.ReadOnly = True
        Me.DGInv05.RowHeadersWidth = 21
        Me.DGInv05.Size = New System.Drawing.Size(796, 367)
        Me.DGInv05.TabIndex = 1
        '
        'BtnRecarga
        '
        Me.BtnRecarga.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRecarga.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnRecarga.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRecarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecarga.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRecarga.Location = New System.Drawing.Point(478, 31)
        Me.BtnRecarga.Name = "BtnRecarga"
        Me.BtnRecarga.Size = New System.Drawing.Size(141, 33)
        Me.BtnRecarga.TabIndex = 53
        Me.BtnRecarga.Text = "RECARGAR"
        Me.BtnRecarga.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.LblCanReg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCanReg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(651, 466)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(171, 20)
        Me.LblCanReg.TabIndex = 54
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTrn1
        '
        Me.TxtTrn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTrn1.Location = New System.Drawing.Point(59, 74)
        Me.TxtTrn1.MaxLength = 1
        Me.TxtTrn1.Name = "TxtTrn1"
        Me.TxtTrn1.Size = New System.Drawing.Size(26, 20)
        Me.TxtTrn1.TabIndex = 55
        Me.TxtTrn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDoc
        '
        Me.TxtDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDoc.Location = New System.Drawing.Point(469, 73)
        Me.TxtDoc.MaxLength = 1
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.Size = New System.Drawing.Size(26, 20)
        Me.TxtDoc.TabIndex = 56
        Me.TxtDoc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I05Trn
        '
        Me.I05Trn.DataPropertyName = "I05Trn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Trn.DefaultCellStyle = DataGridViewCellStyle3
        Me.I05Trn.HeaderText = "Numero"
        Me.I05Trn.Name = "I05Trn"
        Me.I05Trn.ReadOnly = True
        Me.I05Trn.ToolTipText = "Codigo de Operacion"
        Me.I05Trn.Width = 50
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Descripcion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.ToolTipText = "Texto Descriptivo"
        Me.I05Nom.Width = 370
        '
        'I05Cex
        '
        Me.I05Cex.DataPropertyName = "I05Cex"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Cex.DefaultCellStyle = DataGridViewCellStyle4
        Me.I05Cex.HeaderText = "Doc."
        Me.I05Cex.Name = "I05Cex"
        Me.I05Cex.ReadOnly = True
        Me.I05Cex.ToolTipText = "1: Doc. Nuevo, 2:Asiento"
        Me.I05Cex.Width = 30
        '
        'I05CorT
        '
        Me.I05CorT.DataPropertyName = "I05CorT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I05CorT.DefaultCellStyle = DataGridViewCellStyle5
        Me.I05CorT.HeaderText = "Func."
        Me.I05CorT.Name = "I05CorT"
        Me.I05CorT.ReadOnly = True
        Me.I05CorT.ToolTipText = "Funcion"
        Me.I05CorT.Width = 130
        '
        'I05Niv
        '
        Me.I05Niv.DataPropertyName = "I05Niv"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Niv.DefaultCellStyle = DataGridViewCellStyle6
        Me.I05Niv.HeaderText = "Niv"
        Me.I05Niv.Name = "I05Niv"
        Me.I05Niv.ReadOnly = True
        Me.I05Niv.ToolTipText = "Nivel de Seguridad"
        Me.I05Niv.Width = 40
        '
        'I05Lok
        '
        Me.I05Lok.DataPropertyName = "I05Lok"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I05Lok.DefaultCellStyle = DataGridViewCellStyle7
        Me.I05Lok.HeaderText = "Lok."
        Me.I05Lok.Name = "I05Lok"
        Me.I05Lok.ReadOnly = True
        Me.I05Lok.ToolTipText = "Bloqueada"
        Me.I05Lok.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'IN0506b
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(850, 487)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.TxtTrn1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnRecarga)
        Me.Controls.Add(Me.DGInv05)
        Me.Controls.Add(Me.BoxTRN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CMDBuscar)
        Me.Controls.Add(Me.txtNOM)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN0506b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "(Sagu) "
        CType(Me.DGInv05, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BoxTRN As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CMDBuscar As Button
    Friend WithEvents txtNOM As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DGInv05 As DataGridView
    Friend WithEvents BtnRecarga As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtTrn1 As TextBox
    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents I05Trn As DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As DataGridViewTextBoxColumn
    Friend WithEvents I05Cex As DataGridViewTextBoxColumn
    Friend WithEvents I05CorT As DataGridViewTextBoxColumn
    Friend WithEvents I05Niv As DataGridViewTextBoxColumn
    Friend WithEvents I05Lok As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
