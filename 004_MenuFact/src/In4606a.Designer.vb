<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4606a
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4606a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.DgInv45 = New System.Windows.Forms.DataGridView()
        Me.I45Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02NamS1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Sta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Sty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02NamS2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Que1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Aut1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Dat1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Cla2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Que2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Aut2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Cla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ComboQueVer = New System.Windows.Forms.ComboBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.MenuIn4606a = New System.Windows.Forms.MenuStrip()
        Me.MenuIn4601a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4601d = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4646a = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn4106h = New System.Windows.Forms.ToolStripMenuItem()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.TxtAgeSol = New System.Windows.Forms.TextBox()
        Me.TxtAgeEnv = New System.Windows.Forms.TextBox()
        Me.TxtCltSol = New System.Windows.Forms.TextBox()
        Me.TxtDocSol = New System.Windows.Forms.TextBox()
        CType(Me.DgInv45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuIn4606a.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(45, 53)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(480, 30)
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Solicitud de Transferencia Interna de Productos"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.Color.Black
        Me.LblCia.Location = New System.Drawing.Point(45, 83)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(480, 30)
        Me.LblCia.TabIndex = 1
        Me.LblCia.Text = "Solicitud de Transferencia Interna de Productos"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgInv45
        '
        Me.DgInv45.AllowUserToAddRows = False
        Me.DgInv45.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv45.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DgInv45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv45.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgInv45.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv45.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DgInv45.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv45.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45Ag3, Me.I02NamS1, Me.I45Doc, Me.I45Feh, Me.I45Clt, Me.C01Nam, Me.I45Sta, Me.I45Sty, Me.I45Cia, Me.I45Age, Me.I02NamS2, Me.I45Que1, Me.I45Aut1, Me.I45Dat1, Me.I45Cla2, Me.I45Div, Me.I45Que2, Me.I45Aut2, Me.I45Itm, Me.I45Cla, Me.BtnEli, Me.BtnVer})
        Me.DgInv45.Location = New System.Drawing.Point(45, 149)
        Me.DgInv45.Name = "DgInv45"
        Me.DgInv45.RowHeadersWidth = 21
        Me.DgInv45.Size = New System.Drawing.Size(1130, 505)
        Me.DgInv45.TabIndex = 11
        '
        'I45Ag3
        '
        Me.I45Ag3.DataPropertyName = "I45Ag3"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Ag3.DefaultCellStyle = DataGridViewCellStyle1
        Me.I45Ag3.HeaderText = "Age./Sol."
        Me.I45Ag3.Name = "I45Ag3"
        Me.I45Ag3.ToolTipText = "Agencia que Solicita"
        Me.I45Ag3.Visible = False
        Me.I45Ag3.Width = 60
        '
        'I02NamS1
        '
        Me.I02NamS1.DataPropertyName = "I02NamS1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02NamS1.DefaultCellStyle = DataGridViewCellStyle2
        Me.I02NamS1.HeaderText = "Age./Sol."
        Me.I02NamS1.Name = "I02NamS1"
        Me.I02NamS1.ToolTipText = "Agencia que Solicita"
        Me.I02NamS1.Width = 60
        '
        'I45Doc
        '
        Me.I45Doc.DataPropertyName = "I45Doc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Doc.DefaultCellStyle = DataGridViewCellStyle3
        Me.I45Doc.HeaderText = "Solicitud"
        Me.I45Doc.Name = "I45Doc"
        Me.I45Doc.ToolTipText = "Numero de Solicitud"
        Me.I45Doc.Width = 64
        '
        'I45Feh
        '
        Me.I45Feh.DataPropertyName = "I45Feh"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Feh.DefaultCellStyle = DataGridViewCellStyle4
        Me.I45Feh.HeaderText = "Fecha"
        Me.I45Feh.Name = "I45Feh"
        Me.I45Feh.ToolTipText = "Fecha de la Solicitud"
        Me.I45Feh.Width = 70
        '
        'I45Clt
        '
        Me.I45Clt.DataPropertyName = "I45Clt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I45Clt.DefaultCellStyle = DataGridViewCellStyle5
        Me.I45Clt.HeaderText = "Cliente"
        Me.I45Clt.Name = "I45Clt"
        Me.I45Clt.ToolTipText = "Cliente que solicita"
        Me.I45Clt.Width = 70
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle6
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ToolTipText = "Cliente que Requiere la Mercancia"
        Me.C01Nam.Width = 200
        '
        'I45Sta
        '
        Me.I45Sta.DataPropertyName = "I45Sta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Sta.DefaultCellStyle = DataGridViewCellStyle9
        Me.I45Sta.HeaderText = "St1"
        Me.I45Sta.Name = "I45Sta"
        Me.I45Sta.ToolTipText = "Status de la Solicitud"
        Me.I45Sta.Width = 25
        '
        'I45Sty
        '
        Me.I45Sty.DataPropertyName = "I45Sty"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Sty.DefaultCellStyle = DataGridViewCellStyle10
        Me.I45Sty.HeaderText = "St2"
        Me.I45Sty.Name = "I45Sty"
        Me.I45Sty.ToolTipText = "Acuse de Recibo"
        Me.I45Sty.Width = 25
        '
        'I45Cia
        '
        Me.I45Cia.DataPropertyName = "I45Cia"
        Me.I45Cia.HeaderText = "Cia.Sal"
        Me.I45Cia.Name = "I45Cia"
        Me.I45Cia.ToolTipText = "Cia. Que Envia"
        Me.I45Cia.Visible = False
        '
        'I45Age
        '
        Me.I45Age.DataPropertyName = "I45Age"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Age.DefaultCellStyle = DataGridViewCellStyle11
        Me.I45Age.HeaderText = "Age./Sal."
        Me.I45Age.Name = "I45Age"
        Me.I45Age.ToolTipText = "Agencia que Envia la Mercancia"
        Me.I45Age.Visible = False
        Me.I45Age.Width = 60
        '
        'I02NamS2
        '
        Me.I02NamS2.DataPropertyName = "I02NamS2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02NamS2.DefaultCellStyle = DataGridViewCellStyle12
        Me.I02NamS2.HeaderText = "Age./Sal."
        Me.I02NamS2.Name = "I02NamS2"
        Me.I02NamS2.Width = 60
        '
        'I45Que1
        '
        Me.I45Que1.DataPropertyName = "I45Que1"
        Me.I45Que1.HeaderText = "Que/Sal"
        Me.I45Que1.Name = "I45Que1"
        Me.I45Que1.Visible = False
        Me.I45Que1.Width = 70
        '
        'I45Aut1
        '
        Me.I45Aut1.DataPropertyName = "I45Aut1"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I45Aut1.DefaultCellStyle = DataGridViewCellStyle13
        Me.I45Aut1.HeaderText = "Doc./Sal."
        Me.I45Aut1.Name = "I45Aut1"
        Me.I45Aut1.ToolTipText = "Numero de Documento de Envio"
        Me.I45Aut1.Width = 70
        '
        'I45Dat1
        '
        Me.I45Dat1.DataPropertyName = "I45Dat1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Dat1.DefaultCellStyle = DataGridViewCellStyle14
        Me.I45Dat1.HeaderText = "Fecha/Sal."
        Me.I45Dat1.Name = "I45Dat1"
        Me.I45Dat1.ToolTipText = "Fecha de Envio"
        Me.I45Dat1.Width = 70
        '
        'I45Cla2
        '
        Me.I45Cla2.DataPropertyName = "I45Cla2"
        Me.I45Cla2.HeaderText = "Despachador"
        Me.I45Cla2.Name = "I45Cla2"
        Me.I45Cla2.ToolTipText = "Nombre del Despachador"
        Me.I45Cla2.Visible = False
        Me.I45Cla2.Width = 170
        '
        'I45Div
        '
        Me.I45Div.DataPropertyName = "I45Div"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Div.DefaultCellStyle = DataGridViewCellStyle15
        Me.I45Div.HeaderText = "Div."
        Me.I45Div.Name = "I45Div"
        Me.I45Div.ToolTipText = "Division"
        Me.I45Div.Visible = False
        Me.I45Div.Width = 35
        '
        'I45Que2
        '
        Me.I45Que2.DataPropertyName = "I45Que2"
        Me.I45Que2.HeaderText = "Que.Ent."
        Me.I45Que2.Name = "I45Que2"
        Me.I45Que2.Visible = False
        Me.I45Que2.Width = 70
        '
        'I45Aut2
        '
        Me.I45Aut2.DataPropertyName = "I45Aut2"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I45Aut2.DefaultCellStyle = DataGridViewCellStyle16
        Me.I45Aut2.HeaderText = "Doc/Ent."
        Me.I45Aut2.Name = "I45Aut2"
        Me.I45Aut2.Width = 70
        '
        'I45Itm
        '
        Me.I45Itm.DataPropertyName = "I45Itm"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Itm.DefaultCellStyle = DataGridViewCellStyle17
        Me.I45Itm.HeaderText = "Items"
        Me.I45Itm.Name = "I45Itm"
        Me.I45Itm.ToolTipText = "Cantidad de Productos Solicitados"
        Me.I45Itm.Width = 40
        '
        'I45Cla
        '
        Me.I45Cla.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I45Cla.DataPropertyName = "I45Cla"
        Me.I45Cla.HeaderText = "Solicitante"
        Me.I45Cla.Name = "I45Cla"
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Doc."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'ComboQueVer
        '
        Me.ComboQueVer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboQueVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQueVer.FormattingEnabled = True
        Me.ComboQueVer.Items.AddRange(New Object() {"1: Armando la Solicitud (Abierta)", "2: Solicitado Cerrada, Esperando que Envien", "3: Solicitud Enviada,  NO Confirmada (Transito)", "5: Ver Todas las Pendientes", "6: Enviado y Recibido CON Incidencias (fallas)", "7: Enviado y Recibido SIN Incidencias", "9: Ver Todos Los Documentos"})
        Me.ComboQueVer.Location = New System.Drawing.Point(538, 53)
        Me.ComboQueVer.Name = "ComboQueVer"
        Me.ComboQueVer.Size = New System.Drawing.Size(292, 21)
        Me.ComboQueVer.TabIndex = 1
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Location = New System.Drawing.Point(1048, 99)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(124, 20)
        Me.LblCanReg.TabIndex = 113
        Me.LblCanReg.Text = "Registros"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1021, 53)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 36)
        Me.BtnBuscar.TabIndex = 21
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1105, 53)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 36)
        Me.BtnSalir.TabIndex = 23
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'MenuIn4606a
        '
        Me.MenuIn4606a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MenuIn4606a.AutoSize = False
        Me.MenuIn4606a.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuIn4606a.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn4601a, Me.MenuIn4601d, Me.MenuIn4646a, Me.MenuIn4106h})
        Me.MenuIn4606a.Location = New System.Drawing.Point(108, 23)
        Me.MenuIn4606a.Name = "MenuIn4606a"
        Me.MenuIn4606a.Size = New System.Drawing.Size(764, 24)
        Me.MenuIn4606a.TabIndex = 15
        Me.MenuIn4606a.Text = "MenuStrip1"
        '
        'MenuIn4601a
        '
        Me.MenuIn4601a.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuIn4601a.Name = "MenuIn4601a"
        Me.MenuIn4601a.Size = New System.Drawing.Size(117, 20)
        Me.MenuIn4601a.Text = "Nueva Solicitud"
        '
        'MenuIn4601d
        '
        Me.MenuIn4601d.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuIn4601d.Name = "MenuIn4601d"
        Me.MenuIn4601d.Size = New System.Drawing.Size(139, 20)
        Me.MenuIn4601d.Text = "Envio de Productos"
        '
        'MenuIn4646a
        '
        Me.MenuIn4646a.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuIn4646a.Name = "MenuIn4646a"
        Me.MenuIn4646a.Size = New System.Drawing.Size(106, 20)
        Me.MenuIn4646a.Text = "Ver Productos"
        '
        'MenuIn4106h
        '
        Me.MenuIn4106h.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuIn4106h.Name = "MenuIn4106h"
        Me.MenuIn4106h.Size = New System.Drawing.Size(156, 20)
        Me.MenuIn4106h.Text = "Ver: Documentos del Dia"
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(45, 659)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(1130, 20)
        Me.LblMsg.TabIndex = 114
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgeSol
        '
        Me.TxtAgeSol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeSol.Location = New System.Drawing.Point(78, 123)
        Me.TxtAgeSol.MaxLength = 2
        Me.TxtAgeSol.Name = "TxtAgeSol"
        Me.TxtAgeSol.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeSol.TabIndex = 1
        Me.TxtAgeSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAgeEnv
        '
        Me.TxtAgeEnv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeEnv.Location = New System.Drawing.Point(587, 123)
        Me.TxtAgeEnv.MaxLength = 2
        Me.TxtAgeEnv.Name = "TxtAgeEnv"
        Me.TxtAgeEnv.Size = New System.Drawing.Size(40, 20)
        Me.TxtAgeEnv.TabIndex = 4
        Me.TxtAgeEnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCltSol
        '
        Me.TxtCltSol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCltSol.Location = New System.Drawing.Point(268, 123)
        Me.TxtCltSol.MaxLength = 7
        Me.TxtCltSol.Name = "TxtCltSol"
        Me.TxtCltSol.Size = New System.Drawing.Size(60, 20)
        Me.TxtCltSol.TabIndex = 3
        Me.TxtCltSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDocSol
        '
        Me.TxtDocSol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtDocSol.Location = New System.Drawing.Point(130, 123)
        Me.TxtDocSol.MaxLength = 7
        Me.TxtDocSol.Name = "TxtDocSol"
        Me.TxtDocSol.Size = New System.Drawing.Size(60, 20)
        Me.TxtDocSol.TabIndex = 2
        Me.TxtDocSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'In4606a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1214, 701)
        Me.Controls.Add(Me.TxtDocSol)
        Me.Controls.Add(Me.TxtCltSol)
        Me.Controls.Add(Me.TxtAgeEnv)
        Me.Controls.Add(Me.TxtAgeSol)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.ComboQueVer)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv45)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.MenuIn4606a)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuIn4606a
        Me.Name = "In4606a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4606a"
        CType(Me.DgInv45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuIn4606a.ResumeLayout(False)
        Me.MenuIn4606a.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents DgInv45 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents ComboQueVer As ComboBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents MenuIn4606a As MenuStrip
    Friend WithEvents MenuIn4601a As ToolStripMenuItem
    Friend WithEvents MenuIn4646a As ToolStripMenuItem
    Friend WithEvents LblMsg As Label
    Friend WithEvents TxtAgeSol As TextBox
    Friend WithEvents TxtAgeEnv As TextBox
    Friend WithEvents TxtCltSol As TextBox
    Friend WithEvents TxtDocSol As TextBox
    Friend WithEvents MenuIn4601d As ToolStripMenuItem
    Friend WithEvents I45Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I02NamS1 As DataGridViewTextBoxColumn
    Friend WithEvents I45Doc As DataGridViewTextBoxColumn
    Friend WithEvents I45Feh As DataGridViewTextBoxColumn
    Friend WithEvents I45Clt As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents I45Sta As DataGridViewTextBoxColumn
    Friend WithEvents I45Sty As DataGridViewTextBoxColumn
    Friend WithEvents I45Cia As DataGridViewTextBoxColumn
    Friend WithEvents I45Age As DataGridViewTextBoxColumn
    Friend WithEvents I02NamS2 As DataGridViewTextBoxColumn
    Friend WithEvents I45Que1 As DataGridViewTextBoxColumn
    Friend WithEvents I45Aut1 As DataGridViewTextBoxColumn
    Friend WithEvents I45Dat1 As DataGridViewTextBoxColumn
    Friend WithEvents I45Cla2 As DataGridViewTextBoxColumn
    Friend WithEvents I45Div As DataGridViewTextBoxColumn
    Friend WithEvents I45Que2 As DataGridViewTextBoxColumn
    Friend WithEvents I45Aut2 As DataGridViewTextBoxColumn
    Friend WithEvents I45Itm As DataGridViewTextBoxColumn
    Friend WithEvents I45Cla As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents MenuIn4106h As ToolStripMenuItem
End Class
