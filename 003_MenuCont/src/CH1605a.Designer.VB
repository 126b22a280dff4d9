<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1605a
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DGCon17 = New System.Windows.Forms.DataGridView()
        Me.GBox1 = New System.Windows.Forms.GroupBox()
        Me.LblIde16 = New System.Windows.Forms.Label()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.LblHaber = New System.Windows.Forms.Label()
        Me.LblDebe = New System.Windows.Forms.Label()
        Me.LblUs = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblBs = New System.Windows.Forms.Label()
        Me.LblMemo = New System.Windows.Forms.Label()
        Me.LblCpb = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17AuxL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17MDeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17MHab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17Cpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C17DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGCon17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(35, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1072, 32)
        Me.Label1.TabIndex = 247
        Me.Label1.Text = "Comprobante de Contabilidad   (Automático - NO colocado en el Mayor)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(920, 126)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(137, 16)
        Me.LblCanReg.TabIndex = 251
        Me.LblCanReg.Text = "Asientos: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DGCon17
        '
        Me.DGCon17.AllowUserToAddRows = False
        Me.DGCon17.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGCon17.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon17.BackgroundColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon17.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGCon17.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon17.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C03Nom, Me.C17AuxL, Me.C17CdcL, Me.C17Mon, Me.C17MDeb, Me.C17MHab, Me.C17Ref, Me.C17Cpt, Me.C17DoH})
        Me.DGCon17.Location = New System.Drawing.Point(32, 254)
        Me.DGCon17.Name = "DGCon17"
        Me.DGCon17.ReadOnly = True
        Me.DGCon17.RowHeadersWidth = 15
        Me.DGCon17.Size = New System.Drawing.Size(1078, 418)
        Me.DGCon17.TabIndex = 250
        '
        'GBox1
        '
        Me.GBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GBox1.BackColor = System.Drawing.Color.LightGray
        Me.GBox1.Controls.Add(Me.LblIde16)
        Me.GBox1.Controls.Add(Me.LblCanReg)
        Me.GBox1.Controls.Add(Me.BtnImprimir)
        Me.GBox1.Controls.Add(Me.LblHaber)
        Me.GBox1.Controls.Add(Me.LblDebe)
        Me.GBox1.Controls.Add(Me.LblUs)
        Me.GBox1.Controls.Add(Me.LblStatus)
        Me.GBox1.Controls.Add(Me.BtnSalir)
        Me.GBox1.Controls.Add(Me.LblBs)
        Me.GBox1.Controls.Add(Me.LblMemo)
        Me.GBox1.Controls.Add(Me.LblCpb)
        Me.GBox1.Controls.Add(Me.LblFecha)
        Me.GBox1.Controls.Add(Me.LblCia)
        Me.GBox1.Controls.Add(Me.Label6)
        Me.GBox1.Controls.Add(Me.Label4)
        Me.GBox1.Controls.Add(Me.Label7)
        Me.GBox1.Controls.Add(Me.Label2)
        Me.GBox1.Location = New System.Drawing.Point(35, 63)
        Me.GBox1.Name = "GBox1"
        Me.GBox1.Size = New System.Drawing.Size(1072, 187)
        Me.GBox1.TabIndex = 249
        Me.GBox1.TabStop = False
        '
        'LblIde16
        '
        Me.LblIde16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIde16.ForeColor = System.Drawing.Color.DarkRed
        Me.LblIde16.Location = New System.Drawing.Point(935, 74)
        Me.LblIde16.Name = "LblIde16"
        Me.LblIde16.Size = New System.Drawing.Size(122, 18)
        Me.LblIde16.TabIndex = 253
        Me.LblIde16.Text = "ID: "
        Me.LblIde16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnImprimir
        '
        Me.BtnImprimir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(834, 4)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(100, 40)
        Me.BtnImprimir.TabIndex = 252
        Me.BtnImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'LblHaber
        '
        Me.LblHaber.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHaber.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblHaber.Location = New System.Drawing.Point(628, 160)
        Me.LblHaber.Name = "LblHaber"
        Me.LblHaber.Size = New System.Drawing.Size(125, 22)
        Me.LblHaber.TabIndex = 239
        Me.LblHaber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDebe
        '
        Me.LblDebe.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDebe.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDebe.Location = New System.Drawing.Point(493, 160)
        Me.LblDebe.Name = "LblDebe"
        Me.LblDebe.Size = New System.Drawing.Size(125, 22)
        Me.LblDebe.TabIndex = 238
        Me.LblDebe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblUs
        '
        Me.LblUs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblUs.Location = New System.Drawing.Point(227, 160)
        Me.LblUs.Name = "LblUs"
        Me.LblUs.Size = New System.Drawing.Size(190, 22)
        Me.LblUs.TabIndex = 237
        Me.LblUs.Text = "Monto : "
        Me.LblUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatus
        '
        Me.LblStatus.AutoSize = True
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblStatus.Location = New System.Drawing.Point(773, 163)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(26, 16)
        Me.LblStatus.TabIndex = 236
        Me.LblStatus.Text = "Sit"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(958, 4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 40)
        Me.BtnSalir.TabIndex = 248
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblBs
        '
        Me.LblBs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBs.Location = New System.Drawing.Point(25, 160)
        Me.LblBs.Name = "LblBs"
        Me.LblBs.Size = New System.Drawing.Size(190, 22)
        Me.LblBs.TabIndex = 235
        Me.LblBs.Text = "Monto : "
        Me.LblBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMemo
        '
        Me.LblMemo.AutoSize = True
        Me.LblMemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMemo.Location = New System.Drawing.Point(181, 97)
        Me.LblMemo.Name = "LblMemo"
        Me.LblMemo.Size = New System.Drawing.Size(51, 18)
        Me.LblMemo.TabIndex = 200
        Me.LblMemo.Text = "Memo"
        Me.LblMemo.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblCpb
        '
        Me.LblCpb.AutoSize = True
        Me.LblCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCpb.ForeColor = System.Drawing.Color.DarkRed
        Me.LblCpb.Location = New System.Drawing.Point(181, 72)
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
        Me.LblFecha.Location = New System.Drawing.Point(181, 47)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(49, 18)
        Me.LblFecha.TabIndex = 198
        Me.LblFecha.Text = "Fecha"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblCia
        '
        Me.LblCia.AutoSize = True
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblCia.Location = New System.Drawing.Point(181, 22)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(33, 18)
        Me.LblCia.TabIndex = 197
        Me.LblCia.Text = "Cia"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(24, 45)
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
        Me.Label4.Location = New System.Drawing.Point(24, 70)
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
        Me.Label7.Location = New System.Drawing.Point(24, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 22)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "Memo : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(24, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 22)
        Me.Label2.TabIndex = 183
        Me.Label2.Text = "Compañía : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "CUENTA"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Width = 90
        '
        'C03Nom
        '
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre de la Cuenta"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        Me.C03Nom.Width = 250
        '
        'C17AuxL
        '
        Me.C17AuxL.DataPropertyName = "C17AuxL"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17AuxL.DefaultCellStyle = DataGridViewCellStyle3
        Me.C17AuxL.HeaderText = "Auxiliar"
        Me.C17AuxL.Name = "C17AuxL"
        Me.C17AuxL.ReadOnly = True
        Me.C17AuxL.Width = 70
        '
        'C17CdcL
        '
        Me.C17CdcL.DataPropertyName = "C17CdcL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17CdcL.DefaultCellStyle = DataGridViewCellStyle4
        Me.C17CdcL.HeaderText = "C./Costo"
        Me.C17CdcL.Name = "C17CdcL"
        Me.C17CdcL.ReadOnly = True
        Me.C17CdcL.Width = 80
        '
        'C17Mon
        '
        Me.C17Mon.DataPropertyName = "C17Mon"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C17Mon.DefaultCellStyle = DataGridViewCellStyle5
        Me.C17Mon.HeaderText = "Monto"
        Me.C17Mon.Name = "C17Mon"
        Me.C17Mon.ReadOnly = True
        Me.C17Mon.Visible = False
        '
        'C17MDeb
        '
        Me.C17MDeb.DataPropertyName = "C17MDeb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C17MDeb.DefaultCellStyle = DataGridViewCellStyle6
        Me.C17MDeb.HeaderText = "Monto DEBE"
        Me.C17MDeb.Name = "C17MDeb"
        Me.C17MDeb.ReadOnly = True
        Me.C17MDeb.Width = 120
        '
        'C17MHab
        '
        Me.C17MHab.DataPropertyName = "C17MHab"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.NullValue = Nothing
        Me.C17MHab.DefaultCellStyle = DataGridViewCellStyle7
        Me.C17MHab.HeaderText = "Monto HABER"
        Me.C17MHab.Name = "C17MHab"
        Me.C17MHab.ReadOnly = True
        Me.C17MHab.Width = 120
        '
        'C17Ref
        '
        Me.C17Ref.DataPropertyName = "C17Ref"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        Me.C17Ref.DefaultCellStyle = DataGridViewCellStyle8
        Me.C17Ref.HeaderText = "Refer."
        Me.C17Ref.Name = "C17Ref"
        Me.C17Ref.ReadOnly = True
        Me.C17Ref.Width = 60
        '
        'C17Cpt
        '
        Me.C17Cpt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C17Cpt.DataPropertyName = "C17Cpt"
        Me.C17Cpt.HeaderText = "MEMO o CONCEPTO"
        Me.C17Cpt.Name = "C17Cpt"
        Me.C17Cpt.ReadOnly = True
        '
        'C17DoH
        '
        Me.C17DoH.DataPropertyName = "C17DoH"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C17DoH.DefaultCellStyle = DataGridViewCellStyle9
        Me.C17DoH.HeaderText = "D/H"
        Me.C17DoH.Name = "C17DoH"
        Me.C17DoH.ReadOnly = True
        Me.C17DoH.Visible = False
        Me.C17DoH.Width = 30
        '
        'CH1605a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1144, 701)
        Me.Controls.Add(Me.DGCon17)
        Me.Controls.Add(Me.GBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CH1605a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1605a"
        CType(Me.DGCon17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents DGCon17 As System.Windows.Forms.DataGridView
    Friend WithEvents GBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblUs As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblBs As System.Windows.Forms.Label
    Friend WithEvents LblMemo As System.Windows.Forms.Label
    Friend WithEvents LblCpb As System.Windows.Forms.Label
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents LblHaber As System.Windows.Forms.Label
    Friend WithEvents LblDebe As System.Windows.Forms.Label
    Friend WithEvents LblIde16 As System.Windows.Forms.Label
    Friend WithEvents C03CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17AuxL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17CdcL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17MDeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17MHab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17Cpt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C17DoH As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
