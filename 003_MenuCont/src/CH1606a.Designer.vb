<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1606a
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC16Sys = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DgCon16 = New System.Windows.Forms.DataGridView()
        Me.C16Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Cpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16FehM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblLeidos = New System.Windows.Forms.Label()
        Me.TxtC16CPB = New System.Windows.Forms.TextBox()
        Me.TxtC16IdeCpb = New System.Windows.Forms.TextBox()
        Me.TxtC16TIP = New System.Windows.Forms.TextBox()
        Me.LblTitTip = New System.Windows.Forms.Label()
        Me.LblTitCia = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        CType(Me.DgCon16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(21, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1099, 32)
        Me.Label1.TabIndex = 268
        Me.Label1.Text = "Consulta:  Comprobantes de Contabilidad   (Automáticos - No colocados en el Mayor" & _
    ")"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(393, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 25)
        Me.Label2.TabIndex = 290
        Me.Label2.Text = "Sistema:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC16Sys
        '
        Me.TxtC16Sys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16Sys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16Sys.Location = New System.Drawing.Point(477, 83)
        Me.TxtC16Sys.MaxLength = 3
        Me.TxtC16Sys.Name = "TxtC16Sys"
        Me.TxtC16Sys.Size = New System.Drawing.Size(57, 22)
        Me.TxtC16Sys.TabIndex = 5
        Me.TxtC16Sys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(566, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 25)
        Me.Label7.TabIndex = 289
        Me.Label7.Text = "Nro. I.D. : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(155, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 25)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "Comprobante:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgCon16
        '
        Me.DgCon16.AllowUserToAddRows = False
        Me.DgCon16.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgCon16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon16.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon16.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon16.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C16Tip, Me.C16Ejr, Me.C16Pdo, Me.C16EyP, Me.C16Feh, Me.C16Cpb, Me.C16Sys, Me.C16Mon, Me.C16Can, Me.C16Cpt, Me.C16MonD, Me.C16Nro, Me.C16IdeCpb, Me.C16User, Me.C16FehM, Me.BtnVer, Me.BtnSel})
        Me.DgCon16.Location = New System.Drawing.Point(21, 114)
        Me.DgCon16.Name = "DgCon16"
        Me.DgCon16.RowHeadersWidth = 15
        Me.DgCon16.Size = New System.Drawing.Size(1099, 569)
        Me.DgCon16.TabIndex = 11
        '
        'C16Tip
        '
        Me.C16Tip.DataPropertyName = "C16Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        Me.C16Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.C16Tip.HeaderText = "Tipo"
        Me.C16Tip.Name = "C16Tip"
        Me.C16Tip.Width = 35
        '
        'C16Ejr
        '
        Me.C16Ejr.DataPropertyName = "C16Ejr"
        Me.C16Ejr.HeaderText = "Ejr"
        Me.C16Ejr.Name = "C16Ejr"
        Me.C16Ejr.Visible = False
        '
        'C16Pdo
        '
        Me.C16Pdo.DataPropertyName = "C16Pdo"
        Me.C16Pdo.HeaderText = "Pdo"
        Me.C16Pdo.Name = "C16Pdo"
        Me.C16Pdo.Visible = False
        '
        'C16EyP
        '
        Me.C16EyP.DataPropertyName = "C16EyP"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle4.Format = "####-##"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.C16EyP.DefaultCellStyle = DataGridViewCellStyle4
        Me.C16EyP.HeaderText = "Ejrc-Pdo"
        Me.C16EyP.Name = "C16EyP"
        Me.C16EyP.Width = 60
        '
        'C16Feh
        '
        Me.C16Feh.DataPropertyName = "C16Feh"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16Feh.DefaultCellStyle = DataGridViewCellStyle5
        Me.C16Feh.HeaderText = "Fecha"
        Me.C16Feh.Name = "C16Feh"
        Me.C16Feh.Width = 80
        '
        'C16Cpb
        '
        Me.C16Cpb.DataPropertyName = "C16Cpb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.Format = "N0"
        Me.C16Cpb.DefaultCellStyle = DataGridViewCellStyle6
        Me.C16Cpb.HeaderText = "Comprobante"
        Me.C16Cpb.Name = "C16Cpb"
        Me.C16Cpb.Width = 80
        '
        'C16Sys
        '
        Me.C16Sys.DataPropertyName = "C16Sys"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16Sys.DefaultCellStyle = DataGridViewCellStyle7
        Me.C16Sys.HeaderText = "Sist."
        Me.C16Sys.Name = "C16Sys"
        Me.C16Sys.Width = 40
        '
        'C16Mon
        '
        Me.C16Mon.DataPropertyName = "C16Mon"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.Format = "N2"
        Me.C16Mon.DefaultCellStyle = DataGridViewCellStyle8
        Me.C16Mon.HeaderText = "Monto"
        Me.C16Mon.Name = "C16Mon"
        Me.C16Mon.Width = 130
        '
        'C16Can
        '
        Me.C16Can.DataPropertyName = "C16Can"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16Can.DefaultCellStyle = DataGridViewCellStyle9
        Me.C16Can.HeaderText = "Can."
        Me.C16Can.Name = "C16Can"
        Me.C16Can.ToolTipText = "Cabtidad de Asientos"
        Me.C16Can.Width = 40
        '
        'C16Cpt
        '
        Me.C16Cpt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C16Cpt.DataPropertyName = "C16Cpt"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C16Cpt.DefaultCellStyle = DataGridViewCellStyle10
        Me.C16Cpt.HeaderText = "Concepto o Memo"
        Me.C16Cpt.Name = "C16Cpt"
        '
        'C16MonD
        '
        Me.C16MonD.DataPropertyName = "C16MonD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N6"
        Me.C16MonD.DefaultCellStyle = DataGridViewCellStyle11
        Me.C16MonD.HeaderText = "Monto Us$"
        Me.C16MonD.Name = "C16MonD"
        Me.C16MonD.Visible = False
        Me.C16MonD.Width = 120
        '
        'C16Nro
        '
        Me.C16Nro.DataPropertyName = "C16Nro"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        Me.C16Nro.DefaultCellStyle = DataGridViewCellStyle12
        Me.C16Nro.HeaderText = "Nro.Interno"
        Me.C16Nro.Name = "C16Nro"
        Me.C16Nro.Visible = False
        Me.C16Nro.Width = 70
        '
        'C16IdeCpb
        '
        Me.C16IdeCpb.DataPropertyName = "C16IdeCpb"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16IdeCpb.DefaultCellStyle = DataGridViewCellStyle13
        Me.C16IdeCpb.HeaderText = "Nro.I.D."
        Me.C16IdeCpb.Name = "C16IdeCpb"
        Me.C16IdeCpb.Width = 70
        '
        'C16User
        '
        Me.C16User.DataPropertyName = "C16User"
        Me.C16User.HeaderText = "Operador"
        Me.C16User.Name = "C16User"
        Me.C16User.Visible = False
        Me.C16User.Width = 140
        '
        'C16FehM
        '
        Me.C16FehM.DataPropertyName = "C16FehM"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C16FehM.DefaultCellStyle = DataGridViewCellStyle14
        Me.C16FehM.HeaderText = "F./Modif."
        Me.C16FehM.Name = "C16FehM"
        Me.C16FehM.Visible = False
        Me.C16FehM.Width = 70
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'LblLeidos
        '
        Me.LblLeidos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLeidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLeidos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblLeidos.Location = New System.Drawing.Point(969, 90)
        Me.LblLeidos.Name = "LblLeidos"
        Me.LblLeidos.Size = New System.Drawing.Size(142, 16)
        Me.LblLeidos.TabIndex = 285
        Me.LblLeidos.Text = "Registros: "
        Me.LblLeidos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC16CPB
        '
        Me.TxtC16CPB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16CPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16CPB.Location = New System.Drawing.Point(270, 82)
        Me.TxtC16CPB.MaxLength = 7
        Me.TxtC16CPB.Name = "TxtC16CPB"
        Me.TxtC16CPB.Size = New System.Drawing.Size(88, 22)
        Me.TxtC16CPB.TabIndex = 3
        Me.TxtC16CPB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC16IdeCpb
        '
        Me.TxtC16IdeCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16IdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16IdeCpb.Location = New System.Drawing.Point(652, 83)
        Me.TxtC16IdeCpb.MaxLength = 7
        Me.TxtC16IdeCpb.Name = "TxtC16IdeCpb"
        Me.TxtC16IdeCpb.Size = New System.Drawing.Size(88, 22)
        Me.TxtC16IdeCpb.TabIndex = 7
        Me.TxtC16IdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC16TIP
        '
        Me.TxtC16TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16TIP.Location = New System.Drawing.Point(95, 82)
        Me.TxtC16TIP.MaxLength = 2
        Me.TxtC16TIP.Name = "TxtC16TIP"
        Me.TxtC16TIP.Size = New System.Drawing.Size(35, 22)
        Me.TxtC16TIP.TabIndex = 1
        Me.TxtC16TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.Location = New System.Drawing.Point(21, 80)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(72, 25)
        Me.LblTitTip.TabIndex = 283
        Me.LblTitTip.Text = "Tipo:"
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitCia
        '
        Me.LblTitCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitCia.Location = New System.Drawing.Point(21, 49)
        Me.LblTitCia.Name = "LblTitCia"
        Me.LblTitCia.Size = New System.Drawing.Size(719, 25)
        Me.LblTitCia.TabIndex = 281
        Me.LblTitCia.Text = "1.Compañía : "
        Me.LblTitCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(979, 54)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(64, 30)
        Me.BtnBuscar.TabIndex = 22
        Me.BtnBuscar.UseVisualStyleBackColor = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(1054, 54)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(64, 30)
        Me.BtnSalir.TabIndex = 24
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CH1606a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1144, 701)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC16Sys)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DgCon16)
        Me.Controls.Add(Me.LblLeidos)
        Me.Controls.Add(Me.TxtC16CPB)
        Me.Controls.Add(Me.TxtC16IdeCpb)
        Me.Controls.Add(Me.TxtC16TIP)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.LblTitCia)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CH1606a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1606a - (Sagu-Contabilidad)"
        CType(Me.DgCon16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC16Sys As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DgCon16 As System.Windows.Forms.DataGridView
    Friend WithEvents LblLeidos As System.Windows.Forms.Label
    Friend WithEvents TxtC16CPB As System.Windows.Forms.TextBox
    Friend WithEvents TxtC16IdeCpb As System.Windows.Forms.TextBox
    Friend WithEvents TxtC16TIP As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents LblTitCia As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents C16Tip As DataGridViewTextBoxColumn
    Friend WithEvents C16Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C16Pdo As DataGridViewTextBoxColumn
    Friend WithEvents C16EyP As DataGridViewTextBoxColumn
    Friend WithEvents C16Feh As DataGridViewTextBoxColumn
    Friend WithEvents C16Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C16Sys As DataGridViewTextBoxColumn
    Friend WithEvents C16Mon As DataGridViewTextBoxColumn
    Friend WithEvents C16Can As DataGridViewTextBoxColumn
    Friend WithEvents C16Cpt As DataGridViewTextBoxColumn
    Friend WithEvents C16MonD As DataGridViewTextBoxColumn
    Friend WithEvents C16Nro As DataGridViewTextBoxColumn
    Friend WithEvents C16IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C16User As DataGridViewTextBoxColumn
    Friend WithEvents C16FehM As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
