<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1206a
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
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblTitPdo = New System.Windows.Forms.Label()
        Me.LblTitEjr = New System.Windows.Forms.Label()
        Me.TxtC12Pdo = New System.Windows.Forms.TextBox()
        Me.DgCon12 = New System.Windows.Forms.DataGridView()
        Me.C12Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12FehM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtC12Ejr = New System.Windows.Forms.TextBox()
        Me.TxtC12CPB = New System.Windows.Forms.TextBox()
        Me.TxtC12IdeCpb = New System.Windows.Forms.TextBox()
        Me.TxtC12TIP = New System.Windows.Forms.TextBox()
        Me.LblTitTip = New System.Windows.Forms.Label()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC12Sys = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        CType(Me.DgCon12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(930, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 23)
        Me.Label7.TabIndex = 230
        Me.Label7.Text = "6.Numero I.D. : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitPdo
        '
        Me.LblTitPdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitPdo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitPdo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitPdo.Location = New System.Drawing.Point(930, 72)
        Me.LblTitPdo.Name = "LblTitPdo"
        Me.LblTitPdo.Size = New System.Drawing.Size(112, 23)
        Me.LblTitPdo.TabIndex = 228
        Me.LblTitPdo.Text = "4.Periodo : "
        Me.LblTitPdo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitEjr
        '
        Me.LblTitEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitEjr.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitEjr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitEjr.Location = New System.Drawing.Point(715, 72)
        Me.LblTitEjr.Name = "LblTitEjr"
        Me.LblTitEjr.Size = New System.Drawing.Size(112, 23)
        Me.LblTitEjr.TabIndex = 227
        Me.LblTitEjr.Text = "3.Ejercicio : "
        Me.LblTitEjr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC12Pdo
        '
        Me.TxtC12Pdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12Pdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Pdo.Location = New System.Drawing.Point(1043, 72)
        Me.TxtC12Pdo.MaxLength = 2
        Me.TxtC12Pdo.Name = "TxtC12Pdo"
        Me.TxtC12Pdo.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12Pdo.TabIndex = 4
        Me.TxtC12Pdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgCon12
        '
        Me.DgCon12.AllowUserToAddRows = False
        Me.DgCon12.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCon12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon12.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Ejr, Me.C12Pdo, Me.C12EyP, Me.C12Feh, Me.C12Tip, Me.C12Cpb, Me.C12Sys, Me.C12Mon, Me.C12Can, Me.C07Nom, Me.C12MonD, Me.C12IdeCpb, Me.C12User, Me.C12FehM, Me.BtnVer, Me.BtnSel})
        Me.DgCon12.Location = New System.Drawing.Point(27, 124)
        Me.DgCon12.Name = "DgCon12"
        Me.DgCon12.RowHeadersWidth = 21
        Me.DgCon12.Size = New System.Drawing.Size(1130, 550)
        Me.DgCon12.TabIndex = 11
        '
        'C12Ejr
        '
        Me.C12Ejr.DataPropertyName = "C12Ejr"
        Me.C12Ejr.HeaderText = "Ejr"
        Me.C12Ejr.Name = "C12Ejr"
        Me.C12Ejr.Visible = False
        '
        'C12Pdo
        '
        Me.C12Pdo.DataPropertyName = "C12Pdo"
        Me.C12Pdo.HeaderText = "Pdo"
        Me.C12Pdo.Name = "C12Pdo"
        Me.C12Pdo.Visible = False
        '
        'C12EyP
        '
        Me.C12EyP.DataPropertyName = "C12EyP"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle3.Format = "####-##"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.C12EyP.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12EyP.HeaderText = "Ejrc-Pdo"
        Me.C12EyP.Name = "C12EyP"
        Me.C12EyP.Width = 70
        '
        'C12Feh
        '
        Me.C12Feh.DataPropertyName = "C12Feh"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Feh.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12Feh.HeaderText = "Fecha"
        Me.C12Feh.Name = "C12Feh"
        Me.C12Feh.Width = 80
        '
        'C12Tip
        '
        Me.C12Tip.DataPropertyName = "C12Tip"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Navy
        Me.C12Tip.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12Tip.HeaderText = "Tipo"
        Me.C12Tip.Name = "C12Tip"
        Me.C12Tip.Width = 40
        '
        'C12Cpb
        '
        Me.C12Cpb.DataPropertyName = "C12Cpb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C12Cpb.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12Cpb.HeaderText = "Comprobante"
        Me.C12Cpb.Name = "C12Cpb"
        Me.C12Cpb.Width = 80
        '
        'C12Sys
        '
        Me.C12Sys.DataPropertyName = "C12Sys"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Sys.DefaultCellStyle = DataGridViewCellStyle7
        Me.C12Sys.HeaderText = "Sistema"
        Me.C12Sys.Name = "C12Sys"
        Me.C12Sys.Width = 50
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle8.Format = "N2"
        Me.C12Mon.DefaultCellStyle = DataGridViewCellStyle8
        Me.C12Mon.HeaderText = "Monto"
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.Width = 120
        '
        'C12Can
        '
        Me.C12Can.DataPropertyName = "C12Can"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C12Can.DefaultCellStyle = DataGridViewCellStyle9
        Me.C12Can.HeaderText = "Asientos"
        Me.C12Can.Name = "C12Can"
        Me.C12Can.Width = 50
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C07Nom.DefaultCellStyle = DataGridViewCellStyle10
        Me.C07Nom.HeaderText = "Concepto o Memo"
        Me.C07Nom.Name = "C07Nom"
        '
        'C12MonD
        '
        Me.C12MonD.DataPropertyName = "C12MonD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N6"
        Me.C12MonD.DefaultCellStyle = DataGridViewCellStyle11
        Me.C12MonD.HeaderText = "Monto Us$"
        Me.C12MonD.Name = "C12MonD"
        Me.C12MonD.Visible = False
        Me.C12MonD.Width = 120
        '
        'C12IdeCpb
        '
        Me.C12IdeCpb.DataPropertyName = "C12IdeCpb"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12IdeCpb.DefaultCellStyle = DataGridViewCellStyle12
        Me.C12IdeCpb.HeaderText = "Nro.I.D."
        Me.C12IdeCpb.Name = "C12IdeCpb"
        Me.C12IdeCpb.Width = 70
        '
        'C12User
        '
        Me.C12User.DataPropertyName = "C12User"
        Me.C12User.HeaderText = "Operador"
        Me.C12User.Name = "C12User"
        Me.C12User.Visible = False
        Me.C12User.Width = 150
        '
        'C12FehM
        '
        Me.C12FehM.DataPropertyName = "C12FehM"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12FehM.DefaultCellStyle = DataGridViewCellStyle13
        Me.C12FehM.HeaderText = "Fecha Inc."
        Me.C12FehM.Name = "C12FehM"
        Me.C12FehM.Visible = False
        Me.C12FehM.Width = 80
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
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'TxtC12Ejr
        '
        Me.TxtC12Ejr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12Ejr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Ejr.Location = New System.Drawing.Point(829, 73)
        Me.TxtC12Ejr.MaxLength = 4
        Me.TxtC12Ejr.Name = "TxtC12Ejr"
        Me.TxtC12Ejr.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12Ejr.TabIndex = 3
        Me.TxtC12Ejr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12CPB
        '
        Me.TxtC12CPB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12CPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12CPB.Location = New System.Drawing.Point(1043, 51)
        Me.TxtC12CPB.MaxLength = 7
        Me.TxtC12CPB.Name = "TxtC12CPB"
        Me.TxtC12CPB.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12CPB.TabIndex = 2
        Me.TxtC12CPB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12IdeCpb
        '
        Me.TxtC12IdeCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12IdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12IdeCpb.Location = New System.Drawing.Point(1043, 95)
        Me.TxtC12IdeCpb.MaxLength = 9
        Me.TxtC12IdeCpb.Name = "TxtC12IdeCpb"
        Me.TxtC12IdeCpb.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12IdeCpb.TabIndex = 6
        Me.TxtC12IdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12TIP
        '
        Me.TxtC12TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12TIP.Location = New System.Drawing.Point(829, 51)
        Me.TxtC12TIP.MaxLength = 2
        Me.TxtC12TIP.Name = "TxtC12TIP"
        Me.TxtC12TIP.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12TIP.TabIndex = 1
        Me.TxtC12TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitTip.Location = New System.Drawing.Point(715, 49)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(112, 23)
        Me.LblTitTip.TabIndex = 224
        Me.LblTitTip.Text = "1.Tipo Cprb. : "
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(595, 50)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(90, 67)
        Me.BtnImprimir.TabIndex = 21
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(929, 17)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(114, 30)
        Me.BtnBuscar.TabIndex = 22
        Me.BtnBuscar.Text = "Enter"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        AddHandler Me.BtnBuscar.Click, AddressOf Me.BtnBuscar_Click_1
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1047, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(83, 30)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = "Exit"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(41, 51)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(550, 66)
        Me.LblTit.TabIndex = 221
        Me.LblTit.Text = "Comprobantes Contables (Actualizados en el Mayor) "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(715, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 23)
        Me.Label2.TabIndex = 232
        Me.Label2.Text = "5.Sistema : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC12Sys
        '
        Me.TxtC12Sys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12Sys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Sys.Location = New System.Drawing.Point(829, 95)
        Me.TxtC12Sys.MaxLength = 3
        Me.TxtC12Sys.Name = "TxtC12Sys"
        Me.TxtC12Sys.Size = New System.Drawing.Size(87, 21)
        Me.TxtC12Sys.TabIndex = 5
        Me.TxtC12Sys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(930, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 23)
        Me.Label1.TabIndex = 234
        Me.Label1.Text = "2.Nro. Cpb. : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(41, 25)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(178, 23)
        Me.LblCanReg.TabIndex = 235
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH1206a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 701)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC12Sys)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblTitPdo)
        Me.Controls.Add(Me.LblTitEjr)
        Me.Controls.Add(Me.TxtC12Pdo)
        Me.Controls.Add(Me.DgCon12)
        Me.Controls.Add(Me.TxtC12Ejr)
        Me.Controls.Add(Me.TxtC12CPB)
        Me.Controls.Add(Me.TxtC12IdeCpb)
        Me.Controls.Add(Me.TxtC12TIP)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Name = "CH1206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1206a - (Sagu-Contabilidad) "
        CType(Me.DgCon12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblTitPdo As System.Windows.Forms.Label
    Friend WithEvents LblTitEjr As System.Windows.Forms.Label
    Friend WithEvents TxtC12Pdo As System.Windows.Forms.TextBox
    Friend WithEvents DgCon12 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtC12Ejr As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12CPB As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12IdeCpb As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12TIP As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC12Sys As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents C12Ejr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12EyP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Cpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12IdeCpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12FehM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
