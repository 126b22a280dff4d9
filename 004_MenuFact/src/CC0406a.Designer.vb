<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0406a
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0406a))
        Me.LblTotClt = New System.Windows.Forms.Label()
        Me.DGClt04 = New System.Windows.Forms.DataGridView()
        Me.C04Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Pers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Tlf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04INC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Apr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C04Cnd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtNAM = New System.Windows.Forms.TextBox()
        Me.txtClt = New System.Windows.Forms.TextBox()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.ComboSit = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboTipo = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.TxtSit = New System.Windows.Forms.TextBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        CType(Me.DGClt04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTotClt
        '
        Me.LblTotClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotClt.AutoSize = True
        Me.LblTotClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotClt.Location = New System.Drawing.Point(768, 49)
        Me.LblTotClt.Name = "LblTotClt"
        Me.LblTotClt.Size = New System.Drawing.Size(103, 15)
        Me.LblTotClt.TabIndex = 47
        Me.LblTotClt.Text = "Total Clientes: "
        '
        'DGClt04
        '
        Me.DGClt04.AllowUserToAddRows = False
        Me.DGClt04.AllowUserToDeleteRows = False
        Me.DGClt04.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DGClt04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGClt04.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C04Cia, Me.C04Age, Me.C04COD, Me.C01NAM, Me.C04Pers, Me.C04Tlf, Me.C04Sit, Me.C04INC, Me.C04Tip, Me.C04Apr, Me.C04Cnd, Me.BtnVer})
        Me.DGClt04.Location = New System.Drawing.Point(24, 156)
        Me.DGClt04.Name = "DGClt04"
        Me.DGClt04.ReadOnly = True
        Me.DGClt04.Size = New System.Drawing.Size(1240, 515)
        Me.DGClt04.TabIndex = 43
        '
        'C04Cia
        '
        Me.C04Cia.DataPropertyName = "C04Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.C04Cia.HeaderText = "Cia."
        Me.C04Cia.Name = "C04Cia"
        Me.C04Cia.ReadOnly = True
        Me.C04Cia.Visible = False
        Me.C04Cia.Width = 40
        '
        'C04Age
        '
        Me.C04Age.DataPropertyName = "C04Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.C04Age.HeaderText = "Age."
        Me.C04Age.Name = "C04Age"
        Me.C04Age.ReadOnly = True
        Me.C04Age.Width = 40
        '
        'C04COD
        '
        Me.C04COD.DataPropertyName = "C04COD"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.NullValue = Nothing
        Me.C04COD.DefaultCellStyle = DataGridViewCellStyle5
        Me.C04COD.HeaderText = "CODIGO"
        Me.C04COD.Name = "C04COD"
        Me.C04COD.ReadOnly = True
        Me.C04COD.Width = 70
        '
        'C01NAM
        '
        Me.C01NAM.DataPropertyName = "C01NAM"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C01NAM.DefaultCellStyle = DataGridViewCellStyle6
        Me.C01NAM.HeaderText = "NOMBRE DEL CLIENTE"
        Me.C01NAM.Name = "C01NAM"
        Me.C01NAM.ReadOnly = True
        Me.C01NAM.Width = 340
        '
        'C04Pers
        '
        Me.C04Pers.DataPropertyName = "C04Pers"
        Me.C04Pers.HeaderText = "Persona Contacto"
        Me.C04Pers.Name = "C04Pers"
        Me.C04Pers.ReadOnly = True
        Me.C04Pers.Width = 250
        '
        'C04Tlf
        '
        Me.C04Tlf.DataPropertyName = "C04Tlf"
        Me.C04Tlf.HeaderText = "Nro. Telefono"
        Me.C04Tlf.Name = "C04Tlf"
        Me.C04Tlf.ReadOnly = True
        Me.C04Tlf.Width = 160
        '
        'C04Sit
        '
        Me.C04Sit.DataPropertyName = "C04Sit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Sit.DefaultCellStyle = DataGridViewCellStyle7
        Me.C04Sit.HeaderText = "Sit."
        Me.C04Sit.Name = "C04Sit"
        Me.C04Sit.ReadOnly = True
        Me.C04Sit.Width = 40
        '
        'C04INC
        '
        Me.C04INC.DataPropertyName = "C04INC"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.C04INC.DefaultCellStyle = DataGridViewCellStyle8
        Me.C04INC.HeaderText = "Fecha Inc."
        Me.C04INC.Name = "C04INC"
        Me.C04INC.ReadOnly = True
        Me.C04INC.Width = 90
        '
        'C04Tip
        '
        Me.C04Tip.DataPropertyName = "C04Tip"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Tip.DefaultCellStyle = DataGridViewCellStyle9
        Me.C04Tip.HeaderText = "Tipo"
        Me.C04Tip.Name = "C04Tip"
        Me.C04Tip.ReadOnly = True
        Me.C04Tip.Width = 50
        '
        'C04Apr
        '
        Me.C04Apr.DataPropertyName = "C04Apr"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Apr.DefaultCellStyle = DataGridViewCellStyle10
        Me.C04Apr.HeaderText = "Aprob."
        Me.C04Apr.Name = "C04Apr"
        Me.C04Apr.ReadOnly = True
        Me.C04Apr.Width = 50
        '
        'C04Cnd
        '
        Me.C04Cnd.DataPropertyName = "C04Cnd"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C04Cnd.DefaultCellStyle = DataGridViewCellStyle11
        Me.C04Cnd.HeaderText = "Condic."
        Me.C04Cnd.Name = "C04Cnd"
        Me.C04Cnd.ReadOnly = True
        Me.C04Cnd.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'txtNAM
        '
        Me.txtNAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNAM.Location = New System.Drawing.Point(180, 133)
        Me.txtNAM.MaxLength = 40
        Me.txtNAM.Name = "txtNAM"
        Me.txtNAM.Size = New System.Drawing.Size(335, 20)
        Me.txtNAM.TabIndex = 13
        Me.txtNAM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtClt
        '
        Me.txtClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtClt.Location = New System.Drawing.Point(109, 133)
        Me.txtClt.MaxLength = 7
        Me.txtClt.Name = "txtClt"
        Me.txtClt.Size = New System.Drawing.Size(65, 20)
        Me.txtClt.TabIndex = 12
        Me.txtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.CMDBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CMDBuscar.Location = New System.Drawing.Point(1044, 37)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(100, 40)
        Me.CMDBuscar.TabIndex = 42
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1150, 37)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 40)
        Me.BtnSalir.TabIndex = 43
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.ForestGreen
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(114, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(491, 25)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Consulta:   Directorio de Clientes por Compañia"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(114, 62)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(491, 25)
        Me.LblCia.TabIndex = 53
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboSit
        '
        Me.ComboSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSit.FormattingEnabled = True
        Me.ComboSit.Items.AddRange(New Object() {"T - Todos (Sit.)", "A - Activos", "I - En Investigacion", "R - Retirados"})
        Me.ComboSit.Location = New System.Drawing.Point(837, 89)
        Me.ComboSit.Name = "ComboSit"
        Me.ComboSit.Size = New System.Drawing.Size(112, 21)
        Me.ComboSit.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(768, 89)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 20)
        Me.Label8.TabIndex = 59
        Me.Label8.Text = "Situacion:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboTipo
        '
        Me.ComboTipo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipo.FormattingEnabled = True
        Me.ComboTipo.Location = New System.Drawing.Point(221, 89)
        Me.ComboTipo.Name = "ComboTipo"
        Me.ComboTipo.Size = New System.Drawing.Size(384, 21)
        Me.ComboTipo.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(114, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 20)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Tipo de Cliente:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(938, 37)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(100, 40)
        Me.BtnExcel.TabIndex = 61
        Me.BtnExcel.Text = "&Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Location = New System.Drawing.Point(67, 133)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(36, 20)
        Me.TxtAge.TabIndex = 11
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSit
        '
        Me.TxtSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSit.Location = New System.Drawing.Point(930, 133)
        Me.TxtSit.MaxLength = 1
        Me.TxtSit.Name = "TxtSit"
        Me.TxtSit.Size = New System.Drawing.Size(30, 20)
        Me.TxtSit.TabIndex = 14
        Me.TxtSit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Location = New System.Drawing.Point(1058, 133)
        Me.TxtTip.MaxLength = 3
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(43, 20)
        Me.TxtTip.TabIndex = 16
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CC0406a
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 701)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.TxtSit)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.ComboTipo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboSit)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTotClt)
        Me.Controls.Add(Me.DGClt04)
        Me.Controls.Add(Me.txtNAM)
        Me.Controls.Add(Me.txtClt)
        Me.Controls.Add(Me.CMDBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0406a - (OBTARIX) Facturación y Cuentas x Cobrar a Clientes"
        CType(Me.DGClt04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTotClt As Label
    Friend WithEvents DGClt04 As DataGridView
    Friend WithEvents txtNAM As TextBox
    Friend WithEvents txtClt As TextBox
    Friend WithEvents CMDBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents ComboSit As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ComboTipo As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtnExcel As Button
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents TxtSit As TextBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents C04Cia As DataGridViewTextBoxColumn
    Friend WithEvents C04Age As DataGridViewTextBoxColumn
    Friend WithEvents C04COD As DataGridViewTextBoxColumn
    Friend WithEvents C01NAM As DataGridViewTextBoxColumn
    Friend WithEvents C04Pers As DataGridViewTextBoxColumn
    Friend WithEvents C04Tlf As DataGridViewTextBoxColumn
    Friend WithEvents C04Sit As DataGridViewTextBoxColumn
    Friend WithEvents C04INC As DataGridViewTextBoxColumn
    Friend WithEvents C04Tip As DataGridViewTextBoxColumn
    Friend WithEvents C04Apr As DataGridViewTextBoxColumn
    Friend WithEvents C04Cnd As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
