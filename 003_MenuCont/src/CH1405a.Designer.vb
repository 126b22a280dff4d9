<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1405a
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
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DGCon15 = New System.Windows.Forms.DataGridView()
        Me.GBox1 = New System.Windows.Forms.GroupBox()
        Me.LblAuto = New System.Windows.Forms.Label()
        Me.LblIdeCpb = New System.Windows.Forms.Label()
        Me.LblSys = New System.Windows.Forms.Label()
        Me.LblOperador = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblBs = New System.Windows.Forms.Label()
        Me.LblUs = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.LblMemo = New System.Windows.Forms.Label()
        Me.LblCpb = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblDeb = New System.Windows.Forms.Label()
        Me.LblHab = New System.Windows.Forms.Label()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15AuxL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15MDeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15MHab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C15Orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGCon15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(60, 645)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(56, 15)
        Me.LblCanReg.TabIndex = 246
        Me.LblCanReg.Text = "Cantidad"
        '
        'DGCon15
        '
        Me.DGCon15.AllowUserToAddRows = False
        Me.DGCon15.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DGCon15.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon15.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon15.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGCon15.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon15.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C03Nom, Me.C15AuxL, Me.C15CdcL, Me.C15Mon, Me.C15MDeb, Me.C15MHab, Me.C15Ref, Me.C07Nom, Me.C15DoH, Me.C15Orden})
        Me.DGCon15.Location = New System.Drawing.Point(43, 188)
        Me.DGCon15.Name = "DGCon15"
        Me.DGCon15.ReadOnly = True
        Me.DGCon15.Size = New System.Drawing.Size(1100, 449)
        Me.DGCon15.TabIndex = 245
        '
        'GBox1
        '
        Me.GBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GBox1.BackColor = System.Drawing.Color.LightGray
        Me.GBox1.Controls.Add(Me.LblAuto)
        Me.GBox1.Controls.Add(Me.LblIdeCpb)
        Me.GBox1.Controls.Add(Me.LblSys)
        Me.GBox1.Controls.Add(Me.LblOperador)
        Me.GBox1.Controls.Add(Me.Label3)
        Me.GBox1.Controls.Add(Me.LblBs)
        Me.GBox1.Controls.Add(Me.LblUs)
        Me.GBox1.Controls.Add(Me.LblStatus)
        Me.GBox1.Controls.Add(Me.LblMemo)
        Me.GBox1.Controls.Add(Me.LblCpb)
        Me.GBox1.Controls.Add(Me.LblFecha)
        Me.GBox1.Controls.Add(Me.Label6)
        Me.GBox1.Controls.Add(Me.Label4)
        Me.GBox1.Controls.Add(Me.Label7)
        Me.GBox1.Location = New System.Drawing.Point(43, 62)
        Me.GBox1.Name = "GBox1"
        Me.GBox1.Size = New System.Drawing.Size(1100, 124)
        Me.GBox1.TabIndex = 244
        Me.GBox1.TabStop = False
        '
        'LblAuto
        '
        Me.LblAuto.AutoSize = True
        Me.LblAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAuto.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblAuto.Location = New System.Drawing.Point(567, 22)
        Me.LblAuto.Name = "LblAuto"
        Me.LblAuto.Size = New System.Drawing.Size(76, 16)
        Me.LblAuto.TabIndex = 242
        Me.LblAuto.Text = "Nro. Con.:"
        Me.LblAuto.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblIdeCpb
        '
        Me.LblIdeCpb.AutoSize = True
        Me.LblIdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdeCpb.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblIdeCpb.Location = New System.Drawing.Point(859, 22)
        Me.LblIdeCpb.Name = "LblIdeCpb"
        Me.LblIdeCpb.Size = New System.Drawing.Size(34, 16)
        Me.LblIdeCpb.TabIndex = 241
        Me.LblIdeCpb.Text = "Ide:"
        Me.LblIdeCpb.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblSys
        '
        Me.LblSys.AutoSize = True
        Me.LblSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSys.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblSys.Location = New System.Drawing.Point(567, 72)
        Me.LblSys.Name = "LblSys"
        Me.LblSys.Size = New System.Drawing.Size(63, 16)
        Me.LblSys.TabIndex = 240
        Me.LblSys.Text = "Modulo:"
        Me.LblSys.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblOperador
        '
        Me.LblOperador.AutoSize = True
        Me.LblOperador.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperador.Location = New System.Drawing.Point(173, 97)
        Me.LblOperador.Name = "LblOperador"
        Me.LblOperador.Size = New System.Drawing.Size(50, 15)
        Me.LblOperador.TabIndex = 239
        Me.LblOperador.Text = "Usuario"
        Me.LblOperador.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(16, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 22)
        Me.Label3.TabIndex = 238
        Me.Label3.Text = "Operador : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBs
        '
        Me.LblBs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBs.Location = New System.Drawing.Point(567, 95)
        Me.LblBs.Name = "LblBs"
        Me.LblBs.Size = New System.Drawing.Size(220, 22)
        Me.LblBs.TabIndex = 235
        Me.LblBs.Text = "Monto : "
        Me.LblBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblUs
        '
        Me.LblUs.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblUs.Location = New System.Drawing.Point(855, 95)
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
        Me.LblStatus.Location = New System.Drawing.Point(859, 72)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(26, 16)
        Me.LblStatus.TabIndex = 236
        Me.LblStatus.Text = "Sit"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LblMemo
        '
        Me.LblMemo.AutoSize = True
        Me.LblMemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMemo.Location = New System.Drawing.Point(173, 72)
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
        Me.LblCpb.Location = New System.Drawing.Point(173, 22)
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
        Me.LblFecha.Location = New System.Drawing.Point(173, 47)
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
        Me.Label6.Location = New System.Drawing.Point(16, 45)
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
        Me.Label4.Location = New System.Drawing.Point(16, 20)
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
        Me.Label7.Location = New System.Drawing.Point(16, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 22)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "Memo : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(43, 5)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(1008, 55)
        Me.LblTit.TabIndex = 242
        Me.LblTit.Text = "Comprobantes de Contabilidad  (En Proceso de Cuadre)"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1057, 5)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(86, 55)
        Me.BtnSalir.TabIndex = 243
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblDeb
        '
        Me.LblDeb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDeb.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDeb.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDeb.Location = New System.Drawing.Point(561, 640)
        Me.LblDeb.Name = "LblDeb"
        Me.LblDeb.Size = New System.Drawing.Size(150, 22)
        Me.LblDeb.TabIndex = 247
        Me.LblDeb.Text = "Debe: "
        Me.LblDeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblHab
        '
        Me.LblHab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblHab.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblHab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblHab.Location = New System.Drawing.Point(720, 640)
        Me.LblHab.Name = "LblHab"
        Me.LblHab.Size = New System.Drawing.Size(150, 22)
        Me.LblHab.TabIndex = 248
        Me.LblHab.Text = "Haber:  "
        Me.LblHab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.C03Nom.Width = 250
        '
        'C15AuxL
        '
        Me.C15AuxL.DataPropertyName = "C15AuxL"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15AuxL.DefaultCellStyle = DataGridViewCellStyle3
        Me.C15AuxL.HeaderText = "Auxiliar"
        Me.C15AuxL.Name = "C15AuxL"
        Me.C15AuxL.ReadOnly = True
        Me.C15AuxL.Width = 80
        '
        'C15CdcL
        '
        Me.C15CdcL.DataPropertyName = "C15CdcL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15CdcL.DefaultCellStyle = DataGridViewCellStyle4
        Me.C15CdcL.HeaderText = "C./Costo"
        Me.C15CdcL.Name = "C15CdcL"
        Me.C15CdcL.ReadOnly = True
        Me.C15CdcL.Width = 80
        '
        'C15Mon
        '
        Me.C15Mon.DataPropertyName = "C15Mon"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C15Mon.DefaultCellStyle = DataGridViewCellStyle5
        Me.C15Mon.HeaderText = "Monto"
        Me.C15Mon.Name = "C15Mon"
        Me.C15Mon.ReadOnly = True
        Me.C15Mon.Visible = False
        '
        'C15MDeb
        '
        Me.C15MDeb.DataPropertyName = "C15MDeb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C15MDeb.DefaultCellStyle = DataGridViewCellStyle6
        Me.C15MDeb.HeaderText = "Monto DEBE"
        Me.C15MDeb.Name = "C15MDeb"
        Me.C15MDeb.ReadOnly = True
        Me.C15MDeb.Width = 120
        '
        'C15MHab
        '
        Me.C15MHab.DataPropertyName = "C15MHab"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.NullValue = Nothing
        Me.C15MHab.DefaultCellStyle = DataGridViewCellStyle7
        Me.C15MHab.HeaderText = "Monto HABER"
        Me.C15MHab.Name = "C15MHab"
        Me.C15MHab.ReadOnly = True
        Me.C15MHab.Width = 120
        '
        'C15Ref
        '
        Me.C15Ref.DataPropertyName = "C15Ref"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        Me.C15Ref.DefaultCellStyle = DataGridViewCellStyle8
        Me.C15Ref.HeaderText = "Refer."
        Me.C15Ref.Name = "C15Ref"
        Me.C15Ref.ReadOnly = True
        Me.C15Ref.Width = 60
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "MEMO o CONCEPTO"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C15DoH
        '
        Me.C15DoH.DataPropertyName = "C15DoH"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15DoH.DefaultCellStyle = DataGridViewCellStyle9
        Me.C15DoH.HeaderText = "D/H"
        Me.C15DoH.Name = "C15DoH"
        Me.C15DoH.ReadOnly = True
        Me.C15DoH.Visible = False
        Me.C15DoH.Width = 30
        '
        'C15Orden
        '
        Me.C15Orden.DataPropertyName = "C15Orden"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C15Orden.DefaultCellStyle = DataGridViewCellStyle10
        Me.C15Orden.HeaderText = "Orden"
        Me.C15Orden.Name = "C15Orden"
        Me.C15Orden.ReadOnly = True
        Me.C15Orden.ToolTipText = "Orden de Grabacion Manual"
        Me.C15Orden.Width = 40
        '
        'CH1405a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 691)
        Me.Controls.Add(Me.LblHab)
        Me.Controls.Add(Me.LblDeb)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGCon15)
        Me.Controls.Add(Me.GBox1)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "CH1405a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1405a - (Lanmedex-Contabilidad)"
        CType(Me.DGCon15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBox1.ResumeLayout(False)
        Me.GBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents DGCon15 As System.Windows.Forms.DataGridView
    Friend WithEvents GBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblUs As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblBs As System.Windows.Forms.Label
    Friend WithEvents LblMemo As System.Windows.Forms.Label
    Friend WithEvents LblCpb As System.Windows.Forms.Label
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblDeb As System.Windows.Forms.Label
    Friend WithEvents LblHab As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblOperador As System.Windows.Forms.Label
    Friend WithEvents LblSys As System.Windows.Forms.Label
    Friend WithEvents LblIdeCpb As System.Windows.Forms.Label
    Friend WithEvents LblAuto As System.Windows.Forms.Label
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C15AuxL As DataGridViewTextBoxColumn
    Friend WithEvents C15CdcL As DataGridViewTextBoxColumn
    Friend WithEvents C15Mon As DataGridViewTextBoxColumn
    Friend WithEvents C15MDeb As DataGridViewTextBoxColumn
    Friend WithEvents C15MHab As DataGridViewTextBoxColumn
    Friend WithEvents C15Ref As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C15DoH As DataGridViewTextBoxColumn
    Friend WithEvents C15Orden As DataGridViewTextBoxColumn
End Class
