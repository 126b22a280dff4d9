<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0306a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0306a))
        Me.LblHelp = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtaSys = New System.Windows.Forms.TextBox()
        Me.DGPar03a = New System.Windows.Forms.DataGridView()
        Me.P03aSys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aNiv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehUso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aSit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehExp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aUbica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehInc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehChg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aIP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.TxtaNam = New System.Windows.Forms.TextBox()
        CType(Me.DGPar03a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblHelp
        '
        Me.LblHelp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblHelp.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHelp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblHelp.Location = New System.Drawing.Point(482, 26)
        Me.LblHelp.Name = "LblHelp"
        Me.LblHelp.Size = New System.Drawing.Size(232, 37)
        Me.LblHelp.TabIndex = 79
        Me.LblHelp.Text = "  Selecionar:  Haga Click en Usuario" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  Ver Detalle:  Haga" &
    " Click en Nombre"
        Me.LblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1100, 26)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 40)
        Me.BtnSalir.TabIndex = 81
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(41, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(435, 37)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Directorio de Usuarios del Sistema"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtaSys
        '
        Me.TxtaSys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtaSys.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtaSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtaSys.Location = New System.Drawing.Point(41, 66)
        Me.TxtaSys.MaxLength = 6
        Me.TxtaSys.Name = "TxtaSys"
        Me.TxtaSys.Size = New System.Drawing.Size(50, 22)
        Me.TxtaSys.TabIndex = 1
        Me.TxtaSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGPar03a
        '
        Me.DGPar03a.AllowUserToAddRows = False
        Me.DGPar03a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGPar03a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGPar03a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGPar03a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPar03a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGPar03a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPar03a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P03aSys, Me.P03aUser, Me.P03aNombre, Me.P03aNiv, Me.P03aFehUso, Me.P03aSit, Me.P03aFehExp, Me.P03aUbica, Me.P03aFehInc, Me.P03aFehChg, Me.P03aIP})
        Me.DGPar03a.Location = New System.Drawing.Point(18, 89)
        Me.DGPar03a.Name = "DGPar03a"
        Me.DGPar03a.RowHeadersWidth = 21
        Me.DGPar03a.Size = New System.Drawing.Size(1142, 572)
        Me.DGPar03a.TabIndex = 84
        '
        'P03aSys
        '
        Me.P03aSys.DataPropertyName = "P03aSys"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aSys.DefaultCellStyle = DataGridViewCellStyle3
        Me.P03aSys.HeaderText = "Sist."
        Me.P03aSys.Name = "P03aSys"
        Me.P03aSys.ToolTipText = "Sistema / Modulo"
        Me.P03aSys.Width = 50
        '
        'P03aUser
        '
        Me.P03aUser.DataPropertyName = "P03aUser"
        Me.P03aUser.HeaderText = "Usuario"
        Me.P03aUser.Name = "P03aUser"
        '
        'P03aNombre
        '
        Me.P03aNombre.DataPropertyName = "P03aNombre"
        Me.P03aNombre.HeaderText = "Nombre"
        Me.P03aNombre.Name = "P03aNombre"
        Me.P03aNombre.Width = 200
        '
        'P03aNiv
        '
        Me.P03aNiv.DataPropertyName = "P03aNiv"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aNiv.DefaultCellStyle = DataGridViewCellStyle4
        Me.P03aNiv.HeaderText = "Niv."
        Me.P03aNiv.Name = "P03aNiv"
        Me.P03aNiv.ToolTipText = "Nivel de Seguridad"
        Me.P03aNiv.Width = 35
        '
        'P03aFehUso
        '
        Me.P03aFehUso.DataPropertyName = "P03aFehUso"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehUso.DefaultCellStyle = DataGridViewCellStyle5
        Me.P03aFehUso.HeaderText = "Ult. Uso"
        Me.P03aFehUso.Name = "P03aFehUso"
        Me.P03aFehUso.ToolTipText = "Fecha de Ultimo Uso"
        Me.P03aFehUso.Width = 90
        '
        'P03aSit
        '
        Me.P03aSit.DataPropertyName = "P03aSit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aSit.DefaultCellStyle = DataGridViewCellStyle6
        Me.P03aSit.HeaderText = "Sit."
        Me.P03aSit.Name = "P03aSit"
        Me.P03aSit.Width = 35
        '
        'P03aFehExp
        '
        Me.P03aFehExp.DataPropertyName = "P03aFehExp"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehExp.DefaultCellStyle = DataGridViewCellStyle7
        Me.P03aFehExp.HeaderText = "Expiracion"
        Me.P03aFehExp.Name = "P03aFehExp"
        Me.P03aFehExp.ToolTipText = "Fecha de Expiracion"
        Me.P03aFehExp.Width = 90
        '
        'P03aUbica
        '
        Me.P03aUbica.DataPropertyName = "P03aUbica"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P03aUbica.DefaultCellStyle = DataGridViewCellStyle8
        Me.P03aUbica.HeaderText = "Ubicacion"
        Me.P03aUbica.Name = "P03aUbica"
        Me.P03aUbica.Width = 200
        '
        'P03aFehInc
        '
        Me.P03aFehInc.DataPropertyName = "P03aFehInc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehInc.DefaultCellStyle = DataGridViewCellStyle9
        Me.P03aFehInc.HeaderText = "Incorp."
        Me.P03aFehInc.Name = "P03aFehInc"
        Me.P03aFehInc.ToolTipText = "Fecha Incorporacion"
        Me.P03aFehInc.Width = 80
        '
        'P03aFehChg
        '
        Me.P03aFehChg.DataPropertyName = "P03aFehChg"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehChg.DefaultCellStyle = DataGridViewCellStyle10
        Me.P03aFehChg.HeaderText = "Modif."
        Me.P03aFehChg.Name = "P03aFehChg"
        Me.P03aFehChg.ToolTipText = "Fecha Ult. Mod."
        Me.P03aFehChg.Width = 80
        '
        'P03aIP
        '
        Me.P03aIP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P03aIP.DataPropertyName = "P03aIP"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P03aIP.DefaultCellStyle = DataGridViewCellStyle11
        Me.P03aIP.HeaderText = "Equipo + IP"
        Me.P03aIP.Name = "P03aIP"
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1032, 26)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 40)
        Me.BtnEnter.TabIndex = 85
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'TxtaNam
        '
        Me.TxtaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtaNam.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TxtaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtaNam.Location = New System.Drawing.Point(193, 66)
        Me.TxtaNam.MaxLength = 6
        Me.TxtaNam.Name = "TxtaNam"
        Me.TxtaNam.Size = New System.Drawing.Size(192, 22)
        Me.TxtaNam.TabIndex = 3
        Me.TxtaNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pa0306a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 681)
        Me.Controls.Add(Me.TxtaNam)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.DGPar03a)
        Me.Controls.Add(Me.TxtaSys)
        Me.Controls.Add(Me.LblHelp)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0306a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0306a - (Sagu) Sistemas"
        CType(Me.DGPar03a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblHelp As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtaSys As TextBox
    Friend WithEvents DGPar03a As DataGridView
    Friend WithEvents BtnEnter As Button
    Friend WithEvents TxtaNam As TextBox
    Friend WithEvents P03aSys As DataGridViewTextBoxColumn
    Friend WithEvents P03aUser As DataGridViewTextBoxColumn
    Friend WithEvents P03aNombre As DataGridViewTextBoxColumn
    Friend WithEvents P03aNiv As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehUso As DataGridViewTextBoxColumn
    Friend WithEvents P03aSit As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehExp As DataGridViewTextBoxColumn
    Friend WithEvents P03aUbica As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehInc As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehChg As DataGridViewTextBoxColumn
    Friend WithEvents P03aIP As DataGridViewTextBoxColumn
End Class
