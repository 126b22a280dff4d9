<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In5202b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In5202b))
        Me.TxtI522Tasa = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI522Dia = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lbl11Nam = New System.Windows.Forms.Label()
        Me.Lbl10Nam = New System.Windows.Forms.Label()
        Me.Lbl51Nam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Dg52b = New System.Windows.Forms.DataGridView()
        Me.I522Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Dia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Tasa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I522Usr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtNro = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Btn_Calcular = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.Btn_Enter = New System.Windows.Forms.Button()
        Me.TxtLin = New System.Windows.Forms.TextBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtI521TasaC = New System.Windows.Forms.TextBox()
        Me.TxtI521TasaH = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblHoy = New System.Windows.Forms.Label()
        CType(Me.Dg52b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtI522Tasa
        '
        Me.TxtI522Tasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI522Tasa.Location = New System.Drawing.Point(186, 197)
        Me.TxtI522Tasa.MaxLength = 12
        Me.TxtI522Tasa.Name = "TxtI522Tasa"
        Me.TxtI522Tasa.Size = New System.Drawing.Size(146, 21)
        Me.TxtI522Tasa.TabIndex = 65
        Me.TxtI522Tasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(33, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 24)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Tasa de Cambio : "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI522Dia
        '
        Me.TxtI522Dia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI522Dia.Location = New System.Drawing.Point(495, 198)
        Me.TxtI522Dia.MaxLength = 1
        Me.TxtI522Dia.Name = "TxtI522Dia"
        Me.TxtI522Dia.Size = New System.Drawing.Size(40, 21)
        Me.TxtI522Dia.TabIndex = 66
        Me.TxtI522Dia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(342, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "Usa Tasa de Hoy : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lbl11Nam
        '
        Me.Lbl11Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Lbl11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl11Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl11Nam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl11Nam.Location = New System.Drawing.Point(231, 168)
        Me.Lbl11Nam.Name = "Lbl11Nam"
        Me.Lbl11Nam.Size = New System.Drawing.Size(400, 24)
        Me.Lbl11Nam.TabIndex = 82
        Me.Lbl11Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl10Nam
        '
        Me.Lbl10Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Lbl10Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl10Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl10Nam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl10Nam.Location = New System.Drawing.Point(231, 142)
        Me.Lbl10Nam.Name = "Lbl10Nam"
        Me.Lbl10Nam.Size = New System.Drawing.Size(400, 24)
        Me.Lbl10Nam.TabIndex = 81
        Me.Lbl10Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Lbl51Nam
        '
        Me.Lbl51Nam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Lbl51Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl51Nam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl51Nam.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lbl51Nam.Location = New System.Drawing.Point(231, 111)
        Me.Lbl51Nam.Name = "Lbl51Nam"
        Me.Lbl51Nam.Size = New System.Drawing.Size(400, 24)
        Me.Lbl51Nam.TabIndex = 80
        Me.Lbl51Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(33, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 24)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Lista de Precio : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(33, 82)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(588, 21)
        Me.LblCia.TabIndex = 78
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dg52b
        '
        Me.Dg52b.AllowUserToAddRows = False
        Me.Dg52b.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg52b.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg52b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg52b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I522Cia, Me.I522Nro, Me.I522Tip, Me.I522Lin, Me.I11Nam, Me.I522Dia, Me.I522Tasa, Me.I522Dat, Me.I522Usr, Me.BtnEli})
        Me.Dg52b.Location = New System.Drawing.Point(33, 241)
        Me.Dg52b.Name = "Dg52b"
        Me.Dg52b.ReadOnly = True
        Me.Dg52b.RowHeadersWidth = 21
        Me.Dg52b.Size = New System.Drawing.Size(861, 281)
        Me.Dg52b.TabIndex = 74
        '
        'I522Cia
        '
        Me.I522Cia.DataPropertyName = "I522Cia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Cia.DefaultCellStyle = DataGridViewCellStyle2
        Me.I522Cia.HeaderText = "Cia."
        Me.I522Cia.Name = "I522Cia"
        Me.I522Cia.ReadOnly = True
        Me.I522Cia.Visible = False
        Me.I522Cia.Width = 40
        '
        'I522Nro
        '
        Me.I522Nro.DataPropertyName = "I522Nro"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Nro.DefaultCellStyle = DataGridViewCellStyle3
        Me.I522Nro.HeaderText = "Nro."
        Me.I522Nro.Name = "I522Nro"
        Me.I522Nro.ReadOnly = True
        Me.I522Nro.ToolTipText = "Nro. de Lista de Precio"
        Me.I522Nro.Width = 40
        '
        'I522Tip
        '
        Me.I522Tip.DataPropertyName = "I522Tip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Tip.DefaultCellStyle = DataGridViewCellStyle4
        Me.I522Tip.HeaderText = "Tipo"
        Me.I522Tip.Name = "I522Tip"
        Me.I522Tip.ReadOnly = True
        Me.I522Tip.ToolTipText = "Tipo de Producto"
        Me.I522Tip.Width = 40
        '
        'I522Lin
        '
        Me.I522Lin.DataPropertyName = "I522Lin"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Lin.DefaultCellStyle = DataGridViewCellStyle5
        Me.I522Lin.HeaderText = "Linea"
        Me.I522Lin.Name = "I522Lin"
        Me.I522Lin.ReadOnly = True
        Me.I522Lin.ToolTipText = "Linea de Producto"
        Me.I522Lin.Width = 50
        '
        'I11Nam
        '
        Me.I11Nam.DataPropertyName = "I11Nam"
        Me.I11Nam.HeaderText = "Descripcion"
        Me.I11Nam.Name = "I11Nam"
        Me.I11Nam.ReadOnly = True
        Me.I11Nam.Width = 340
        '
        'I522Dia
        '
        Me.I522Dia.DataPropertyName = "I522Dia"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Dia.DefaultCellStyle = DataGridViewCellStyle6
        Me.I522Dia.HeaderText = "BCV?"
        Me.I522Dia.Name = "I522Dia"
        Me.I522Dia.ReadOnly = True
        Me.I522Dia.ToolTipText = "Usa la Tasa de Cambio del Dia ?"
        Me.I522Dia.Width = 40
        '
        'I522Tasa
        '
        Me.I522Tasa.DataPropertyName = "I522Tasa"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I522Tasa.DefaultCellStyle = DataGridViewCellStyle7
        Me.I522Tasa.HeaderText = "Tasa"
        Me.I522Tasa.Name = "I522Tasa"
        Me.I522Tasa.ReadOnly = True
        Me.I522Tasa.ToolTipText = "Monto de la Tasa de cambio"
        '
        'I522Dat
        '
        Me.I522Dat.DataPropertyName = "I522Dat"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I522Dat.DefaultCellStyle = DataGridViewCellStyle8
        Me.I522Dat.HeaderText = "Ult.Mod."
        Me.I522Dat.Name = "I522Dat"
        Me.I522Dat.ReadOnly = True
        Me.I522Dat.ToolTipText = "Fecha de Ultima Mod."
        Me.I522Dat.Width = 70
        '
        'I522Usr
        '
        Me.I522Usr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I522Usr.DataPropertyName = "I522Usr"
        Me.I522Usr.HeaderText = "Usuario"
        Me.I522Usr.Name = "I522Usr"
        Me.I522Usr.ReadOnly = True
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'TxtNro
        '
        Me.TxtNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNro.Location = New System.Drawing.Point(186, 111)
        Me.TxtNro.MaxLength = 3
        Me.TxtNro.Name = "TxtNro"
        Me.TxtNro.ReadOnly = True
        Me.TxtNro.Size = New System.Drawing.Size(40, 21)
        Me.TxtNro.TabIndex = 62
        Me.TxtNro.TabStop = False
        Me.TxtNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(799, 156)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 73
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Calcular.BackgroundImage = CType(resources.GetObject("Btn_Calcular.BackgroundImage"), System.Drawing.Image)
        Me.Btn_Calcular.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Calcular.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Calcular.Location = New System.Drawing.Point(667, 156)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(126, 40)
        Me.Btn_Calcular.TabIndex = 71
        Me.Btn_Calcular.Text = "CALCULAR " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PVP Bs."
        Me.Btn_Calcular.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnInsertar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnInsertar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnInsertar.Location = New System.Drawing.Point(667, 103)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(80, 40)
        Me.BtnInsertar.TabIndex = 69
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'Btn_Enter
        '
        Me.Btn_Enter.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Enter.BackgroundImage = My.Resources.Resources.Refresh
        Me.Btn_Enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Enter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Enter.Location = New System.Drawing.Point(799, 110)
        Me.Btn_Enter.Name = "Btn_Enter"
        Me.Btn_Enter.Size = New System.Drawing.Size(80, 40)
        Me.Btn_Enter.TabIndex = 72
        Me.Btn_Enter.UseVisualStyleBackColor = False
        '
        'TxtLin
        '
        Me.TxtLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLin.Location = New System.Drawing.Point(186, 171)
        Me.TxtLin.MaxLength = 3
        Me.TxtLin.Name = "TxtLin"
        Me.TxtLin.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin.TabIndex = 64
        Me.TxtLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTip.Location = New System.Drawing.Point(186, 142)
        Me.TxtTip.MaxLength = 3
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 21)
        Me.TxtTip.TabIndex = 63
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(33, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 24)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Tipo de Producto : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(33, 168)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 24)
        Me.Label27.TabIndex = 77
        Me.Label27.Text = "Linea : "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(33, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(588, 53)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "Aqui puede Personalizar una LINEA de Productos si asi lo desea." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para Agregar, rellene los datr" & _
    "os solicitados y presione GRABAR." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Si solo quiere RE-Calcular, presione el boton CALCAU" & _
    "LAR PVP."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(627, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "Tasa Global : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI521TasaC
        '
        Me.TxtI521TasaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI521TasaC.Location = New System.Drawing.Point(753, 28)
        Me.TxtI521TasaC.MaxLength = 1
        Me.TxtI521TasaC.Name = "TxtI521TasaC"
        Me.TxtI521TasaC.ReadOnly = True
        Me.TxtI521TasaC.Size = New System.Drawing.Size(141, 21)
        Me.TxtI521TasaC.TabIndex = 86
        Me.TxtI521TasaC.TabStop = False
        Me.TxtI521TasaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI521TasaH
        '
        Me.TxtI521TasaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI521TasaH.Location = New System.Drawing.Point(753, 52)
        Me.TxtI521TasaH.MaxLength = 1
        Me.TxtI521TasaH.Name = "TxtI521TasaH"
        Me.TxtI521TasaH.ReadOnly = True
        Me.TxtI521TasaH.Size = New System.Drawing.Size(141, 21)
        Me.TxtI521TasaH.TabIndex = 88
        Me.TxtI521TasaH.TabStop = False
        Me.TxtI521TasaH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(627, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "Tasa de Hoy : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblHoy
        '
        Me.LblHoy.AutoSize = True
        Me.LblHoy.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblHoy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblHoy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblHoy.Location = New System.Drawing.Point(538, 202)
        Me.LblHoy.Name = "LblHoy"
        Me.LblHoy.Size = New System.Drawing.Size(257, 13)
        Me.LblHoy.TabIndex = 89
        Me.LblHoy.Text = "N:Tasa Global, S:Tasa de Hoy, F:Fija  (Mod. Manual)"
        Me.LblHoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'In5202b
        '
        Me.AcceptButton = Me.Btn_Enter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(926, 541)
        Me.Controls.Add(Me.LblHoy)
        Me.Controls.Add(Me.TxtI521TasaH)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtI521TasaC)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtI522Tasa)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtI522Dia)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Lbl11Nam)
        Me.Controls.Add(Me.Lbl10Nam)
        Me.Controls.Add(Me.Lbl51Nam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Dg52b)
        Me.Controls.Add(Me.TxtNro)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Btn_Calcular)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.Btn_Enter)
        Me.Controls.Add(Me.TxtLin)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In5202b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In5202b"
        CType(Me.Dg52b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtI522Tasa As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtI522Dia As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lbl11Nam As System.Windows.Forms.Label
    Friend WithEvents Lbl10Nam As System.Windows.Forms.Label
    Friend WithEvents Lbl51Nam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Dg52b As System.Windows.Forms.DataGridView
    Friend WithEvents TxtNro As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Btn_Calcular As System.Windows.Forms.Button
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents Btn_Enter As System.Windows.Forms.Button
    Friend WithEvents TxtLin As System.Windows.Forms.TextBox
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtI521TasaC As System.Windows.Forms.TextBox
    Friend WithEvents TxtI521TasaH As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents I522Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Nro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Lin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Dia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Tasa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Dat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I522Usr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblHoy As System.Windows.Forms.Label
End Class
