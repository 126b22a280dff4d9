<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1135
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboPdoD = New System.Windows.Forms.ComboBox()
        Me.ComboPdoH = New System.Windows.Forms.ComboBox()
        Me.ComboCta = New System.Windows.Forms.ComboBox()
        Me.TxtEjercicio = New System.Windows.Forms.TextBox()
        Me.DGCon05 = New System.Windows.Forms.DataGridView()
        Me.C05Cdc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05CdcW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Uso = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCon03a = New System.Windows.Forms.DataGridView()
        Me.C03Ordt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Ct4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Flg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnListado = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        CType(Me.DGCon05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGCon03a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(94, 53)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(936, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Estado de Resultado x Centro de Costo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(95, 117)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1. Compañía:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(94, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "2. Ejercicio:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(95, 166)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "3. Período DESDE:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(95, 190)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "4. Período HASTA:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(95, 215)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "5. Nivel del Listado:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboPdoD
        '
        Me.ComboPdoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboPdoD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPdoD.FormattingEnabled = True
        Me.ComboPdoD.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboPdoD.Location = New System.Drawing.Point(234, 166)
        Me.ComboPdoD.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboPdoD.Name = "ComboPdoD"
        Me.ComboPdoD.Size = New System.Drawing.Size(59, 21)
        Me.ComboPdoD.TabIndex = 3
        '
        'ComboPdoH
        '
        Me.ComboPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboPdoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPdoH.FormattingEnabled = True
        Me.ComboPdoH.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.ComboPdoH.Location = New System.Drawing.Point(234, 190)
        Me.ComboPdoH.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboPdoH.Name = "ComboPdoH"
        Me.ComboPdoH.Size = New System.Drawing.Size(59, 21)
        Me.ComboPdoH.TabIndex = 4
        '
        'ComboCta
        '
        Me.ComboCta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboCta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCta.FormattingEnabled = True
        Me.ComboCta.Items.AddRange(New Object() {"3- Cuenta: 1.2.33.", "4- Cuenta: 1.2.33.44."})
        Me.ComboCta.Location = New System.Drawing.Point(234, 215)
        Me.ComboCta.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboCta.Name = "ComboCta"
        Me.ComboCta.Size = New System.Drawing.Size(318, 21)
        Me.ComboCta.TabIndex = 5
        '
        'TxtEjercicio
        '
        Me.TxtEjercicio.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjercicio.Location = New System.Drawing.Point(234, 142)
        Me.TxtEjercicio.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtEjercicio.Name = "TxtEjercicio"
        Me.TxtEjercicio.Size = New System.Drawing.Size(59, 20)
        Me.TxtEjercicio.TabIndex = 2
        Me.TxtEjercicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DGCon05
        '
        Me.DGCon05.AllowUserToAddRows = False
        Me.DGCon05.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGCon05.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DGCon05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon05.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon05.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGCon05.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon05.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05Cdc, Me.C05Nv1, Me.C05Nv2, Me.C05Nom, Me.C05Nv1W, Me.C05CdcW, Me.C05Uso})
        Me.DGCon05.Location = New System.Drawing.Point(90, 252)
        Me.DGCon05.Margin = New System.Windows.Forms.Padding(2)
        Me.DGCon05.Name = "DGCon05"
        Me.DGCon05.ReadOnly = True
        Me.DGCon05.RowTemplate.Height = 24
        Me.DGCon05.Size = New System.Drawing.Size(450, 297)
        Me.DGCon05.TabIndex = 15
        '
        'C05Cdc
        '
        Me.C05Cdc.DataPropertyName = "C05Cdc"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Cdc.DefaultCellStyle = DataGridViewCellStyle1
        Me.C05Cdc.HeaderText = "CdC"
        Me.C05Cdc.Name = "C05Cdc"
        Me.C05Cdc.ReadOnly = True
        Me.C05Cdc.Width = 40
        '
        'C05Nv1
        '
        Me.C05Nv1.DataPropertyName = "C05Nv1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv1.DefaultCellStyle = DataGridViewCellStyle2
        Me.C05Nv1.HeaderText = "N:1"
        Me.C05Nv1.Name = "C05Nv1"
        Me.C05Nv1.ReadOnly = True
        Me.C05Nv1.Width = 40
        '
        'C05Nv2
        '
        Me.C05Nv2.DataPropertyName = "C05Nv2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv2.DefaultCellStyle = DataGridViewCellStyle3
        Me.C05Nv2.HeaderText = "N:2"
        Me.C05Nv2.Name = "C05Nv2"
        Me.C05Nv2.ReadOnly = True
        Me.C05Nv2.Width = 40
        '
        'C05Nom
        '
        Me.C05Nom.DataPropertyName = "C05Nom"
        Me.C05Nom.HeaderText = "Titulo de Centros de Costo"
        Me.C05Nom.Name = "C05Nom"
        Me.C05Nom.ReadOnly = True
        Me.C05Nom.Width = 350
        '
        'C05Nv1W
        '
        Me.C05Nv1W.DataPropertyName = "C05Nv1W"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv1W.DefaultCellStyle = DataGridViewCellStyle4
        Me.C05Nv1W.HeaderText = "G1"
        Me.C05Nv1W.Name = "C05Nv1W"
        Me.C05Nv1W.ReadOnly = True
        Me.C05Nv1W.Width = 40
        '
        'C05CdcW
        '
        Me.C05CdcW.DataPropertyName = "C05CdcW"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05CdcW.DefaultCellStyle = DataGridViewCellStyle5
        Me.C05CdcW.HeaderText = "Gr"
        Me.C05CdcW.Name = "C05CdcW"
        Me.C05CdcW.ReadOnly = True
        Me.C05CdcW.Width = 40
        '
        'C05Uso
        '
        Me.C05Uso.DataPropertyName = "C05Uso"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Uso.DefaultCellStyle = DataGridViewCellStyle6
        Me.C05Uso.HeaderText = "Uso"
        Me.C05Uso.Name = "C05Uso"
        Me.C05Uso.ReadOnly = True
        Me.C05Uso.Width = 40
        '
        'DGCon03a
        '
        Me.DGCon03a.AllowUserToAddRows = False
        Me.DGCon03a.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Info
        Me.DGCon03a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DGCon03a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon03a.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGCon03a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon03a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03Ordt, Me.C03CtaE, Me.C03Nom, Me.C03Ct1, Me.C03Ct2, Me.C03Ct3, Me.C03Ct4, Me.C03Flg})
        Me.DGCon03a.Location = New System.Drawing.Point(581, 252)
        Me.DGCon03a.Name = "DGCon03a"
        Me.DGCon03a.ReadOnly = True
        Me.DGCon03a.Size = New System.Drawing.Size(450, 297)
        Me.DGCon03a.TabIndex = 16
        '
        'C03Ordt
        '
        Me.C03Ordt.DataPropertyName = "C03Ordt"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ordt.DefaultCellStyle = DataGridViewCellStyle8
        Me.C03Ordt.HeaderText = "Orden"
        Me.C03Ordt.Name = "C03Ordt"
        Me.C03Ordt.ReadOnly = True
        Me.C03Ordt.Width = 40
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03CtaE.DefaultCellStyle = DataGridViewCellStyle9
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Width = 70
        '
        'C03Nom
        '
        Me.C03Nom.DataPropertyName = "C03Nom"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C03Nom.DefaultCellStyle = DataGridViewCellStyle16
        Me.C03Nom.HeaderText = "Titulo de la Cuenta"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        Me.C03Nom.Width = 300
        '
        'C03Ct1
        '
        Me.C03Ct1.DataPropertyName = "C03Ct1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ct1.DefaultCellStyle = DataGridViewCellStyle12
        Me.C03Ct1.HeaderText = "Ct1"
        Me.C03Ct1.Name = "C03Ct1"
        Me.C03Ct1.ReadOnly = True
        Me.C03Ct1.Width = 40
        '
        'C03Ct2
        '
        Me.C03Ct2.DataPropertyName = "C03Ct2"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ct2.DefaultCellStyle = DataGridViewCellStyle13
        Me.C03Ct2.HeaderText = "Ct2"
        Me.C03Ct2.Name = "C03Ct2"
        Me.C03Ct2.ReadOnly = True
        Me.C03Ct2.Width = 40
        '
        'C03Ct3
        '
        Me.C03Ct3.DataPropertyName = "C03Ct3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ct3.DefaultCellStyle = DataGridViewCellStyle14
        Me.C03Ct3.HeaderText = "Ct3"
        Me.C03Ct3.Name = "C03Ct3"
        Me.C03Ct3.ReadOnly = True
        Me.C03Ct3.Width = 40
        '
        'C03Ct4
        '
        Me.C03Ct4.DataPropertyName = "C03Ct4"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Ct4.DefaultCellStyle = DataGridViewCellStyle15
        Me.C03Ct4.HeaderText = "Ct4"
        Me.C03Ct4.Name = "C03Ct4"
        Me.C03Ct4.ReadOnly = True
        Me.C03Ct4.Width = 40
        '
        'C03Flg
        '
        Me.C03Flg.DataPropertyName = "C03Flg"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Flg.DefaultCellStyle = DataGridViewCellStyle17
        Me.C03Flg.HeaderText = "Flg"
        Me.C03Flg.Name = "C03Flg"
        Me.C03Flg.ReadOnly = True
        Me.C03Flg.Width = 40
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(881, 570)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 60)
        Me.BtnSalir.TabIndex = 17
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnListado
        '
        Me.BtnListado.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnListado.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnListado.BackgroundImage = Global.MenuCont.My.Resources.Resources.Folder_Download_icon
        Me.BtnListado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnListado.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnListado.Location = New System.Drawing.Point(715, 570)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.Size = New System.Drawing.Size(150, 60)
        Me.BtnListado.TabIndex = 18
        Me.BtnListado.Text = "Generar Listado"
        Me.BtnListado.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnListado.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.BackgroundImage = Global.MenuCont.My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(390, 570)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(150, 60)
        Me.BtnValidar.TabIndex = 19
        Me.BtnValidar.Text = "Validar"
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'TxtCia
        '
        Me.TxtCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCia.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCia.Location = New System.Drawing.Point(234, 118)
        Me.TxtCia.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(501, 20)
        Me.TxtCia.TabIndex = 20
        '
        'Ch1135
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1124, 661)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon03a)
        Me.Controls.Add(Me.DGCon05)
        Me.Controls.Add(Me.TxtEjercicio)
        Me.Controls.Add(Me.ComboCta)
        Me.Controls.Add(Me.ComboPdoH)
        Me.Controls.Add(Me.ComboPdoD)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Ch1135"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1135 - (Sagu) Sistema Contable"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGCon05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGCon03a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboPdoD As ComboBox
    Friend WithEvents ComboPdoH As ComboBox
    Friend WithEvents ComboCta As ComboBox
    Friend WithEvents TxtEjercicio As TextBox
    Friend WithEvents DGCon05 As DataGridView
    Friend WithEvents DGCon03a As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnListado As Button
    Friend WithEvents BtnValidar As Button
    Friend WithEvents C05Cdc As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv2 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1W As DataGridViewTextBoxColumn
    Friend WithEvents C05CdcW As DataGridViewTextBoxColumn
    Friend WithEvents C05Uso As DataGridViewTextBoxColumn
    Friend WithEvents C03Ordt As DataGridViewTextBoxColumn
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C03Ct1 As DataGridViewTextBoxColumn
    Friend WithEvents C03Ct2 As DataGridViewTextBoxColumn
    Friend WithEvents C03Ct3 As DataGridViewTextBoxColumn
    Friend WithEvents C03Ct4 As DataGridViewTextBoxColumn
    Friend WithEvents C03Flg As DataGridViewTextBoxColumn
    Friend WithEvents TxtCia As TextBox
End Class
