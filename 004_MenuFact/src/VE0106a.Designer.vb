<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VE0106a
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VE0106a))
        Me.DGVen01 = New System.Windows.Forms.DataGridView()
        Me.V01Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Sup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V01Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtTotReg = New System.Windows.Forms.TextBox()
        Me.CBTipo = New System.Windows.Forms.ComboBox()
        Me.TxtSup = New System.Windows.Forms.TextBox()
        Me.TxtAGE = New System.Windows.Forms.TextBox()
        Me.TxtNAM = New System.Windows.Forms.TextBox()
        Me.TxtCodVen = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.CBSit = New System.Windows.Forms.ComboBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.BtnRecargar = New System.Windows.Forms.Button()
        CType(Me.DGVen01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGVen01
        '
        Me.DGVen01.AllowUserToAddRows = False
        Me.DGVen01.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGVen01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGVen01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGVen01.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGVen01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGVen01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVen01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.V01Cia, Me.V01Cod, Me.V01Nom, Me.V01Age, Me.V01Sup, Me.V01Sit, Me.V01Tip, Me.BtnVer, Me.BtnSel})
        Me.DGVen01.Location = New System.Drawing.Point(34, 113)
        Me.DGVen01.Name = "DGVen01"
        Me.DGVen01.RowHeadersWidth = 21
        Me.DGVen01.Size = New System.Drawing.Size(700, 402)
        Me.DGVen01.TabIndex = 53
        '
        'V01Cia
        '
        Me.V01Cia.DataPropertyName = "V01Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.V01Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.V01Cia.HeaderText = "Cia."
        Me.V01Cia.Name = "V01Cia"
        Me.V01Cia.Visible = False
        Me.V01Cia.Width = 40
        '
        'V01Cod
        '
        Me.V01Cod.DataPropertyName = "V01Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.V01Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.V01Cod.HeaderText = "Codigo"
        Me.V01Cod.Name = "V01Cod"
        Me.V01Cod.Width = 70
        '
        'V01Nom
        '
        Me.V01Nom.DataPropertyName = "V01Nom"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.V01Nom.DefaultCellStyle = DataGridViewCellStyle5
        Me.V01Nom.HeaderText = "Nombre"
        Me.V01Nom.Name = "V01Nom"
        Me.V01Nom.Width = 250
        '
        'V01Age
        '
        Me.V01Age.DataPropertyName = "V01Age"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.V01Age.DefaultCellStyle = DataGridViewCellStyle6
        Me.V01Age.HeaderText = "Age."
        Me.V01Age.Name = "V01Age"
        Me.V01Age.Width = 40
        '
        'V01Sup
        '
        Me.V01Sup.DataPropertyName = "V01Sup"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.V01Sup.DefaultCellStyle = DataGridViewCellStyle7
        Me.V01Sup.HeaderText = "Superv."
        Me.V01Sup.Name = "V01Sup"
        Me.V01Sup.Width = 70
        '
        'V01Sit
        '
        Me.V01Sit.DataPropertyName = "V01Sit"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.V01Sit.DefaultCellStyle = DataGridViewCellStyle8
        Me.V01Sit.HeaderText = "Sit."
        Me.V01Sit.Name = "V01Sit"
        Me.V01Sit.Width = 40
        '
        'V01Tip
        '
        Me.V01Tip.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.V01Tip.DataPropertyName = "V01Tip"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.V01Tip.DefaultCellStyle = DataGridViewCellStyle9
        Me.V01Tip.HeaderText = "Tipo"
        Me.V01Tip.Name = "V01Tip"
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'TxtTotReg
        '
        Me.TxtTotReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TxtTotReg.Location = New System.Drawing.Point(617, 87)
        Me.TxtTotReg.Name = "TxtTotReg"
        Me.TxtTotReg.ReadOnly = True
        Me.TxtTotReg.Size = New System.Drawing.Size(117, 20)
        Me.TxtTotReg.TabIndex = 51
        Me.TxtTotReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBTipo
        '
        Me.CBTipo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBTipo.FormattingEnabled = True
        Me.CBTipo.Items.AddRange(New Object() {"0: Todos Los Tipos", "1: Agencia", "2: Cobrador", "5: Supervisor", "6: Vendedor"})
        Me.CBTipo.Location = New System.Drawing.Point(569, 58)
        Me.CBTipo.Name = "CBTipo"
        Me.CBTipo.Size = New System.Drawing.Size(165, 21)
        Me.CBTipo.TabIndex = 40
        '
        'TxtSup
        '
        Me.TxtSup.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSup.Location = New System.Drawing.Point(426, 87)
        Me.TxtSup.MaxLength = 5
        Me.TxtSup.Name = "TxtSup"
        Me.TxtSup.Size = New System.Drawing.Size(56, 20)
        Me.TxtSup.TabIndex = 45
        Me.TxtSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAGE
        '
        Me.TxtAGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAGE.Location = New System.Drawing.Point(385, 87)
        Me.TxtAGE.MaxLength = 2
        Me.TxtAGE.Name = "TxtAGE"
        Me.TxtAGE.Size = New System.Drawing.Size(31, 20)
        Me.TxtAGE.TabIndex = 43
        Me.TxtAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNAM
        '
        Me.TxtNAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNAM.Location = New System.Drawing.Point(135, 87)
        Me.TxtNAM.MaxLength = 30
        Me.TxtNAM.Name = "TxtNAM"
        Me.TxtNAM.Size = New System.Drawing.Size(237, 20)
        Me.TxtNAM.TabIndex = 42
        '
        'TxtCodVen
        '
        Me.TxtCodVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodVen.Location = New System.Drawing.Point(64, 87)
        Me.TxtCodVen.MaxLength = 5
        Me.TxtCodVen.Name = "TxtCodVen"
        Me.TxtCodVen.Size = New System.Drawing.Size(56, 20)
        Me.TxtCodVen.TabIndex = 41
        Me.TxtCodVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(34, 22)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(384, 25)
        Me.LblTit.TabIndex = 39
        Me.LblTit.Text = "Directorio de Vendedores y/o Cobradores"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSalir.Location = New System.Drawing.Point(656, 22)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(78, 32)
        Me.BtnSalir.TabIndex = 48
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.CMDBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMDBuscar.Location = New System.Drawing.Point(568, 22)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(78, 32)
        Me.CMDBuscar.TabIndex = 46
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'CBSit
        '
        Me.CBSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSit.FormattingEnabled = True
        Me.CBSit.Items.AddRange(New Object() {"A: Activos", "R: Retirados", "T: Todos"})
        Me.CBSit.Location = New System.Drawing.Point(444, 58)
        Me.CBSit.Name = "CBSit"
        Me.CBSit.Size = New System.Drawing.Size(119, 21)
        Me.CBSit.TabIndex = 54
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(34, 47)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(384, 23)
        Me.LblCia.TabIndex = 55
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRecargar
        '
        Me.BtnRecargar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRecargar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnRecargar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRecargar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecargar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRecargar.Location = New System.Drawing.Point(444, 22)
        Me.BtnRecargar.Name = "BtnRecargar"
        Me.BtnRecargar.Size = New System.Drawing.Size(119, 32)
        Me.BtnRecargar.TabIndex = 56
        Me.BtnRecargar.Text = "Recargar Todos"
        Me.BtnRecargar.UseVisualStyleBackColor = False
        '
        'VE0106a
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(760, 537)
        Me.Controls.Add(Me.BtnRecargar)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.CBSit)
        Me.Controls.Add(Me.DGVen01)
        Me.Controls.Add(Me.TxtTotReg)
        Me.Controls.Add(Me.CBTipo)
        Me.Controls.Add(Me.TxtSup)
        Me.Controls.Add(Me.TxtAGE)
        Me.Controls.Add(Me.TxtNAM)
        Me.Controls.Add(Me.TxtCodVen)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.CMDBuscar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "VE0106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VE0106a"
        CType(Me.DGVen01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGVen01 As DataGridView
    Friend WithEvents TxtTotReg As TextBox
    Friend WithEvents CBTipo As ComboBox
    Friend WithEvents TxtSup As TextBox
    Friend WithEvents TxtAGE As TextBox
    Friend WithEvents TxtNAM As TextBox
    Friend WithEvents TxtCodVen As TextBox
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents CMDBuscar As Button
    Friend WithEvents CBSit As ComboBox
    Friend WithEvents V01Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Sup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Sit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V01Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCia As Label
    Friend WithEvents BtnRecargar As Button
End Class
