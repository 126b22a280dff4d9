<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0806a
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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGCon08a = New System.Windows.Forms.DataGridView()
        Me.C08Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Sts = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Lok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Niv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.ComboSts = New System.Windows.Forms.ComboBox()
        CType(Me.DGCon08a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(479, 13)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(54, 13)
        Me.LblCanReg.TabIndex = 120
        Me.LblCanReg.Text = "Registros "
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(589, 11)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 34)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGCon08a
        '
        Me.DGCon08a.AllowUserToAddRows = False
        Me.DGCon08a.AllowUserToDeleteRows = False
        Me.DGCon08a.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon08a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DGCon08a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon08a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C08Cia, Me.C08Tip, Me.C08Sts, Me.C08Nom, Me.C08Nro, Me.C08IdeCpb, Me.C08Lok, Me.C08Niv, Me.BtnSel})
        Me.DGCon08a.Location = New System.Drawing.Point(16, 77)
        Me.DGCon08a.Name = "DGCon08a"
        Me.DGCon08a.ReadOnly = True
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon08a.RowHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DGCon08a.Size = New System.Drawing.Size(674, 368)
        Me.DGCon08a.TabIndex = 1
        '
        'C08Cia
        '
        Me.C08Cia.DataPropertyName = "C08Cia"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C08Cia.DefaultCellStyle = DataGridViewCellStyle23
        Me.C08Cia.HeaderText = "Cia."
        Me.C08Cia.Name = "C08Cia"
        Me.C08Cia.ReadOnly = True
        Me.C08Cia.Visible = False
        Me.C08Cia.Width = 50
        '
        'C08Tip
        '
        Me.C08Tip.DataPropertyName = "C08Tip"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C08Tip.DefaultCellStyle = DataGridViewCellStyle24
        Me.C08Tip.HeaderText = "Tipo"
        Me.C08Tip.Name = "C08Tip"
        Me.C08Tip.ReadOnly = True
        Me.C08Tip.Width = 50
        '
        'C08Sts
        '
        Me.C08Sts.DataPropertyName = "C08Sts"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C08Sts.DefaultCellStyle = DataGridViewCellStyle25
        Me.C08Sts.HeaderText = "St."
        Me.C08Sts.Name = "C08Sts"
        Me.C08Sts.ReadOnly = True
        Me.C08Sts.Width = 40
        '
        'C08Nom
        '
        Me.C08Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C08Nom.DataPropertyName = "C08Nom"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C08Nom.DefaultCellStyle = DataGridViewCellStyle26
        Me.C08Nom.HeaderText = "Tipo de Comprobante"
        Me.C08Nom.Name = "C08Nom"
        Me.C08Nom.ReadOnly = True
        '
        'C08Nro
        '
        Me.C08Nro.DataPropertyName = "C08Nro"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N0"
        Me.C08Nro.DefaultCellStyle = DataGridViewCellStyle27
        Me.C08Nro.HeaderText = "Ultimo"
        Me.C08Nro.Name = "C08Nro"
        Me.C08Nro.ReadOnly = True
        Me.C08Nro.Width = 70
        '
        'C08IdeCpb
        '
        Me.C08IdeCpb.DataPropertyName = "C08IdeCpb"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C08IdeCpb.DefaultCellStyle = DataGridViewCellStyle28
        Me.C08IdeCpb.HeaderText = "I.D.Cpb."
        Me.C08IdeCpb.Name = "C08IdeCpb"
        Me.C08IdeCpb.ReadOnly = True
        Me.C08IdeCpb.Width = 60
        '
        'C08Lok
        '
        Me.C08Lok.DataPropertyName = "C08Lok"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C08Lok.DefaultCellStyle = DataGridViewCellStyle29
        Me.C08Lok.HeaderText = "Lok"
        Me.C08Lok.Name = "C08Lok"
        Me.C08Lok.ReadOnly = True
        Me.C08Lok.Width = 35
        '
        'C08Niv
        '
        Me.C08Niv.DataPropertyName = "C08Niv"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C08Niv.DefaultCellStyle = DataGridViewCellStyle30
        Me.C08Niv.HeaderText = "Niv."
        Me.C08Niv.Name = "C08Niv"
        Me.C08Niv.ReadOnly = True
        Me.C08Niv.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(17, 14)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(428, 57)
        Me.LblTit.TabIndex = 119
        Me.LblTit.Text = "Directorio: TIPOS  de  COMPROBANTE"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboSts
        '
        Me.ComboSts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSts.FormattingEnabled = True
        Me.ComboSts.Items.AddRange(New Object() {"St: 0 - Tipos de Comprobante", "St: 1 - Comprobantes en proceso", "St: 2 - Comprobantes Abandonados", "St: 3 - Mostrar TODOS"})
        Me.ComboSts.Location = New System.Drawing.Point(476, 50)
        Me.ComboSts.Name = "ComboSts"
        Me.ComboSts.Size = New System.Drawing.Size(214, 21)
        Me.ComboSts.TabIndex = 2
        '
        'CH0806a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(709, 461)
        Me.Controls.Add(Me.ComboSts)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon08a)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0806a"
        Me.Text = "CH0806a - (Sagu-Contabilidad)"
        CType(Me.DGCon08a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DGCon08a As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents ComboSts As ComboBox
    Friend WithEvents C08Cia As DataGridViewTextBoxColumn
    Friend WithEvents C08Tip As DataGridViewTextBoxColumn
    Friend WithEvents C08Sts As DataGridViewTextBoxColumn
    Friend WithEvents C08Nom As DataGridViewTextBoxColumn
    Friend WithEvents C08Nro As DataGridViewTextBoxColumn
    Friend WithEvents C08IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C08Lok As DataGridViewTextBoxColumn
    Friend WithEvents C08Niv As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
