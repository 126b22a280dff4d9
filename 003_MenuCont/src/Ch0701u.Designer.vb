<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0701u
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnAgrupar = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DgC07a = New System.Windows.Forms.DataGridView()
        Me.C07Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgUso = New System.Windows.Forms.DataGridView()
        Me.w07Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.w07Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.w07Tabla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.w07Campo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.w07CanUso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TxtNamSim = New System.Windows.Forms.TextBox()
        Me.BtnSimil = New System.Windows.Forms.Button()
        Me.LblCod = New System.Windows.Forms.Label()
        Me.LblNam = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        CType(Me.DgC07a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgUso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnAgrupar
        '
        Me.BtnAgrupar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAgrupar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgrupar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgrupar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAgrupar.Location = New System.Drawing.Point(448, 34)
        Me.BtnAgrupar.Name = "BtnAgrupar"
        Me.BtnAgrupar.Size = New System.Drawing.Size(80, 40)
        Me.BtnAgrupar.TabIndex = 125
        Me.BtnAgrupar.Text = "AGRUPAR"
        Me.BtnAgrupar.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.Color.PapayaWhip
        Me.LblCanReg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCanReg.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(572, 691)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(130, 20)
        Me.LblCanReg.TabIndex = 131
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(535, 34)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 40)
        Me.BtnBuscar.TabIndex = 126
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(622, 34)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 127
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DgC07a
        '
        Me.DgC07a.AllowUserToAddRows = False
        Me.DgC07a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC07a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgC07a.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgC07a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC07a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC07a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgC07a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC07a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C07Cod, Me.C07Nom, Me.C07Feh, Me.C07CanTot, Me.BtnDel})
        Me.DgC07a.Location = New System.Drawing.Point(30, 360)
        Me.DgC07a.Name = "DgC07a"
        Me.DgC07a.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC07a.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgC07a.RowHeadersWidth = 20
        Me.DgC07a.Size = New System.Drawing.Size(673, 326)
        Me.DgC07a.TabIndex = 128
        '
        'C07Cod
        '
        Me.C07Cod.DataPropertyName = "C07Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.C07Cod.HeaderText = "Codigo"
        Me.C07Cod.Name = "C07Cod"
        Me.C07Cod.ReadOnly = True
        Me.C07Cod.Width = 60
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C07Nom.DefaultCellStyle = DataGridViewCellStyle5
        Me.C07Nom.HeaderText = "Conceptos IDENTICOS con Diferente Codigo. (Reparar)"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C07Feh
        '
        Me.C07Feh.DataPropertyName = "C07Feh"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07Feh.DefaultCellStyle = DataGridViewCellStyle6
        Me.C07Feh.HeaderText = "Incorp."
        Me.C07Feh.Name = "C07Feh"
        Me.C07Feh.ReadOnly = True
        Me.C07Feh.ToolTipText = "Fecha de Creacion"
        Me.C07Feh.Width = 80
        '
        'C07CanTot
        '
        Me.C07CanTot.DataPropertyName = "C07CanTot"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07CanTot.DefaultCellStyle = DataGridViewCellStyle7
        Me.C07CanTot.HeaderText = "Usos"
        Me.C07CanTot.Name = "C07CanTot"
        Me.C07CanTot.ReadOnly = True
        Me.C07CanTot.Width = 70
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Eliminar"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(30, 34)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(407, 40)
        Me.LblTit.TabIndex = 130
        Me.LblTit.Text = "Repara / Agrupa:  CONCEPTOS  o  MEMOS"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgUso
        '
        Me.DgUso.AllowUserToAddRows = False
        Me.DgUso.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgUso.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DgUso.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgUso.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgUso.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgUso.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DgUso.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgUso.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.w07Cod, Me.w07Desc, Me.w07Tabla, Me.w07Campo, Me.w07CanUso, Me.DataGridViewButtonColumn2})
        Me.DgUso.Location = New System.Drawing.Point(30, 82)
        Me.DgUso.Name = "DgUso"
        Me.DgUso.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgUso.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DgUso.RowHeadersWidth = 20
        Me.DgUso.Size = New System.Drawing.Size(673, 190)
        Me.DgUso.TabIndex = 132
        '
        'w07Cod
        '
        Me.w07Cod.DataPropertyName = "w07Cod"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.w07Cod.DefaultCellStyle = DataGridViewCellStyle11
        Me.w07Cod.HeaderText = "Codigo"
        Me.w07Cod.Name = "w07Cod"
        Me.w07Cod.ReadOnly = True
        Me.w07Cod.Width = 60
        '
        'w07Desc
        '
        Me.w07Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.w07Desc.DataPropertyName = "w07Desc"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.w07Desc.DefaultCellStyle = DataGridViewCellStyle12
        Me.w07Desc.HeaderText = "Descripcion de Tabla DONDE se usa"
        Me.w07Desc.Name = "w07Desc"
        Me.w07Desc.ReadOnly = True
        '
        'w07Tabla
        '
        Me.w07Tabla.DataPropertyName = "w07Tabla"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.w07Tabla.DefaultCellStyle = DataGridViewCellStyle13
        Me.w07Tabla.HeaderText = "Nombre de Tabla"
        Me.w07Tabla.Name = "w07Tabla"
        Me.w07Tabla.ReadOnly = True
        Me.w07Tabla.Width = 200
        '
        'w07Campo
        '
        Me.w07Campo.DataPropertyName = "w07Campo"
        Me.w07Campo.HeaderText = "Campo"
        Me.w07Campo.Name = "w07Campo"
        Me.w07Campo.ReadOnly = True
        Me.w07Campo.Visible = False
        '
        'w07CanUso
        '
        Me.w07CanUso.DataPropertyName = "w07CanUso"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.w07CanUso.DefaultCellStyle = DataGridViewCellStyle14
        Me.w07CanUso.HeaderText = "Usos"
        Me.w07CanUso.Name = "w07CanUso"
        Me.w07CanUso.ReadOnly = True
        Me.w07CanUso.Width = 70
        '
        'DataGridViewButtonColumn2
        '
        Me.DataGridViewButtonColumn2.DataPropertyName = "BtnVer"
        Me.DataGridViewButtonColumn2.HeaderText = ""
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.ReadOnly = True
        Me.DataGridViewButtonColumn2.Text = "Ver Uso"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Width = 50
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(33, 282)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(670, 23)
        Me.ProgressBar1.TabIndex = 134
        Me.ProgressBar1.Visible = False
        '
        'TxtNamSim
        '
        Me.TxtNamSim.BackColor = System.Drawing.Color.PapayaWhip
        Me.TxtNamSim.Location = New System.Drawing.Point(115, 336)
        Me.TxtNamSim.MaxLength = 100
        Me.TxtNamSim.Name = "TxtNamSim"
        Me.TxtNamSim.Size = New System.Drawing.Size(332, 20)
        Me.TxtNamSim.TabIndex = 135
        Me.TxtNamSim.TabStop = False
        Me.TxtNamSim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSimil
        '
        Me.BtnSimil.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSimil.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSimil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSimil.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSimil.Location = New System.Drawing.Point(622, 314)
        Me.BtnSimil.Name = "BtnSimil"
        Me.BtnSimil.Size = New System.Drawing.Size(80, 40)
        Me.BtnSimil.TabIndex = 136
        Me.BtnSimil.Text = "Buscar Similares"
        Me.BtnSimil.UseVisualStyleBackColor = False
        '
        'LblCod
        '
        Me.LblCod.BackColor = System.Drawing.Color.YellowGreen
        Me.LblCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCod.Location = New System.Drawing.Point(35, 311)
        Me.LblCod.Name = "LblCod"
        Me.LblCod.Size = New System.Drawing.Size(75, 22)
        Me.LblCod.TabIndex = 137
        Me.LblCod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNam
        '
        Me.LblNam.BackColor = System.Drawing.Color.YellowGreen
        Me.LblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNam.Location = New System.Drawing.Point(115, 311)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(390, 22)
        Me.LblNam.TabIndex = 138
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.Color.YellowGreen
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.Location = New System.Drawing.Point(509, 311)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(107, 22)
        Me.LblFecha.TabIndex = 139
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0701u
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(734, 717)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.LblNam)
        Me.Controls.Add(Me.LblCod)
        Me.Controls.Add(Me.BtnSimil)
        Me.Controls.Add(Me.TxtNamSim)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DgUso)
        Me.Controls.Add(Me.BtnAgrupar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgC07a)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0701u"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0701u"
        CType(Me.DgC07a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgUso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnAgrupar As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DgC07a As System.Windows.Forms.DataGridView
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents DgUso As DataGridView
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents w07Cod As DataGridViewTextBoxColumn
    Friend WithEvents w07Desc As DataGridViewTextBoxColumn
    Friend WithEvents w07Tabla As DataGridViewTextBoxColumn
    Friend WithEvents w07Campo As DataGridViewTextBoxColumn
    Friend WithEvents w07CanUso As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents C07Cod As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C07Feh As DataGridViewTextBoxColumn
    Friend WithEvents C07CanTot As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents TxtNamSim As TextBox
    Friend WithEvents BtnSimil As Button
    Friend WithEvents LblCod As Label
    Friend WithEvents LblNam As Label
    Friend WithEvents LblFecha As Label
End Class
