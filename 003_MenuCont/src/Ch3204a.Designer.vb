<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3204a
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnTxt = New System.Windows.Forms.Button()
        Me.BtnEliMov = New System.Windows.Forms.Button()
        Me.LblVer = New System.Windows.Forms.Label()
        Me.DgCon32 = New System.Windows.Forms.DataGridView()
        Me.C32FehR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Deb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Hab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblEyP = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        CType(Me.DgCon32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnTxt
        '
        Me.BtnTxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnTxt.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnTxt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTxt.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BtnTxt.Location = New System.Drawing.Point(807, 19)
        Me.BtnTxt.Name = "BtnTxt"
        Me.BtnTxt.Size = New System.Drawing.Size(122, 40)
        Me.BtnTxt.TabIndex = 55
        Me.BtnTxt.Text = "Cargar Edo.Cta. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del MAYOR"
        Me.BtnTxt.UseVisualStyleBackColor = False
        '
        'BtnEliMov
        '
        Me.BtnEliMov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliMov.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliMov.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliMov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliMov.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliMov.Location = New System.Drawing.Point(722, 19)
        Me.BtnEliMov.Name = "BtnEliMov"
        Me.BtnEliMov.Size = New System.Drawing.Size(73, 40)
        Me.BtnEliMov.TabIndex = 54
        Me.BtnEliMov.Text = "Eliminar"
        Me.BtnEliMov.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEliMov.UseVisualStyleBackColor = False
        '
        'LblVer
        '
        Me.LblVer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVer.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVer.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblVer.Location = New System.Drawing.Point(533, 18)
        Me.LblVer.Name = "LblVer"
        Me.LblVer.Size = New System.Drawing.Size(159, 100)
        Me.LblVer.TabIndex = 53
        Me.LblVer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DgCon32
        '
        Me.DgCon32.AllowUserToAddRows = False
        Me.DgCon32.AllowUserToDeleteRows = False
        Me.DgCon32.AllowUserToOrderColumns = True
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgCon32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DgCon32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon32.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DgCon32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C32FehR, Me.C32EyP, Me.C32Nro, Me.C32Memo, Me.C32Deb, Me.C32Hab, Me.C32Sal, Me.C32Ord, Me.C32Mon, Me.C32DoH})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon32.DefaultCellStyle = DataGridViewCellStyle8
        Me.DgCon32.Location = New System.Drawing.Point(36, 125)
        Me.DgCon32.Name = "DgCon32"
        Me.DgCon32.ReadOnly = True
        Me.DgCon32.RowHeadersWidth = 20
        Me.DgCon32.Size = New System.Drawing.Size(982, 478)
        Me.DgCon32.TabIndex = 52
        '
        'C32FehR
        '
        Me.C32FehR.DataPropertyName = "C32FehR"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32FehR.DefaultCellStyle = DataGridViewCellStyle9
        Me.C32FehR.HeaderText = "Fecha"
        Me.C32FehR.Name = "C32FehR"
        Me.C32FehR.ReadOnly = True
        Me.C32FehR.Width = 70
        '
        'C32EyP
        '
        Me.C32EyP.DataPropertyName = "C32EyP"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32EyP.DefaultCellStyle = DataGridViewCellStyle10
        Me.C32EyP.HeaderText = "Ejr.Pdo."
        Me.C32EyP.Name = "C32EyP"
        Me.C32EyP.ReadOnly = True
        Me.C32EyP.Width = 70
        '
        'C32Nro
        '
        Me.C32Nro.DataPropertyName = "C32Nro"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Nro.DefaultCellStyle = DataGridViewCellStyle11
        Me.C32Nro.HeaderText = "Referencia"
        Me.C32Nro.Name = "C32Nro"
        Me.C32Nro.ReadOnly = True
        Me.C32Nro.ToolTipText = "Numero Ref. a Conciliar"
        Me.C32Nro.Width = 80
        '
        'C32Memo
        '
        Me.C32Memo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C32Memo.DataPropertyName = "C32Memo"
        Me.C32Memo.HeaderText = "Concepto"
        Me.C32Memo.Name = "C32Memo"
        Me.C32Memo.ReadOnly = True
        Me.C32Memo.ToolTipText = "Texto Enviado en el Edo. de Cta."
        '
        'C32Deb
        '
        Me.C32Deb.DataPropertyName = "C32Deb"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.C32Deb.DefaultCellStyle = DataGridViewCellStyle12
        Me.C32Deb.HeaderText = "DEBE"
        Me.C32Deb.Name = "C32Deb"
        Me.C32Deb.ReadOnly = True
        Me.C32Deb.Width = 110
        '
        'C32Hab
        '
        Me.C32Hab.DataPropertyName = "C32Hab"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.C32Hab.DefaultCellStyle = DataGridViewCellStyle13
        Me.C32Hab.HeaderText = "HABER"
        Me.C32Hab.Name = "C32Hab"
        Me.C32Hab.ReadOnly = True
        Me.C32Hab.Width = 110
        '
        'C32Sal
        '
        Me.C32Sal.DataPropertyName = "C32Sal"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.C32Sal.DefaultCellStyle = DataGridViewCellStyle14
        Me.C32Sal.HeaderText = "SALDO"
        Me.C32Sal.Name = "C32Sal"
        Me.C32Sal.ReadOnly = True
        Me.C32Sal.Width = 110
        '
        'C32Ord
        '
        Me.C32Ord.DataPropertyName = "C32Ord"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Ord.DefaultCellStyle = DataGridViewCellStyle15
        Me.C32Ord.HeaderText = "Orden"
        Me.C32Ord.Name = "C32Ord"
        Me.C32Ord.ReadOnly = True
        Me.C32Ord.ToolTipText = "Orden de Presentacion del Edo. Cta."
        Me.C32Ord.Width = 50
        '
        'C32Mon
        '
        Me.C32Mon.DataPropertyName = "C32Mon"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.C32Mon.DefaultCellStyle = DataGridViewCellStyle4
        Me.C32Mon.HeaderText = "Monto"
        Me.C32Mon.Name = "C32Mon"
        Me.C32Mon.ReadOnly = True
        Me.C32Mon.Visible = False
        '
        'C32DoH
        '
        Me.C32DoH.DataPropertyName = "C32DoH"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32DoH.DefaultCellStyle = DataGridViewCellStyle5
        Me.C32DoH.HeaderText = "D/H"
        Me.C32DoH.Name = "C32DoH"
        Me.C32DoH.ReadOnly = True
        Me.C32DoH.Visible = False
        Me.C32DoH.Width = 40
        '
        'LblEyP
        '
        Me.LblEyP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblEyP.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblEyP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEyP.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblEyP.Location = New System.Drawing.Point(722, 65)
        Me.LblEyP.Name = "LblEyP"
        Me.LblEyP.Size = New System.Drawing.Size(296, 54)
        Me.LblEyP.TabIndex = 51
        Me.LblEyP.Text = "Ejercicio y Periodo:"
        Me.LblEyP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(940, 19)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(73, 40)
        Me.BtnSalir.TabIndex = 50
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCia.Location = New System.Drawing.Point(42, 65)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(459, 54)
        Me.LblCia.TabIndex = 49
        Me.LblCia.Text = "Compañia:"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo.Location = New System.Drawing.Point(42, 18)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(459, 45)
        Me.LblTitulo.TabIndex = 48
        Me.LblTitulo.Text = "Moviiento Contable" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solo Registros NO Conciliados"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch3204a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1054, 621)
        Me.Controls.Add(Me.BtnTxt)
        Me.Controls.Add(Me.BtnEliMov)
        Me.Controls.Add(Me.LblVer)
        Me.Controls.Add(Me.DgCon32)
        Me.Controls.Add(Me.LblEyP)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ch3204a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch3204a"
        CType(Me.DgCon32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnTxt As Windows.Forms.Button
    Friend WithEvents BtnEliMov As Windows.Forms.Button
    Friend WithEvents LblVer As Windows.Forms.Label
    Friend WithEvents DgCon32 As Windows.Forms.DataGridView
    Friend WithEvents C32FehR As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32EyP As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Nro As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Memo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Deb As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Hab As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Sal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Ord As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32Mon As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C32DoH As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblEyP As Windows.Forms.Label
    Friend WithEvents BtnSalir As Windows.Forms.Button
    Friend WithEvents LblCia As Windows.Forms.Label
    Friend WithEvents LblTitulo As Windows.Forms.Label
End Class
