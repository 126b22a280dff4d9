<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3206a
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgCon32 = New System.Windows.Forms.DataGridView()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BoxVer = New System.Windows.Forms.ComboBox()
        Me.BoxSit = New System.Windows.Forms.ComboBox()
        Me.LblBcoCta = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.LblMostrando = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtDeb = New System.Windows.Forms.TextBox()
        Me.TxtSal = New System.Windows.Forms.TextBox()
        Me.TxtHab = New System.Windows.Forms.TextBox()
        Me.LblBcoNam = New System.Windows.Forms.Label()
        Me.C32Org = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32OrgN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Doh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Deb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Hab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Clb2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Clb2N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32Ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C32IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgCon32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgCon32
        '
        Me.DgCon32.AllowUserToAddRows = False
        Me.DgCon32.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgCon32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon32.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ButtonShadow
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C32Org, Me.C32OrgN, Me.C32Ejr, Me.C32Pdo, Me.C32EyP, Me.C32Doh, Me.C32Mon, Me.C32Deb, Me.C32Hab, Me.C32Sal, Me.C32Nro, Me.C32Clb2, Me.C32Clb2N, Me.C32Memo, Me.C32Ord, Me.C32IdeCpb, Me.C32IdeMov})
        Me.DgCon32.Location = New System.Drawing.Point(25, 109)
        Me.DgCon32.Name = "DgCon32"
        Me.DgCon32.ReadOnly = True
        Me.DgCon32.Size = New System.Drawing.Size(1034, 487)
        Me.DgCon32.TabIndex = 1
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCia.Location = New System.Drawing.Point(30, 54)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(637, 24)
        Me.LblCia.TabIndex = 6
        Me.LblCia.Text = "Compañia:"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo.Location = New System.Drawing.Point(30, 21)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(637, 33)
        Me.LblTitulo.TabIndex = 5
        Me.LblTitulo.Text = "Conciliacion Bancaria: Movimiento de la Cuenta"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Location = New System.Drawing.Point(967, 601)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(93, 40)
        Me.BtnSalir.TabIndex = 4
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BoxVer
        '
        Me.BoxVer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxVer.FormattingEnabled = True
        Me.BoxVer.Items.AddRange(New Object() {"T: Todo, Contabilidad y Banco", "C: Solo Movimiento Contable", "B: Solo Movimiento Bancario"})
        Me.BoxVer.Location = New System.Drawing.Point(819, 49)
        Me.BoxVer.Name = "BoxVer"
        Me.BoxVer.Size = New System.Drawing.Size(238, 23)
        Me.BoxVer.TabIndex = 12
        '
        'BoxSit
        '
        Me.BoxSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxSit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSit.FormattingEnabled = True
        Me.BoxSit.Items.AddRange(New Object() {"T: Ver Todo los Registros", "N: Ver Solo NO Conciliados", "S:  Ver Solo SI   Conciliados"})
        Me.BoxSit.Location = New System.Drawing.Point(819, 76)
        Me.BoxSit.Name = "BoxSit"
        Me.BoxSit.Size = New System.Drawing.Size(238, 23)
        Me.BoxSit.TabIndex = 11
        '
        'LblBcoCta
        '
        Me.LblBcoCta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBcoCta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBcoCta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBcoCta.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBcoCta.Location = New System.Drawing.Point(30, 78)
        Me.LblBcoCta.Name = "LblBcoCta"
        Me.LblBcoCta.Size = New System.Drawing.Size(226, 24)
        Me.LblBcoCta.TabIndex = 12
        Me.LblBcoCta.Text = "Numero"
        Me.LblBcoCta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Location = New System.Drawing.Point(858, 601)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(93, 40)
        Me.BtnPrint.TabIndex = 3
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.Color.White
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.Location = New System.Drawing.Point(28, 609)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(98, 22)
        Me.TxtCanReg.TabIndex = 16
        Me.TxtCanReg.TabStop = False
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblMostrando
        '
        Me.LblMostrando.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMostrando.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMostrando.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMostrando.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMostrando.Location = New System.Drawing.Point(820, 21)
        Me.LblMostrando.Name = "LblMostrando"
        Me.LblMostrando.Size = New System.Drawing.Size(236, 24)
        Me.LblMostrando.TabIndex = 17
        Me.LblMostrando.Text = "MOSTRANDO:"
        Me.LblMostrando.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(691, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 24)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "STATUS:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtDeb
        '
        Me.TxtDeb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDeb.BackColor = System.Drawing.Color.White
        Me.TxtDeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDeb.Location = New System.Drawing.Point(136, 609)
        Me.TxtDeb.Name = "TxtDeb"
        Me.TxtDeb.ReadOnly = True
        Me.TxtDeb.Size = New System.Drawing.Size(210, 22)
        Me.TxtDeb.TabIndex = 19
        Me.TxtDeb.TabStop = False
        Me.TxtDeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSal
        '
        Me.TxtSal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSal.BackColor = System.Drawing.Color.White
        Me.TxtSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSal.Location = New System.Drawing.Point(578, 609)
        Me.TxtSal.Name = "TxtSal"
        Me.TxtSal.ReadOnly = True
        Me.TxtSal.Size = New System.Drawing.Size(210, 22)
        Me.TxtSal.TabIndex = 20
        Me.TxtSal.TabStop = False
        Me.TxtSal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtHab
        '
        Me.TxtHab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtHab.BackColor = System.Drawing.Color.White
        Me.TxtHab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHab.Location = New System.Drawing.Point(357, 609)
        Me.TxtHab.Name = "TxtHab"
        Me.TxtHab.ReadOnly = True
        Me.TxtHab.Size = New System.Drawing.Size(210, 22)
        Me.TxtHab.TabIndex = 21
        Me.TxtHab.TabStop = False
        Me.TxtHab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblBcoNam
        '
        Me.LblBcoNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBcoNam.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblBcoNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBcoNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBcoNam.Location = New System.Drawing.Point(256, 78)
        Me.LblBcoNam.Name = "LblBcoNam"
        Me.LblBcoNam.Size = New System.Drawing.Size(411, 24)
        Me.LblBcoNam.TabIndex = 22
        Me.LblBcoNam.Text = "Banco"
        Me.LblBcoNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'C32Org
        '
        Me.C32Org.DataPropertyName = "C32Org"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32Org.DefaultCellStyle = DataGridViewCellStyle3
        Me.C32Org.HeaderText = "Org."
        Me.C32Org.Name = "C32Org"
        Me.C32Org.ReadOnly = True
        Me.C32Org.ToolTipText = "1:Contabilidad, 2:Banco"
        Me.C32Org.Visible = False
        Me.C32Org.Width = 30
        '
        'C32OrgN
        '
        Me.C32OrgN.DataPropertyName = "C32OrgN"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32OrgN.DefaultCellStyle = DataGridViewCellStyle4
        Me.C32OrgN.HeaderText = "Orig."
        Me.C32OrgN.Name = "C32OrgN"
        Me.C32OrgN.ReadOnly = True
        Me.C32OrgN.Width = 35
        '
        'C32Ejr
        '
        Me.C32Ejr.DataPropertyName = "C32Ejr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Ejr.DefaultCellStyle = DataGridViewCellStyle5
        Me.C32Ejr.FillWeight = 40.0!
        Me.C32Ejr.HeaderText = "Ejr."
        Me.C32Ejr.Name = "C32Ejr"
        Me.C32Ejr.ReadOnly = True
        Me.C32Ejr.Visible = False
        Me.C32Ejr.Width = 40
        '
        'C32Pdo
        '
        Me.C32Pdo.DataPropertyName = "C32Pdo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Pdo.DefaultCellStyle = DataGridViewCellStyle6
        Me.C32Pdo.HeaderText = "Pdo."
        Me.C32Pdo.Name = "C32Pdo"
        Me.C32Pdo.ReadOnly = True
        Me.C32Pdo.Visible = False
        Me.C32Pdo.Width = 50
        '
        'C32EyP
        '
        Me.C32EyP.DataPropertyName = "C32EyP"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.NullValue = Nothing
        Me.C32EyP.DefaultCellStyle = DataGridViewCellStyle7
        Me.C32EyP.HeaderText = "Ejr-Pdo"
        Me.C32EyP.Name = "C32EyP"
        Me.C32EyP.ReadOnly = True
        Me.C32EyP.ToolTipText = "Ejercicio y Periodo Contable"
        Me.C32EyP.Width = 60
        '
        'C32Doh
        '
        Me.C32Doh.DataPropertyName = "C32Doh"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "##-#######"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.C32Doh.DefaultCellStyle = DataGridViewCellStyle8
        Me.C32Doh.HeaderText = "D/H"
        Me.C32Doh.Name = "C32Doh"
        Me.C32Doh.ReadOnly = True
        Me.C32Doh.ToolTipText = "D:Debe, H:Haber"
        Me.C32Doh.Visible = False
        Me.C32Doh.Width = 35
        '
        'C32Mon
        '
        Me.C32Mon.DataPropertyName = "C32Mon"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.C32Mon.DefaultCellStyle = DataGridViewCellStyle9
        Me.C32Mon.HeaderText = "MONTO"
        Me.C32Mon.Name = "C32Mon"
        Me.C32Mon.ReadOnly = True
        Me.C32Mon.ToolTipText = "Monto de la Operacion"
        Me.C32Mon.Visible = False
        Me.C32Mon.Width = 120
        '
        'C32Deb
        '
        Me.C32Deb.DataPropertyName = "C32Deb"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.C32Deb.DefaultCellStyle = DataGridViewCellStyle10
        Me.C32Deb.HeaderText = "DEBE"
        Me.C32Deb.Name = "C32Deb"
        Me.C32Deb.ReadOnly = True
        Me.C32Deb.Width = 120
        '
        'C32Hab
        '
        Me.C32Hab.DataPropertyName = "C32Hab"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.C32Hab.DefaultCellStyle = DataGridViewCellStyle11
        Me.C32Hab.HeaderText = "HABER"
        Me.C32Hab.Name = "C32Hab"
        Me.C32Hab.ReadOnly = True
        Me.C32Hab.Width = 120
        '
        'C32Sal
        '
        Me.C32Sal.DataPropertyName = "C32Sal"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = "0"
        Me.C32Sal.DefaultCellStyle = DataGridViewCellStyle12
        Me.C32Sal.HeaderText = "SALDO"
        Me.C32Sal.Name = "C32Sal"
        Me.C32Sal.ReadOnly = True
        Me.C32Sal.Width = 120
        '
        'C32Nro
        '
        Me.C32Nro.DataPropertyName = "C32Nro"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Nro.DefaultCellStyle = DataGridViewCellStyle13
        Me.C32Nro.HeaderText = "Nro.Ref."
        Me.C32Nro.Name = "C32Nro"
        Me.C32Nro.ReadOnly = True
        Me.C32Nro.ToolTipText = "Numero de Referencia para Conciliar Mayor vs Banco"
        Me.C32Nro.Width = 70
        '
        'C32Clb2
        '
        Me.C32Clb2.DataPropertyName = "C32Clb2"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32Clb2.DefaultCellStyle = DataGridViewCellStyle14
        Me.C32Clb2.HeaderText = "Sit."
        Me.C32Clb2.Name = "C32Clb2"
        Me.C32Clb2.ReadOnly = True
        Me.C32Clb2.ToolTipText = "0:Pdte., 1:Conciliado"
        Me.C32Clb2.Visible = False
        Me.C32Clb2.Width = 40
        '
        'C32Clb2N
        '
        Me.C32Clb2N.DataPropertyName = "C32Clb2N"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C32Clb2N.DefaultCellStyle = DataGridViewCellStyle15
        Me.C32Clb2N.HeaderText = "CB?"
        Me.C32Clb2N.Name = "C32Clb2N"
        Me.C32Clb2N.ReadOnly = True
        Me.C32Clb2N.Width = 35
        '
        'C32Memo
        '
        Me.C32Memo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C32Memo.DataPropertyName = "C32Memo"
        Me.C32Memo.HeaderText = "Descripcion"
        Me.C32Memo.Name = "C32Memo"
        Me.C32Memo.ReadOnly = True
        Me.C32Memo.ToolTipText = "Texto Asociado"
        '
        'C32Ord
        '
        Me.C32Ord.DataPropertyName = "C32Ord"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32Ord.DefaultCellStyle = DataGridViewCellStyle16
        Me.C32Ord.HeaderText = "Orden"
        Me.C32Ord.Name = "C32Ord"
        Me.C32Ord.ReadOnly = True
        Me.C32Ord.ToolTipText = "Orden de entrada de Edo.Cta.Banco"
        Me.C32Ord.Width = 50
        '
        'C32IdeCpb
        '
        Me.C32IdeCpb.DataPropertyName = "C32IdeCpb"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32IdeCpb.DefaultCellStyle = DataGridViewCellStyle17
        Me.C32IdeCpb.HeaderText = "I.D.Cpb."
        Me.C32IdeCpb.Name = "C32IdeCpb"
        Me.C32IdeCpb.ReadOnly = True
        Me.C32IdeCpb.ToolTipText = "I.D. del Comprobante Contable"
        Me.C32IdeCpb.Visible = False
        Me.C32IdeCpb.Width = 70
        '
        'C32IdeMov
        '
        Me.C32IdeMov.DataPropertyName = "C32IdeMov"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C32IdeMov.DefaultCellStyle = DataGridViewCellStyle18
        Me.C32IdeMov.HeaderText = "I.D.Mayor"
        Me.C32IdeMov.Name = "C32IdeMov"
        Me.C32IdeMov.ReadOnly = True
        Me.C32IdeMov.ToolTipText = "I.D. Del Detalle del Comprobante"
        Me.C32IdeMov.Width = 70
        '
        'Ch3206a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1084, 661)
        Me.Controls.Add(Me.LblBcoNam)
        Me.Controls.Add(Me.TxtHab)
        Me.Controls.Add(Me.TxtSal)
        Me.Controls.Add(Me.TxtDeb)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblMostrando)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblBcoCta)
        Me.Controls.Add(Me.BoxSit)
        Me.Controls.Add(Me.BoxVer)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgCon32)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTitulo)
        Me.Name = "Ch3206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch3206a"
        CType(Me.DgCon32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnSalir As Button
    Friend WithEvents DgCon32 As DataGridView
    Friend WithEvents LblCia As Label
    Friend WithEvents LblTitulo As Label
    Friend WithEvents BoxVer As ComboBox
    Friend WithEvents BoxSit As ComboBox
    Friend WithEvents LblBcoCta As Label
    Friend WithEvents BtnPrint As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents LblMostrando As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtDeb As TextBox
    Friend WithEvents TxtSal As TextBox
    Friend WithEvents TxtHab As TextBox
    Friend WithEvents LblBcoNam As Label
    Friend WithEvents C32Org As DataGridViewTextBoxColumn
    Friend WithEvents C32OrgN As DataGridViewTextBoxColumn
    Friend WithEvents C32Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C32Pdo As DataGridViewTextBoxColumn
    Friend WithEvents C32EyP As DataGridViewTextBoxColumn
    Friend WithEvents C32Doh As DataGridViewTextBoxColumn
    Friend WithEvents C32Mon As DataGridViewTextBoxColumn
    Friend WithEvents C32Deb As DataGridViewTextBoxColumn
    Friend WithEvents C32Hab As DataGridViewTextBoxColumn
    Friend WithEvents C32Sal As DataGridViewTextBoxColumn
    Friend WithEvents C32Nro As DataGridViewTextBoxColumn
    Friend WithEvents C32Clb2 As DataGridViewTextBoxColumn
    Friend WithEvents C32Clb2N As DataGridViewTextBoxColumn
    Friend WithEvents C32Memo As DataGridViewTextBoxColumn
    Friend WithEvents C32Ord As DataGridViewTextBoxColumn
    Friend WithEvents C32IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C32IdeMov As DataGridViewTextBoxColumn
End Class
