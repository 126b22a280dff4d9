<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In5202d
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In5202d))
        Me.LblTasaHoy = New System.Windows.Forms.Label
        Me.TxtPorcIncr = New System.Windows.Forms.TextBox
        Me.Lbl11Nam = New System.Windows.Forms.Label
        Me.Lbl10Nam = New System.Windows.Forms.Label
        Me.LblI51Nro = New System.Windows.Forms.Label
        Me.LblCia = New System.Windows.Forms.Label
        Me.Dg52b = New System.Windows.Forms.DataGridView
        Me.I52Cia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Nro = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Tip = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Cod = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Prv = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Lin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52SLN = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52USD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52Dif = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52PVPNew = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.I52FehC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.Btn_Calcular = New System.Windows.Forms.Button
        Me.Btn_Enter = New System.Windows.Forms.Button
        Me.TxtLin = New System.Windows.Forms.TextBox
        Me.TxtTip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtLin1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LblCanReg = New System.Windows.Forms.Label
        Me.TxtLin2 = New System.Windows.Forms.TextBox
        Me.TxtLin3 = New System.Windows.Forms.TextBox
        Me.TxtLin4 = New System.Windows.Forms.TextBox
        Me.TxtLin5 = New System.Windows.Forms.TextBox
        CType(Me.Dg52b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTasaHoy
        '
        Me.LblTasaHoy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTasaHoy.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTasaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTasaHoy.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTasaHoy.Location = New System.Drawing.Point(624, 23)
        Me.LblTasaHoy.Name = "LblTasaHoy"
        Me.LblTasaHoy.Size = New System.Drawing.Size(120, 45)
        Me.LblTasaHoy.TabIndex = 112
        Me.LblTasaHoy.Text = "Tasa BCV Hoy "
        Me.LblTasaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPorcIncr
        '
        Me.TxtPorcIncr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPorcIncr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPorcIncr.Location = New System.Drawing.Point(747, 96)
        Me.TxtPorcIncr.MaxLength = 10
        Me.TxtPorcIncr.Name = "TxtPorcIncr"
        Me.TxtPorcIncr.Size = New System.Drawing.Size(125, 21)
        Me.TxtPorcIncr.TabIndex = 1
        Me.TxtPorcIncr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbl11Nam
        '
        Me.Lbl11Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lbl11Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Lbl11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl11Nam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl11Nam.Location = New System.Drawing.Point(228, 124)
        Me.Lbl11Nam.Name = "Lbl11Nam"
        Me.Lbl11Nam.Size = New System.Drawing.Size(390, 22)
        Me.Lbl11Nam.TabIndex = 107
        Me.Lbl11Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl10Nam
        '
        Me.Lbl10Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Lbl10Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Lbl10Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl10Nam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl10Nam.Location = New System.Drawing.Point(228, 96)
        Me.Lbl10Nam.Name = "Lbl10Nam"
        Me.Lbl10Nam.Size = New System.Drawing.Size(390, 22)
        Me.Lbl10Nam.TabIndex = 106
        Me.Lbl10Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI51Nro
        '
        Me.LblI51Nro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI51Nro.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI51Nro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI51Nro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI51Nro.Location = New System.Drawing.Point(750, 23)
        Me.LblI51Nro.Name = "LblI51Nro"
        Me.LblI51Nro.Size = New System.Drawing.Size(120, 45)
        Me.LblI51Nro.TabIndex = 104
        Me.LblI51Nro.Text = "Lista de PVP"
        Me.LblI51Nro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(30, 70)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(588, 21)
        Me.LblCia.TabIndex = 103
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dg52b
        '
        Me.Dg52b.AllowUserToAddRows = False
        Me.Dg52b.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg52b.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Dg52b.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg52b.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Dg52b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg52b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I52Cia, Me.I52Nro, Me.I52Tip, Me.I52Cod, Me.I52Prv, Me.I21Fab, Me.I52Lin, Me.I52SLN, Me.I21Nam, Me.I52USD, Me.I52Dif, Me.I52PVPNew, Me.I52FehC})
        Me.Dg52b.Location = New System.Drawing.Point(30, 181)
        Me.Dg52b.Name = "Dg52b"
        Me.Dg52b.ReadOnly = True
        Me.Dg52b.RowHeadersWidth = 21
        Me.Dg52b.Size = New System.Drawing.Size(1180, 485)
        Me.Dg52b.TabIndex = 11
        '
        'I52Cia
        '
        Me.I52Cia.DataPropertyName = "I52Cia"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52Cia.DefaultCellStyle = DataGridViewCellStyle5
        Me.I52Cia.HeaderText = "Cia."
        Me.I52Cia.Name = "I52Cia"
        Me.I52Cia.ReadOnly = True
        Me.I52Cia.Visible = False
        Me.I52Cia.Width = 40
        '
        'I52Nro
        '
        Me.I52Nro.DataPropertyName = "I52Nro"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52Nro.DefaultCellStyle = DataGridViewCellStyle10
        Me.I52Nro.HeaderText = "Nro."
        Me.I52Nro.Name = "I52Nro"
        Me.I52Nro.ReadOnly = True
        Me.I52Nro.ToolTipText = "Nro. de Lista de Precio"
        Me.I52Nro.Visible = False
        Me.I52Nro.Width = 40
        '
        'I52Tip
        '
        Me.I52Tip.DataPropertyName = "I52Tip"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52Tip.DefaultCellStyle = DataGridViewCellStyle6
        Me.I52Tip.HeaderText = "Tipo"
        Me.I52Tip.Name = "I52Tip"
        Me.I52Tip.ReadOnly = True
        Me.I52Tip.ToolTipText = "Tipo de Producto"
        Me.I52Tip.Width = 40
        '
        'I52Cod
        '
        Me.I52Cod.DataPropertyName = "I52Cod"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I52Cod.DefaultCellStyle = DataGridViewCellStyle7
        Me.I52Cod.HeaderText = "Codigo"
        Me.I52Cod.Name = "I52Cod"
        Me.I52Cod.ReadOnly = True
        Me.I52Cod.ToolTipText = "Codigo de Producto"
        Me.I52Cod.Width = 70
        '
        'I52Prv
        '
        Me.I52Prv.DataPropertyName = "I52Prv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52Prv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I52Prv.HeaderText = "Prov."
        Me.I52Prv.Name = "I52Prv"
        Me.I52Prv.ReadOnly = True
        Me.I52Prv.ToolTipText = "Codigo de Proveedor"
        Me.I52Prv.Width = 60
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle11
        Me.I21Fab.HeaderText = "Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 90
        '
        'I52Lin
        '
        Me.I52Lin.DataPropertyName = "I52Lin"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52Lin.DefaultCellStyle = DataGridViewCellStyle12
        Me.I52Lin.HeaderText = "Linea"
        Me.I52Lin.Name = "I52Lin"
        Me.I52Lin.ReadOnly = True
        Me.I52Lin.ToolTipText = "Linea de Producto"
        Me.I52Lin.Width = 50
        '
        'I52SLN
        '
        Me.I52SLN.DataPropertyName = "I52SLN"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52SLN.DefaultCellStyle = DataGridViewCellStyle9
        Me.I52SLN.HeaderText = "Sub_L"
        Me.I52SLN.Name = "I52SLN"
        Me.I52SLN.ReadOnly = True
        Me.I52SLN.ToolTipText = "Sub_Linea"
        Me.I52SLN.Width = 50
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I52USD
        '
        Me.I52USD.DataPropertyName = "I52USD"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.I52USD.DefaultCellStyle = DataGridViewCellStyle1
        Me.I52USD.HeaderText = "P.V.P. USD"
        Me.I52USD.Name = "I52USD"
        Me.I52USD.ReadOnly = True
        Me.I52USD.ToolTipText = "PVP Actual en USD"
        Me.I52USD.Width = 110
        '
        'I52Dif
        '
        Me.I52Dif.DataPropertyName = "I52Dif"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.I52Dif.DefaultCellStyle = DataGridViewCellStyle3
        Me.I52Dif.HeaderText = "Incremento"
        Me.I52Dif.Name = "I52Dif"
        Me.I52Dif.ReadOnly = True
        Me.I52Dif.ToolTipText = "Incremento en USD"
        '
        'I52PVPNew
        '
        Me.I52PVPNew.DataPropertyName = "I52PVPNew"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I52PVPNew.DefaultCellStyle = DataGridViewCellStyle13
        Me.I52PVPNew.HeaderText = "Nuevo PVP"
        Me.I52PVPNew.Name = "I52PVPNew"
        Me.I52PVPNew.ReadOnly = True
        Me.I52PVPNew.Width = 110
        '
        'I52FehC
        '
        Me.I52FehC.DataPropertyName = "I52FehC"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52FehC.DefaultCellStyle = DataGridViewCellStyle14
        Me.I52FehC.HeaderText = "Ult.Mod."
        Me.I52FehC.Name = "I52FehC"
        Me.I52FehC.ReadOnly = True
        Me.I52FehC.ToolTipText = "Fecha de Ultima Mod."
        Me.I52FehC.Width = 90
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1130, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 98
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_Calcular.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Calcular.BackgroundImage = CType(resources.GetObject("Btn_Calcular.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Calcular.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Calcular.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Calcular.Location = New System.Drawing.Point(1035, 78)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(175, 40)
        Me.Btn_Calcular.TabIndex = 19
        Me.Btn_Calcular.Text = "Ejecutar Ajuste"
        Me.Btn_Calcular.UseVisualStyleBackColor = False
        '
        'Btn_Enter
        '
        Me.Btn_Enter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_Enter.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Enter.BackgroundImage = My.Resources.Resources.Refresh
        Me.Btn_Enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Enter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Enter.Location = New System.Drawing.Point(1035, 30)
        Me.Btn_Enter.Name = "Btn_Enter"
        Me.Btn_Enter.Size = New System.Drawing.Size(80, 40)
        Me.Btn_Enter.TabIndex = 97
        Me.Btn_Enter.UseVisualStyleBackColor = False
        '
        'TxtLin
        '
        Me.TxtLin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin.Location = New System.Drawing.Point(183, 125)
        Me.TxtLin.MaxLength = 3
        Me.TxtLin.Name = "TxtLin"
        Me.TxtLin.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin.TabIndex = 3
        Me.TxtLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTip.Location = New System.Drawing.Point(183, 97)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 21)
        Me.TxtTip.TabIndex = 0
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(30, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 24)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "Tipo de Producto : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(30, 122)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 24)
        Me.Label27.TabIndex = 102
        Me.Label27.Text = "Linea Unica : "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(30, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(588, 45)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "AJUSTE P.V.P. EN USD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Coloque los Datos solicitados y cuando est" & _
            "e seguro, oprima Boton Ejecutar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(624, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "% Incremento : "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtLin1
        '
        Me.TxtLin1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin1.Location = New System.Drawing.Point(183, 150)
        Me.TxtLin1.MaxLength = 3
        Me.TxtLin1.Name = "TxtLin1"
        Me.TxtLin1.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin1.TabIndex = 4
        Me.TxtLin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(30, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Lineas a Omitir : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(1035, 150)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(175, 24)
        Me.LblCanReg.TabIndex = 116
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtLin2
        '
        Me.TxtLin2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin2.Location = New System.Drawing.Point(233, 150)
        Me.TxtLin2.MaxLength = 3
        Me.TxtLin2.Name = "TxtLin2"
        Me.TxtLin2.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin2.TabIndex = 5
        Me.TxtLin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtLin3
        '
        Me.TxtLin3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin3.Location = New System.Drawing.Point(283, 150)
        Me.TxtLin3.MaxLength = 3
        Me.TxtLin3.Name = "TxtLin3"
        Me.TxtLin3.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin3.TabIndex = 6
        Me.TxtLin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtLin4
        '
        Me.TxtLin4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin4.Location = New System.Drawing.Point(333, 150)
        Me.TxtLin4.MaxLength = 3
        Me.TxtLin4.Name = "TxtLin4"
        Me.TxtLin4.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin4.TabIndex = 7
        Me.TxtLin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtLin5
        '
        Me.TxtLin5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin5.Location = New System.Drawing.Point(383, 150)
        Me.TxtLin5.MaxLength = 3
        Me.TxtLin5.Name = "TxtLin5"
        Me.TxtLin5.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin5.TabIndex = 8
        Me.TxtLin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'In5202d
        '
        Me.AcceptButton = Me.Btn_Enter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1244, 701)
        Me.Controls.Add(Me.TxtLin5)
        Me.Controls.Add(Me.TxtLin4)
        Me.Controls.Add(Me.TxtLin3)
        Me.Controls.Add(Me.TxtLin2)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtLin1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblTasaHoy)
        Me.Controls.Add(Me.TxtPorcIncr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Lbl11Nam)
        Me.Controls.Add(Me.Lbl10Nam)
        Me.Controls.Add(Me.LblI51Nro)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Dg52b)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Btn_Calcular)
        Me.Controls.Add(Me.Btn_Enter)
        Me.Controls.Add(Me.TxtLin)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In5202d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In5202d"
        CType(Me.Dg52b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTasaHoy As System.Windows.Forms.Label
    Friend WithEvents TxtPorcIncr As System.Windows.Forms.TextBox
    Friend WithEvents Lbl11Nam As System.Windows.Forms.Label
    Friend WithEvents Lbl10Nam As System.Windows.Forms.Label
    Friend WithEvents LblI51Nro As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Dg52b As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Btn_Calcular As System.Windows.Forms.Button
    Friend WithEvents Btn_Enter As System.Windows.Forms.Button
    Friend WithEvents TxtLin As System.Windows.Forms.TextBox
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtLin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents I52Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Nro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Lin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52SLN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52USD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Dif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52PVPNew As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52FehC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtLin2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLin3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLin4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtLin5 As System.Windows.Forms.TextBox
End Class
