<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0301a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0301a))
        Me.TxtAUser = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BoxSist = New System.Windows.Forms.ComboBox()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGPar03a = New System.Windows.Forms.DataGridView()
        Me.P03aSys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aUser = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aNombre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aSit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aNiv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehUso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03aFehExp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        CType(Me.DGPar03a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtAUser
        '
        Me.TxtAUser.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAUser.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAUser.Location = New System.Drawing.Point(176, 112)
        Me.TxtAUser.MaxLength = 20
        Me.TxtAUser.Name = "TxtAUser"
        Me.TxtAUser.Size = New System.Drawing.Size(469, 22)
        Me.TxtAUser.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(44, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 25)
        Me.Label14.TabIndex = 63
        Me.Label14.Text = "1. Sistema"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(44, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(601, 40)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Seleccione el SISTEMA para poder ver los USUARIOS." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Puede seleccionar para Modificar o Incorpo" & _
    "rar nuevos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(44, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 25)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "2. Usuario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxSist
        '
        Me.BoxSist.AllowDrop = True
        Me.BoxSist.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxSist.BackColor = System.Drawing.Color.Bisque
        Me.BoxSist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxSist.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSist.Location = New System.Drawing.Point(176, 77)
        Me.BoxSist.Name = "BoxSist"
        Me.BoxSist.Size = New System.Drawing.Size(469, 24)
        Me.BoxSist.TabIndex = 1
        '
        'BtnAgregar
        '
        Me.BtnAgregar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAgregar.Location = New System.Drawing.Point(666, 96)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.Size = New System.Drawing.Size(194, 41)
        Me.BtnAgregar.TabIndex = 5
        Me.BtnAgregar.Text = "Agregar Nuevo"
        Me.BtnAgregar.UseVisualStyleBackColor = False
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
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(770, 32)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 60)
        Me.BtnSalir.TabIndex = 33
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGPar03a
        '
        Me.DGPar03a.AllowUserToAddRows = False
        Me.DGPar03a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGPar03a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGPar03a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGPar03a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGPar03a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPar03a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGPar03a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPar03a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P03aSys, Me.P03aUser, Me.P03aNombre, Me.P03aSit, Me.P03aNiv, Me.P03aFehUso, Me.P03aFehExp, Me.BtnMod})
        Me.DGPar03a.Location = New System.Drawing.Point(48, 144)
        Me.DGPar03a.Name = "DGPar03a"
        Me.DGPar03a.RowHeadersWidth = 21
        Me.DGPar03a.Size = New System.Drawing.Size(812, 415)
        Me.DGPar03a.TabIndex = 7
        '
        'P03aSys
        '
        Me.P03aSys.DataPropertyName = "P03aSys"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aSys.DefaultCellStyle = DataGridViewCellStyle3
        Me.P03aSys.HeaderText = "Syst."
        Me.P03aSys.Name = "P03aSys"
        Me.P03aSys.ToolTipText = "Sistema"
        Me.P03aSys.Visible = False
        Me.P03aSys.Width = 40
        '
        'P03aUser
        '
        Me.P03aUser.DataPropertyName = "P03aUser"
        Me.P03aUser.HeaderText = "Usuario"
        Me.P03aUser.Name = "P03aUser"
        Me.P03aUser.Width = 130
        '
        'P03aNombre
        '
        Me.P03aNombre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P03aNombre.DataPropertyName = "P03aNombre"
        Me.P03aNombre.HeaderText = "Nombre"
        Me.P03aNombre.Name = "P03aNombre"
        '
        'P03aSit
        '
        Me.P03aSit.DataPropertyName = "P03aSit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aSit.DefaultCellStyle = DataGridViewCellStyle4
        Me.P03aSit.HeaderText = "Sit"
        Me.P03aSit.Name = "P03aSit"
        Me.P03aSit.Width = 40
        '
        'P03aNiv
        '
        Me.P03aNiv.DataPropertyName = "P03aNiv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aNiv.DefaultCellStyle = DataGridViewCellStyle5
        Me.P03aNiv.HeaderText = "Nivel"
        Me.P03aNiv.Name = "P03aNiv"
        Me.P03aNiv.Width = 40
        '
        'P03aFehUso
        '
        Me.P03aFehUso.DataPropertyName = "P03aFehUso"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehUso.DefaultCellStyle = DataGridViewCellStyle6
        Me.P03aFehUso.HeaderText = "Ultimo Uso"
        Me.P03aFehUso.Name = "P03aFehUso"
        Me.P03aFehUso.Width = 90
        '
        'P03aFehExp
        '
        Me.P03aFehExp.DataPropertyName = "P03aFehExp"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03aFehExp.DefaultCellStyle = DataGridViewCellStyle7
        Me.P03aFehExp.HeaderText = "Expiracion"
        Me.P03aFehExp.Name = "P03aFehExp"
        Me.P03aFehExp.Width = 90
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnRefresh.Location = New System.Drawing.Point(667, 32)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(90, 60)
        Me.BtnRefresh.TabIndex = 75
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'Pa0301a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(904, 581)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.DGPar03a)
        Me.Controls.Add(Me.BoxSist)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtAUser)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 20)
        Me.Name = "Pa0301a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pa0301a - (Sagu) Sistemas"
        CType(Me.DGPar03a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtAUser As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents BtnAgregar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BoxSist As ComboBox
    Friend WithEvents DGPar03a As DataGridView
    Friend WithEvents P03aSys As DataGridViewTextBoxColumn
    Friend WithEvents P03aUser As DataGridViewTextBoxColumn
    Friend WithEvents P03aNombre As DataGridViewTextBoxColumn
    Friend WithEvents P03aSit As DataGridViewTextBoxColumn
    Friend WithEvents P03aNiv As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehUso As DataGridViewTextBoxColumn
    Friend WithEvents P03aFehExp As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnRefresh As Button
End Class
