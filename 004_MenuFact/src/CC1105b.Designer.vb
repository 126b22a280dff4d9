<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1105b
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1105b))
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgClt12 = New System.Windows.Forms.DataGridView()
        Me.C12IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12QFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12FEmi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Chq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblMonB = New System.Windows.Forms.Label()
        Me.LblMonD = New System.Windows.Forms.Label()
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1056, 29)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(82, 34)
        Me.BtnSalir.TabIndex = 162
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(44, 29)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(817, 32)
        Me.LblTit.TabIndex = 163
        Me.LblTit.Text = "Documentos de Cobranza Asociados Por Numero de Referencia"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgClt12
        '
        Me.DgClt12.AllowUserToAddRows = False
        Me.DgClt12.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGray
        Me.DgClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DgClt12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgClt12.BackgroundColor = System.Drawing.Color.LightGray
        Me.DgClt12.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12IdeR, Me.C12IdeR1, Me.C12Cia, Me.C12Age, Me.C12Clt, Me.C12Que, Me.C12Fac, Me.C12QFac, Me.C12Trn, Me.I05Nom, Me.C12FEmi, Me.C12Mon, Me.C12MonD, Me.C12Doc, Me.C12Bco, Me.C12Cta, Me.C12Chq, Me.BtnVer})
        Me.DgClt12.Location = New System.Drawing.Point(38, 94)
        Me.DgClt12.Name = "DgClt12"
        Me.DgClt12.ReadOnly = True
        Me.DgClt12.RowHeadersWidth = 21
        Me.DgClt12.Size = New System.Drawing.Size(1100, 330)
        Me.DgClt12.TabIndex = 164
        '
        'C12IdeR
        '
        Me.C12IdeR.DataPropertyName = "C12IdeR"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12IdeR.DefaultCellStyle = DataGridViewCellStyle9
        Me.C12IdeR.HeaderText = "I.D. Doc."
        Me.C12IdeR.Name = "C12IdeR"
        Me.C12IdeR.ReadOnly = True
        Me.C12IdeR.Visible = False
        Me.C12IdeR.Width = 70
        '
        'C12IdeR1
        '
        Me.C12IdeR1.DataPropertyName = "C12IdeR1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12IdeR1.DefaultCellStyle = DataGridViewCellStyle10
        Me.C12IdeR1.HeaderText = "I.D. Cobro"
        Me.C12IdeR1.Name = "C12IdeR1"
        Me.C12IdeR1.ReadOnly = True
        Me.C12IdeR1.Visible = False
        Me.C12IdeR1.Width = 70
        '
        'C12Cia
        '
        Me.C12Cia.DataPropertyName = "C12Cia"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Cia.DefaultCellStyle = DataGridViewCellStyle11
        Me.C12Cia.HeaderText = "Cia,"
        Me.C12Cia.Name = "C12Cia"
        Me.C12Cia.ReadOnly = True
        Me.C12Cia.Width = 40
        '
        'C12Age
        '
        Me.C12Age.DataPropertyName = "C12Age"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Age.DefaultCellStyle = DataGridViewCellStyle12
        Me.C12Age.HeaderText = "Age."
        Me.C12Age.Name = "C12Age"
        Me.C12Age.ReadOnly = True
        Me.C12Age.Width = 40
        '
        'C12Clt
        '
        Me.C12Clt.DataPropertyName = "C12Clt"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Clt.DefaultCellStyle = DataGridViewCellStyle1
        Me.C12Clt.HeaderText = "Cliente"
        Me.C12Clt.Name = "C12Clt"
        Me.C12Clt.ReadOnly = True
        Me.C12Clt.Width = 70
        '
        'C12Que
        '
        Me.C12Que.DataPropertyName = "C12Que"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Que.DefaultCellStyle = DataGridViewCellStyle2
        Me.C12Que.HeaderText = "T/D"
        Me.C12Que.Name = "C12Que"
        Me.C12Que.ReadOnly = True
        Me.C12Que.Visible = False
        Me.C12Que.Width = 30
        '
        'C12Fac
        '
        Me.C12Fac.DataPropertyName = "C12Fac"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Fac.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12Fac.HeaderText = "Nro. Fac."
        Me.C12Fac.Name = "C12Fac"
        Me.C12Fac.ReadOnly = True
        Me.C12Fac.Visible = False
        Me.C12Fac.Width = 80
        '
        'C12QFac
        '
        Me.C12QFac.DataPropertyName = "C12QFac"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12QFac.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12QFac.HeaderText = "Factura"
        Me.C12QFac.Name = "C12QFac"
        Me.C12QFac.ReadOnly = True
        Me.C12QFac.ToolTipText = "Factura, Dev. NDb. NCr."
        Me.C12QFac.Width = 80
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12Trn.HeaderText = "Trn."
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.ReadOnly = True
        Me.C12Trn.Width = 40
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Concepto / Operacion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 220
        '
        'C12FEmi
        '
        Me.C12FEmi.DataPropertyName = "C12FEmi"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12FEmi.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12FEmi.HeaderText = "Fecha"
        Me.C12FEmi.Name = "C12FEmi"
        Me.C12FEmi.ReadOnly = True
        Me.C12FEmi.Width = 90
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        Me.C12Mon.DefaultCellStyle = DataGridViewCellStyle8
        Me.C12Mon.HeaderText = "Monto Bs."
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.ReadOnly = True
        Me.C12Mon.Width = 120
        '
        'C12MonD
        '
        Me.C12MonD.DataPropertyName = "C12MonD"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N5"
        Me.C12MonD.DefaultCellStyle = DataGridViewCellStyle18
        Me.C12MonD.HeaderText = "Monto US$"
        Me.C12MonD.Name = "C12MonD"
        Me.C12MonD.ReadOnly = True
        '
        'C12Doc
        '
        Me.C12Doc.DataPropertyName = "C12Doc"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C12Doc.DefaultCellStyle = DataGridViewCellStyle13
        Me.C12Doc.HeaderText = "Docmto."
        Me.C12Doc.Name = "C12Doc"
        Me.C12Doc.ReadOnly = True
        Me.C12Doc.Width = 60
        '
        'C12Bco
        '
        Me.C12Bco.DataPropertyName = "C12Bco"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Bco.DefaultCellStyle = DataGridViewCellStyle15
        Me.C12Bco.HeaderText = "Bco."
        Me.C12Bco.Name = "C12Bco"
        Me.C12Bco.ReadOnly = True
        Me.C12Bco.Width = 40
        '
        'C12Cta
        '
        Me.C12Cta.DataPropertyName = "C12Cta"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Cta.DefaultCellStyle = DataGridViewCellStyle16
        Me.C12Cta.HeaderText = "Cta."
        Me.C12Cta.Name = "C12Cta"
        Me.C12Cta.ReadOnly = True
        Me.C12Cta.ToolTipText = "Numero de Cuenta de Banco"
        Me.C12Cta.Width = 40
        '
        'C12Chq
        '
        Me.C12Chq.DataPropertyName = "C12Chq"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        Me.C12Chq.DefaultCellStyle = DataGridViewCellStyle17
        Me.C12Chq.HeaderText = "Nro./Ref."
        Me.C12Chq.Name = "C12Chq"
        Me.C12Chq.ReadOnly = True
        Me.C12Chq.Width = 70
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
        'LblMonB
        '
        Me.LblMonB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonB.BackColor = System.Drawing.Color.Honeydew
        Me.LblMonB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonB.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonB.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMonB.Location = New System.Drawing.Point(629, 69)
        Me.LblMonB.Name = "LblMonB"
        Me.LblMonB.Size = New System.Drawing.Size(130, 23)
        Me.LblMonB.TabIndex = 165
        Me.LblMonB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonD
        '
        Me.LblMonD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonD.BackColor = System.Drawing.Color.Honeydew
        Me.LblMonD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonD.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMonD.Location = New System.Drawing.Point(760, 69)
        Me.LblMonD.Name = "LblMonD"
        Me.LblMonD.Size = New System.Drawing.Size(100, 23)
        Me.LblMonD.TabIndex = 166
        Me.LblMonD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CC1105b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1170, 457)
        Me.Controls.Add(Me.LblMonD)
        Me.Controls.Add(Me.LblMonB)
        Me.Controls.Add(Me.DgClt12)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1105b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1105b"
        CType(Me.DgClt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents DgClt12 As DataGridView
    Friend WithEvents C12IdeR As DataGridViewTextBoxColumn
    Friend WithEvents C12IdeR1 As DataGridViewTextBoxColumn
    Friend WithEvents C12Cia As DataGridViewTextBoxColumn
    Friend WithEvents C12Age As DataGridViewTextBoxColumn
    Friend WithEvents C12Clt As DataGridViewTextBoxColumn
    Friend WithEvents C12Que As DataGridViewTextBoxColumn
    Friend WithEvents C12Fac As DataGridViewTextBoxColumn
    Friend WithEvents C12QFac As DataGridViewTextBoxColumn
    Friend WithEvents C12Trn As DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C12FEmi As DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As DataGridViewTextBoxColumn
    Friend WithEvents C12MonD As DataGridViewTextBoxColumn
    Friend WithEvents C12Doc As DataGridViewTextBoxColumn
    Friend WithEvents C12Bco As DataGridViewTextBoxColumn
    Friend WithEvents C12Cta As DataGridViewTextBoxColumn
    Friend WithEvents C12Chq As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents LblMonB As Label
    Friend WithEvents LblMonD As Label
End Class
