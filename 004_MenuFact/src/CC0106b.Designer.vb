<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0106b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0106b))
        Me.TxtTotClt = New System.Windows.Forms.TextBox()
        Me.DgClt01 = New System.Windows.Forms.DataGridView()
        Me.C01COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Rif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NAML = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01EdoPob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Mail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtRif = New System.Windows.Forms.TextBox()
        Me.txtNAM = New System.Windows.Forms.TextBox()
        Me.txtClt = New System.Windows.Forms.TextBox()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CBSit = New System.Windows.Forms.ComboBox()
        Me.BtnNuevo = New System.Windows.Forms.Button()
        CType(Me.DgClt01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtTotClt
        '
        Me.TxtTotClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtTotClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotClt.Location = New System.Drawing.Point(746, 44)
        Me.TxtTotClt.Name = "TxtTotClt"
        Me.TxtTotClt.ReadOnly = True
        Me.TxtTotClt.Size = New System.Drawing.Size(150, 21)
        Me.TxtTotClt.TabIndex = 48
        Me.TxtTotClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgClt01
        '
        Me.DgClt01.AllowUserToAddRows = False
        Me.DgClt01.AllowUserToDeleteRows = False
        Me.DgClt01.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DgClt01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgClt01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgClt01.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgClt01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C01COD, Me.C01Rif, Me.C01NAML, Me.C01EdoPob, Me.C01Sit, Me.C01Mail, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DgClt01.Location = New System.Drawing.Point(25, 97)
        Me.DgClt01.Name = "DgClt01"
        Me.DgClt01.ReadOnly = True
        Me.DgClt01.RowHeadersWidth = 21
        Me.DgClt01.Size = New System.Drawing.Size(1150, 578)
        Me.DgClt01.TabIndex = 43
        '
        'C01COD
        '
        Me.C01COD.DataPropertyName = "C01COD"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.NullValue = Nothing
        Me.C01COD.DefaultCellStyle = DataGridViewCellStyle3
        Me.C01COD.HeaderText = "CODIGO"
        Me.C01COD.Name = "C01COD"
        Me.C01COD.ReadOnly = True
        Me.C01COD.Width = 80
        '
        'C01Rif
        '
        Me.C01Rif.DataPropertyName = "C01Rif"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Rif.DefaultCellStyle = DataGridViewCellStyle4
        Me.C01Rif.HeaderText = "Nro. R.I.F."
        Me.C01Rif.Name = "C01Rif"
        Me.C01Rif.ReadOnly = True
        '
        'C01NAML
        '
        Me.C01NAML.DataPropertyName = "C01NAML"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C01NAML.DefaultCellStyle = DataGridViewCellStyle5
        Me.C01NAML.HeaderText = "NOMBRE DEL CLIENTE"
        Me.C01NAML.Name = "C01NAML"
        Me.C01NAML.ReadOnly = True
        Me.C01NAML.Width = 380
        '
        'C01EdoPob
        '
        Me.C01EdoPob.DataPropertyName = "C01EdoPob"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "###-###"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C01EdoPob.DefaultCellStyle = DataGridViewCellStyle6
        Me.C01EdoPob.HeaderText = "Ed-Pob"
        Me.C01EdoPob.Name = "C01EdoPob"
        Me.C01EdoPob.ReadOnly = True
        Me.C01EdoPob.Width = 60
        '
        'C01Sit
        '
        Me.C01Sit.DataPropertyName = "C01Sit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Sit.DefaultCellStyle = DataGridViewCellStyle7
        Me.C01Sit.HeaderText = "Sit."
        Me.C01Sit.Name = "C01Sit"
        Me.C01Sit.ReadOnly = True
        Me.C01Sit.Visible = False
        Me.C01Sit.Width = 50
        '
        'C01Mail
        '
        Me.C01Mail.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C01Mail.DataPropertyName = "C01Mail"
        Me.C01Mail.HeaderText = "E-Mail"
        Me.C01Mail.Name = "C01Mail"
        Me.C01Mail.ReadOnly = True
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'txtRif
        '
        Me.txtRif.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtRif.Location = New System.Drawing.Point(130, 73)
        Me.txtRif.MaxLength = 9
        Me.txtRif.Name = "txtRif"
        Me.txtRif.Size = New System.Drawing.Size(96, 20)
        Me.txtRif.TabIndex = 41
        Me.txtRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNAM
        '
        Me.txtNAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNAM.Location = New System.Drawing.Point(238, 73)
        Me.txtNAM.MaxLength = 40
        Me.txtNAM.Name = "txtNAM"
        Me.txtNAM.Size = New System.Drawing.Size(354, 20)
        Me.txtNAM.TabIndex = 40
        Me.txtNAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtClt
        '
        Me.txtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtClt.Location = New System.Drawing.Point(57, 73)
        Me.txtClt.MaxLength = 7
        Me.txtClt.Name = "txtClt"
        Me.txtClt.Size = New System.Drawing.Size(66, 20)
        Me.txtClt.TabIndex = 42
        Me.txtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CMDBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CMDBuscar.Location = New System.Drawing.Point(995, 17)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(80, 50)
        Me.CMDBuscar.TabIndex = 45
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1086, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 50)
        Me.BtnSalir.TabIndex = 46
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.ForestGreen
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(57, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(656, 50)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Directorio de Clientes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBSit
        '
        Me.CBSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSit.FormattingEnabled = True
        Me.CBSit.Items.AddRange(New Object() {"A: Activos", "R: Retirados", "T: Todos"})
        Me.CBSit.Location = New System.Drawing.Point(746, 19)
        Me.CBSit.Name = "CBSit"
        Me.CBSit.Size = New System.Drawing.Size(150, 21)
        Me.CBSit.TabIndex = 55
        '
        'BtnNuevo
        '
        Me.BtnNuevo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnNuevo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnNuevo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNuevo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnNuevo.Location = New System.Drawing.Point(902, 17)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(80, 50)
        Me.BtnNuevo.TabIndex = 56
        Me.BtnNuevo.Text = "Nuevo Cliente"
        Me.BtnNuevo.UseVisualStyleBackColor = False
        '
        'CC0106b
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1204, 701)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.CBSit)
        Me.Controls.Add(Me.TxtTotClt)
        Me.Controls.Add(Me.DgClt01)
        Me.Controls.Add(Me.txtRif)
        Me.Controls.Add(Me.txtNAM)
        Me.Controls.Add(Me.txtClt)
        Me.Controls.Add(Me.CMDBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0106b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0106b - (Lanmedex)"
        CType(Me.DgClt01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtTotClt As TextBox
    Friend WithEvents DgClt01 As DataGridView
    Friend WithEvents txtRif As TextBox
    Friend WithEvents txtNAM As TextBox
    Friend WithEvents txtClt As TextBox
    Friend WithEvents CMDBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents CBSit As ComboBox
    Friend WithEvents BtnNuevo As Button
    Friend WithEvents C01COD As DataGridViewTextBoxColumn
    Friend WithEvents C01Rif As DataGridViewTextBoxColumn
    Friend WithEvents C01NAML As DataGridViewTextBoxColumn
    Friend WithEvents C01EdoPob As DataGridViewTextBoxColumn
    Friend WithEvents C01Sit As DataGridViewTextBoxColumn
    Friend WithEvents C01Mail As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
