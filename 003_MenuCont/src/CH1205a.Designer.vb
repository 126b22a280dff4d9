<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1205a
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GBox1 = New System.Windows.Forms.GroupBox()
        Me.LblUs = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblBs = New System.Windows.Forms.Label()
        Me.LblMemo = New System.Windows.Forms.Label()
        Me.LblCpb = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DGCon13 = New System.Windows.Forms.DataGridView()
        Me.C13IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13AuxL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Debe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Habe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblHab = New System.Windows.Forms.Label()
        Me.LblDeb = New System.Windows.Forms.Label()
        Me.GBox1.SuspendLayout()
        CType(Me.DGCon13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GBox1
        '
        Me.GBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GBox1.BackColor = System.Drawing.Color.LightGray
        Me.GBox1.Controls.Add(Me.LblHab)
        Me.GBox1.Controls.Add(Me.LblUs)
        Me.GBox1.Controls.Add(Me.LblDeb)
        Me.GBox1.Controls.Add(Me.LblStatus)
        Me.GBox1.Controls.Add(Me.LblBs)
        Me.GBox1.Controls.Add(Me.LblCanReg)
        Me.GBox1.Controls.Add(Me.LblMemo)
        Me.GBox1.Controls.Add(Me.LblCpb)
        Me.GBox1.Controls.Add(Me.LblFecha)
        Me.GBox1.Controls.Add(Me.Label6)
        Me.GBox1.Controls.Add(Me.Label4)
        Me.GBox1.Controls.Add(Me.Label7)
        Me.GBox1.Location = New System.Drawing.Point(43, 62)
        Me.GBox1.Name = "GBox1"
        Me.GBox1.Size = New System.Drawing.Size(1100, 143)
        Me.GBox1.TabIndex = 239
        Me.GBox1.TabStop = False
        '
        'LblUs
        '
        Me.LblUs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblUs.Location = New System.Drawing.Point(866, 115)
        Me.LblUs.Name = "LblUs"
        Me.LblUs.Size = New System.Drawing.Size(220, 22)
        Me.LblUs.TabIndex = 237
        Me.LblUs.Text = "Monto : "
        Me.LblUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatus
        '
        Me.LblStatus.AutoSize = True
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblStatus.Location = New System.Drawing.Point(774, 67)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(26, 16)
        Me.LblStatus.TabIndex = 236
        Me.LblStatus.Text = "Sit"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblBs
        '
        Me.LblBs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBs.Location = New System.Drawing.Point(631, 115)
        Me.LblBs.Name = "LblBs"
        Me.LblBs.Size = New System.Drawing.Size(220, 22)
        Me.LblBs.TabIndex = 235
        Me.LblBs.Text = "Monto : "
        Me.LblBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMemo
        '
        Me.LblMemo.AutoSize = True
        Me.LblMemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMemo.Location = New System.Drawing.Point(173, 67)
        Me.LblMemo.Name = "LblMemo"
        Me.LblMemo.Size = New System.Drawing.Size(51, 18)
        Me.LblMemo.TabIndex = 200
        Me.LblMemo.Text = "Memo"
        '
        'LblCpb
        '
        Me.LblCpb.AutoSize = True
        Me.LblCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCpb.ForeColor = System.Drawing.Color.DarkRed
        Me.LblCpb.Location = New System.Drawing.Point(173, 42)
        Me.LblCpb.Name = "LblCpb"
        Me.LblCpb.Size = New System.Drawing.Size(37, 18)
        Me.LblCpb.TabIndex = 199
        Me.LblCpb.Text = "Tipo"
        Me.LblCpb.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblFecha
        '
        Me.LblFecha.AutoSize = True
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.Location = New System.Drawing.Point(173, 17)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(49, 18)
        Me.LblFecha.TabIndex = 198
        Me.LblFecha.Text = "Fecha"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(16, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 22)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Fecha : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(16, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 22)
        Me.Label4.TabIndex = 186
        Me.Label4.Text = "Comprobante : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(16, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 22)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "Memo : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1040, 10)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 50)
        Me.BtnSalir.TabIndex = 222
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(45, 10)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(881, 50)
        Me.LblTit.TabIndex = 220
        Me.LblTit.Text = "Comprobantes  (Actualizados en el Mayor)"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGCon13
        '
        Me.DGCon13.AllowUserToAddRows = False
        Me.DGCon13.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        Me.DGCon13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DGCon13.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGCon13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C13IdeCpb, Me.C13IdeMov, Me.C03CtaE, Me.C03Nom, Me.C13AuxL, Me.C13CdcL, Me.C13Mon, Me.C13Debe, Me.C13Habe, Me.C13Ref, Me.C07Nom, Me.C13DoH, Me.BtnVer})
        Me.DGCon13.Location = New System.Drawing.Point(43, 209)
        Me.DGCon13.Name = "DGCon13"
        Me.DGCon13.ReadOnly = True
        Me.DGCon13.Size = New System.Drawing.Size(1100, 451)
        Me.DGCon13.TabIndex = 240
        '
        'C13IdeCpb
        '
        Me.C13IdeCpb.DataPropertyName = "C13IdeCpb"
        Me.C13IdeCpb.HeaderText = "Ide.Cpb."
        Me.C13IdeCpb.Name = "C13IdeCpb"
        Me.C13IdeCpb.ReadOnly = True
        Me.C13IdeCpb.Visible = False
        '
        'C13IdeMov
        '
        Me.C13IdeMov.DataPropertyName = "C13IdeMov"
        Me.C13IdeMov.HeaderText = "Ide.Mov,"
        Me.C13IdeMov.Name = "C13IdeMov"
        Me.C13IdeMov.ReadOnly = True
        Me.C13IdeMov.Visible = False
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "CUENTA"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        '
        'C03Nom
        '
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre de la Cuenta"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        Me.C03Nom.Width = 290
        '
        'C13AuxL
        '
        Me.C13AuxL.DataPropertyName = "C13AuxL"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13AuxL.DefaultCellStyle = DataGridViewCellStyle13
        Me.C13AuxL.HeaderText = "Auxiliar"
        Me.C13AuxL.Name = "C13AuxL"
        Me.C13AuxL.ReadOnly = True
        Me.C13AuxL.Width = 70
        '
        'C13CdcL
        '
        Me.C13CdcL.DataPropertyName = "C13CdcL"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13CdcL.DefaultCellStyle = DataGridViewCellStyle14
        Me.C13CdcL.HeaderText = "C./Costo"
        Me.C13CdcL.Name = "C13CdcL"
        Me.C13CdcL.ReadOnly = True
        Me.C13CdcL.Width = 80
        '
        'C13Mon
        '
        Me.C13Mon.DataPropertyName = "C13Mon"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.C13Mon.DefaultCellStyle = DataGridViewCellStyle15
        Me.C13Mon.HeaderText = "Monto"
        Me.C13Mon.Name = "C13Mon"
        Me.C13Mon.ReadOnly = True
        Me.C13Mon.Visible = False
        '
        'C13Debe
        '
        Me.C13Debe.DataPropertyName = "C13Debe"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.NullValue = Nothing
        Me.C13Debe.DefaultCellStyle = DataGridViewCellStyle16
        Me.C13Debe.HeaderText = "Monto DEBE"
        Me.C13Debe.Name = "C13Debe"
        Me.C13Debe.ReadOnly = True
        Me.C13Debe.Width = 110
        '
        'C13Habe
        '
        Me.C13Habe.DataPropertyName = "C13Habe"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.NullValue = Nothing
        Me.C13Habe.DefaultCellStyle = DataGridViewCellStyle17
        Me.C13Habe.HeaderText = "Monto HABER"
        Me.C13Habe.Name = "C13Habe"
        Me.C13Habe.ReadOnly = True
        Me.C13Habe.Width = 110
        '
        'C13Ref
        '
        Me.C13Ref.DataPropertyName = "C13Ref"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C13Ref.DefaultCellStyle = DataGridViewCellStyle18
        Me.C13Ref.HeaderText = "Refer."
        Me.C13Ref.Name = "C13Ref"
        Me.C13Ref.ReadOnly = True
        Me.C13Ref.Width = 60
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "MEMO o CONCEPTO"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C13DoH
        '
        Me.C13DoH.DataPropertyName = "C13DoH"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13DoH.DefaultCellStyle = DataGridViewCellStyle19
        Me.C13DoH.HeaderText = "D/H"
        Me.C13DoH.Name = "C13DoH"
        Me.C13DoH.ReadOnly = True
        Me.C13DoH.Visible = False
        Me.C13DoH.Width = 30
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
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(17, 119)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(56, 15)
        Me.LblCanReg.TabIndex = 241
        Me.LblCanReg.Text = "Cantidad"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.Color.OliveDrab
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(932, 10)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(100, 50)
        Me.BtnPrint.TabIndex = 243
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblHab
        '
        Me.LblHab.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblHab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblHab.Location = New System.Drawing.Point(402, 115)
        Me.LblHab.Name = "LblHab"
        Me.LblHab.Size = New System.Drawing.Size(220, 22)
        Me.LblHab.TabIndex = 250
        Me.LblHab.Text = "Haber:  "
        Me.LblHab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDeb
        '
        Me.LblDeb.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDeb.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDeb.Location = New System.Drawing.Point(173, 114)
        Me.LblDeb.Name = "LblDeb"
        Me.LblDeb.Size = New System.Drawing.Size(220, 22)
        Me.LblDeb.TabIndex = 249
        Me.LblDeb.Text = "Debe: "
        Me.LblDeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH1205a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 691)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.DGCon13)
        Me.Controls.Add(Me.GBox1)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "CH1205a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1205a - (Sagu-Contabilidad) "
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        CType(Me.DGCon13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblCpb As System.Windows.Forms.Label
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblBs As System.Windows.Forms.Label
    Friend WithEvents DGCon13 As System.Windows.Forms.DataGridView
    Friend WithEvents LblUs As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents LblMemo As System.Windows.Forms.Label
    Friend WithEvents LblHab As System.Windows.Forms.Label
    Friend WithEvents LblDeb As System.Windows.Forms.Label
    Friend WithEvents C13IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C13IdeMov As DataGridViewTextBoxColumn
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C13AuxL As DataGridViewTextBoxColumn
    Friend WithEvents C13CdcL As DataGridViewTextBoxColumn
    Friend WithEvents C13Mon As DataGridViewTextBoxColumn
    Friend WithEvents C13Debe As DataGridViewTextBoxColumn
    Friend WithEvents C13Habe As DataGridViewTextBoxColumn
    Friend WithEvents C13Ref As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C13DoH As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
