<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3106a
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
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        Me.DgCon31 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.C31Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C31Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C31Cta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U62Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U62Ctb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C31EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C31Fg2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMov = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgCon31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'LblTitulo
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo.Location = New System.Drawing.Point(60, 30)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(511, 33)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Conciliacion Bancaria: Cuentas Conciliables"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label1
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(60, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 28)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Compañia:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TxtCia
        Me.TxtCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCia.Location = New System.Drawing.Point(188, 78)
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(383, 20)
        Me.TxtCia.TabIndex = 2
        Me.TxtCia.TabStop = False
        'DgCon31
        Me.DgCon31.AllowUserToAddRows = False
        Me.DgCon31.AllowUserToDeleteRows = False
        Me.DgCon31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon31.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon31.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon31.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon31.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C31Cia, Me.C31Bco, Me.U61Nam, Me.C31Cta, Me.U62Nam, Me.U62Ctb, Me.C31EyP, Me.C31Fg2, Me.BtnMov, Me.BtnVer})
        Me.DgCon31.Location = New System.Drawing.Point(30, 108)
        Me.DgCon31.Name = "DgCon31"
        Me.DgCon31.ReadOnly = True
        Me.DgCon31.RowHeadersWidth = 21
        Me.DgCon31.Size = New System.Drawing.Size(1021, 484)
        Me.DgCon31.TabIndex = 3
        'BtnSalir
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Location = New System.Drawing.Point(953, 58)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(93, 40)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.UseVisualStyleBackColor = False
        'C31Cia
        Me.C31Cia.DataPropertyName = "C31Cia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C31Cia.DefaultCellStyle = DataGridViewCellStyle2
        Me.C31Cia.HeaderText = "Cia."
        Me.C31Cia.Name = "C31Cia"
        Me.C31Cia.ReadOnly = True
        Me.C31Cia.Visible = False
        Me.C31Cia.Width = 40
        'C31Bco
        Me.C31Bco.DataPropertyName = "C31Bco"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C31Bco.DefaultCellStyle = DataGridViewCellStyle3
        Me.C31Bco.FillWeight = 40.0!
        Me.C31Bco.HeaderText = "Banco"
        Me.C31Bco.Name = "C31Bco"
        Me.C31Bco.ReadOnly = True
        Me.C31Bco.Width = 60
        'U61Nam
        Me.U61Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.U61Nam.DataPropertyName = "U61Nam"
        Me.U61Nam.HeaderText = "Nombre del Banco"
        Me.U61Nam.Name = "U61Nam"
        Me.U61Nam.ReadOnly = True
        'C31Cta
        Me.C31Cta.DataPropertyName = "C31Cta"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C31Cta.DefaultCellStyle = DataGridViewCellStyle4
        Me.C31Cta.HeaderText = "Cuenta"
        Me.C31Cta.Name = "C31Cta"
        Me.C31Cta.ReadOnly = True
        Me.C31Cta.Width = 60
        'U62Nam
        Me.U62Nam.DataPropertyName = "U62Nam"
        Me.U62Nam.HeaderText = "Descripcion"
        Me.U62Nam.Name = "U62Nam"
        Me.U62Nam.ReadOnly = True
        Me.U62Nam.Width = 230
        'U62Ctb
        Me.U62Ctb.DataPropertyName = "U62Ctb"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U62Ctb.DefaultCellStyle = DataGridViewCellStyle5
        Me.U62Ctb.HeaderText = "Cuenta Bancaria"
        Me.U62Ctb.Name = "U62Ctb"
        Me.U62Ctb.ReadOnly = True
        Me.U62Ctb.Width = 150
        'C31EyP
        Me.C31EyP.DataPropertyName = "C31EyP"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "####-##"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C31EyP.DefaultCellStyle = DataGridViewCellStyle6
        Me.C31EyP.HeaderText = "Ejr-Pdo"
        Me.C31EyP.Name = "C31EyP"
        Me.C31EyP.ReadOnly = True
        Me.C31EyP.ToolTipText = "Ejercicio y Periodo en Proceso"
        Me.C31EyP.Width = 60
        'C31Fg2
        Me.C31Fg2.DataPropertyName = "C31Fg2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C31Fg2.DefaultCellStyle = DataGridViewCellStyle7
        Me.C31Fg2.HeaderText = "Sit."
        Me.C31Fg2.Name = "C31Fg2"
        Me.C31Fg2.ReadOnly = True
        Me.C31Fg2.ToolTipText = "1:En Conciliacion"
        Me.C31Fg2.Width = 30
        'BtnMov
        Me.BtnMov.DataPropertyName = "BtnMov"
        Me.BtnMov.HeaderText = ""
        Me.BtnMov.Name = "BtnMov"
        Me.BtnMov.ReadOnly = True
        Me.BtnMov.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnMov.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnMov.Text = "Edo.Cta."
        Me.BtnMov.ToolTipText = "Documentos en Proceso de Conciliacion"
        Me.BtnMov.UseColumnTextForButtonValue = True
        Me.BtnMov.Width = 70
        'BtnVer
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnVer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Informacion Dettalla de la Cuenta"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        'Ch3106a
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1084, 621)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgCon31)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ch3106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch3106a"
        CType(Me.DgCon31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTitulo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCia As TextBox
    Friend WithEvents DgCon31 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents C31Cia As DataGridViewTextBoxColumn
    Friend WithEvents C31Bco As DataGridViewTextBoxColumn
    Friend WithEvents U61Nam As DataGridViewTextBoxColumn
    Friend WithEvents C31Cta As DataGridViewTextBoxColumn
    Friend WithEvents U62Nam As DataGridViewTextBoxColumn
    Friend WithEvents U62Ctb As DataGridViewTextBoxColumn
    Friend WithEvents C31EyP As DataGridViewTextBoxColumn
    Friend WithEvents C31Fg2 As DataGridViewTextBoxColumn
    Friend WithEvents BtnMov As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
