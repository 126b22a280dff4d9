<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4646a
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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

    'NOTE: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4646a))
        Me.DgInv46 = New System.Windows.Forms.DataGridView()
        Me.I45Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Ag3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Que2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Aut2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Dat1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Aut1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnExi = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.ComboQueVer = New System.Windows.Forms.ComboBox()
        Me.ComboAgeEnv = New System.Windows.Forms.ComboBox()
        Me.ComboAgeSol = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.TxtI46Fab = New System.Windows.Forms.TextBox()
        Me.TxtI46Tip = New System.Windows.Forms.TextBox()
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgInv46
        '
        Me.DgInv46.AllowUserToAddRows = False
        Me.DgInv46.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv46.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DgInv46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv46.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgInv46.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv46.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgInv46.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv46.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45Cia, Me.I46Tip, Me.I46Cod, Me.I46Prv, Me.I46Fab, Me.I20Nam, Me.I46CanP, Me.I46CanC, Me.I45Ag3, Me.I45Doc, Me.I45Feh, Me.I46Can, Me.I45Que2, Me.I45Aut2, Me.I46CanF, Me.I46Age, Me.I45Dat1, Me.I45Aut1, Me.I22Ex1, Me.BtnExi, Me.BtnVer})
        Me.DgInv46.Location = New System.Drawing.Point(20, 107)
        Me.DgInv46.Name = "DgInv46"
        Me.DgInv46.ReadOnly = True
        Me.DgInv46.RowHeadersWidth = 21
        Me.DgInv46.Size = New System.Drawing.Size(1240, 610)
        Me.DgInv46.TabIndex = 9
        '
        'I45Cia
        '
        Me.I45Cia.DataPropertyName = "I45Cia"
        Me.I45Cia.HeaderText = "Cia."
        Me.I45Cia.Name = "I45Cia"
        Me.I45Cia.ReadOnly = True
        Me.I45Cia.Visible = False
        '
        'I46Tip
        '
        Me.I46Tip.DataPropertyName = "I46Tip"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Tip.DefaultCellStyle = DataGridViewCellStyle15
        Me.I46Tip.HeaderText = "Div."
        Me.I46Tip.Name = "I46Tip"
        Me.I46Tip.ReadOnly = True
        Me.I46Tip.Width = 32
        '
        'I46Cod
        '
        Me.I46Cod.DataPropertyName = "I46Cod"
        Me.I46Cod.HeaderText = "Codigo"
        Me.I46Cod.Name = "I46Cod"
        Me.I46Cod.ReadOnly = True
        Me.I46Cod.Visible = False
        '
        'I46Prv
        '
        Me.I46Prv.DataPropertyName = "I46Prv"
        Me.I46Prv.HeaderText = "Prv"
        Me.I46Prv.Name = "I46Prv"
        Me.I46Prv.ReadOnly = True
        Me.I46Prv.Visible = False
        '
        'I46Fab
        '
        Me.I46Fab.DataPropertyName = "I46Fab"
        Me.I46Fab.HeaderText = "Cod.Fabrica"
        Me.I46Fab.Name = "I46Fab"
        Me.I46Fab.ReadOnly = True
        '
        'I20Nam
        '
        Me.I20Nam.DataPropertyName = "I20Nam"
        Me.I20Nam.HeaderText = "Descripcion del Producto"
        Me.I20Nam.Name = "I20Nam"
        Me.I20Nam.ReadOnly = True
        Me.I20Nam.Width = 330
        '
        'I46CanP
        '
        Me.I46CanP.DataPropertyName = "I46CanP"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I46CanP.DefaultCellStyle = DataGridViewCellStyle16
        Me.I46CanP.HeaderText = "Can. Env."
        Me.I46CanP.Name = "I46CanP"
        Me.I46CanP.ReadOnly = True
        Me.I46CanP.ToolTipText = "Cantidad Enviada"
        Me.I46CanP.Visible = False
        Me.I46CanP.Width = 50
        '
        'I46CanC
        '
        Me.I46CanC.DataPropertyName = "I46CanC"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I46CanC.DefaultCellStyle = DataGridViewCellStyle17
        Me.I46CanC.HeaderText = "Can. NoE."
        Me.I46CanC.Name = "I46CanC"
        Me.I46CanC.ReadOnly = True
        Me.I46CanC.ToolTipText = "No enviada por Falla en Existencia"
        Me.I46CanC.Visible = False
        Me.I46CanC.Width = 50
        '
        'I45Ag3
        '
        Me.I45Ag3.DataPropertyName = "I45Ag3"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Ag3.DefaultCellStyle = DataGridViewCellStyle18
        Me.I45Ag3.HeaderText = "Pedido Age. "
        Me.I45Ag3.Name = "I45Ag3"
        Me.I45Ag3.ReadOnly = True
        Me.I45Ag3.ToolTipText = "Age. que SOLICITA la Mercancia"
        Me.I45Ag3.Width = 50
        '
        'I45Doc
        '
        Me.I45Doc.DataPropertyName = "I45Doc"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Doc.DefaultCellStyle = DataGridViewCellStyle19
        Me.I45Doc.HeaderText = "Pedido Numero"
        Me.I45Doc.Name = "I45Doc"
        Me.I45Doc.ReadOnly = True
        Me.I45Doc.ToolTipText = "Numero de Solicitud"
        Me.I45Doc.Width = 70
        '
        'I45Feh
        '
        Me.I45Feh.DataPropertyName = "I45Feh"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Feh.DefaultCellStyle = DataGridViewCellStyle20
        Me.I45Feh.HeaderText = "Pedido Fecha"
        Me.I45Feh.Name = "I45Feh"
        Me.I45Feh.ReadOnly = True
        Me.I45Feh.ToolTipText = "Fecha de Solicitud"
        Me.I45Feh.Width = 80
        '
        'I46Can
        '
        Me.I46Can.DataPropertyName = "I46Can"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I46Can.DefaultCellStyle = DataGridViewCellStyle21
        Me.I46Can.HeaderText = "Pedido Canti."
        Me.I46Can.Name = "I46Can"
        Me.I46Can.ReadOnly = True
        Me.I46Can.ToolTipText = "Cantidad Solicitada"
        Me.I46Can.Width = 60
        '
        'I45Que2
        '
        Me.I45Que2.DataPropertyName = "I45Que2"
        Me.I45Que2.HeaderText = "Pedido Que"
        Me.I45Que2.Name = "I45Que2"
        Me.I45Que2.ReadOnly = True
        Me.I45Que2.ToolTipText = "Nro. Documento en Destino"
        Me.I45Que2.Visible = False
        Me.I45Que2.Width = 30
        '
        'I45Aut2
        '
        Me.I45Aut2.DataPropertyName = "I45Aut2"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Aut2.DefaultCellStyle = DataGridViewCellStyle22
        Me.I45Aut2.HeaderText = "Pedido Docmto."
        Me.I45Aut2.Name = "I45Aut2"
        Me.I45Aut2.ReadOnly = True
        Me.I45Aut2.ToolTipText = "Nro. Documento en Destino"
        Me.I45Aut2.Width = 70
        '
        'I46CanF
        '
        Me.I46CanF.DataPropertyName = "I46CanF"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.BottomCenter
        Me.I46CanF.DefaultCellStyle = DataGridViewCellStyle23
        Me.I46CanF.HeaderText = "Pedido Faltante"
        Me.I46CanF.Name = "I46CanF"
        Me.I46CanF.ReadOnly = True
        Me.I46CanF.ToolTipText = "Cantidad Incompleta en Destino"
        Me.I46CanF.Width = 60
        '
        'I46Age
        '
        Me.I46Age.DataPropertyName = "I46Age"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Age.DefaultCellStyle = DataGridViewCellStyle24
        Me.I46Age.HeaderText = "Envia Age."
        Me.I46Age.Name = "I46Age"
        Me.I46Age.ReadOnly = True
        Me.I46Age.ToolTipText = "Age, que ENVIA la Mercancia"
        Me.I46Age.Width = 50
        '
        'I45Dat1
        '
        Me.I45Dat1.DataPropertyName = "I45Dat1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Dat1.DefaultCellStyle = DataGridViewCellStyle25
        Me.I45Dat1.HeaderText = "Envia Fecha"
        Me.I45Dat1.Name = "I45Dat1"
        Me.I45Dat1.ReadOnly = True
        Me.I45Dat1.Width = 80
        '
        'I45Aut1
        '
        Me.I45Aut1.DataPropertyName = "I45Aut1"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Aut1.DefaultCellStyle = DataGridViewCellStyle26
        Me.I45Aut1.HeaderText = "Envia Docmto."
        Me.I45Aut1.Name = "I45Aut1"
        Me.I45Aut1.ReadOnly = True
        Me.I45Aut1.ToolTipText = "Documento de Salida de Mercancia"
        Me.I45Aut1.Width = 70
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle27
        Me.I22Ex1.HeaderText = "Envia Exist. "
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.ToolTipText = "Existencia en Origen"
        Me.I22Ex1.Width = 60
        '
        'BtnExi
        '
        Me.BtnExi.DataPropertyName = "BtnExi"
        Me.BtnExi.HeaderText = ""
        Me.BtnExi.Name = "BtnExi"
        Me.BtnExi.ReadOnly = True
        Me.BtnExi.Text = "Exis."
        Me.BtnExi.UseColumnTextForButtonValue = True
        Me.BtnExi.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Documento"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(997, 38)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(70, 36)
        Me.BtnPrint.TabIndex = 11
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(47, 30)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(334, 44)
        Me.LblTit.TabIndex = 123
        Me.LblTit.Text = "Transferencia Interna: Productos "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1083, 38)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 36)
        Me.BtnBuscar.TabIndex = 13
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1165, 38)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 36)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Location = New System.Drawing.Point(1128, 84)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(124, 20)
        Me.LblCanReg.TabIndex = 129
        Me.LblCanReg.Text = "Registros"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboQueVer
        '
        Me.ComboQueVer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboQueVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQueVer.FormattingEnabled = True
        Me.ComboQueVer.Items.AddRange(New Object() {"1: Armando la Solicitud (Abierta)", "2: Solicitado Cerrada, Esperando que Envien", "3: Solicitud Enviada,  NO Confirmada (Transito)", "5: Ver Todas las Pendientes", "6: Enviado y Recibido CON Incidencias (fallas)", "7: Enviado y Recibido SIN Incidencias", "9: Ver Todos Los Documentos"})
        Me.ComboQueVer.Location = New System.Drawing.Point(179, 84)
        Me.ComboQueVer.Name = "ComboQueVer"
        Me.ComboQueVer.Size = New System.Drawing.Size(318, 21)
        Me.ComboQueVer.TabIndex = 0
        '
        'ComboAgeEnv
        '
        Me.ComboAgeEnv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboAgeEnv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAgeEnv.FormattingEnabled = True
        Me.ComboAgeEnv.Items.AddRange(New Object() {"00: Todos Los Productos"})
        Me.ComboAgeEnv.Location = New System.Drawing.Point(587, 52)
        Me.ComboAgeEnv.Name = "ComboAgeEnv"
        Me.ComboAgeEnv.Size = New System.Drawing.Size(154, 21)
        Me.ComboAgeEnv.TabIndex = 5
        '
        'ComboAgeSol
        '
        Me.ComboAgeSol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboAgeSol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboAgeSol.FormattingEnabled = True
        Me.ComboAgeSol.Items.AddRange(New Object() {"00: Todos Los Productos"})
        Me.ComboAgeSol.Location = New System.Drawing.Point(587, 30)
        Me.ComboAgeSol.Name = "ComboAgeSol"
        Me.ComboAgeSol.Size = New System.Drawing.Size(154, 21)
        Me.ComboAgeSol.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(386, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 22)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = " Envia:    Age. Que Envia (Sale):  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(386, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 22)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = " Pedido: Age. Que Pidio (Entra)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(756, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 22)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Fecha Maxima:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(852, 32)
        Me.DateHasta.MinDate = New Date(2020, 1, 1, 23, 59, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(105, 20)
        Me.DateHasta.TabIndex = 7
        Me.DateHasta.Value = New Date(2022, 12, 25, 23, 59, 59, 0)
        '
        'TxtI46Fab
        '
        Me.TxtI46Fab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI46Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI46Fab.Location = New System.Drawing.Point(77, 84)
        Me.TxtI46Fab.MaxLength = 12
        Me.TxtI46Fab.Name = "TxtI46Fab"
        Me.TxtI46Fab.Size = New System.Drawing.Size(94, 21)
        Me.TxtI46Fab.TabIndex = 132
        '
        'TxtI46Tip
        '
        Me.TxtI46Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI46Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI46Tip.Location = New System.Drawing.Point(48, 84)
        Me.TxtI46Tip.MaxLength = 2
        Me.TxtI46Tip.Name = "TxtI46Tip"
        Me.TxtI46Tip.Size = New System.Drawing.Size(23, 21)
        Me.TxtI46Tip.TabIndex = 133
        Me.TxtI46Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'In4646a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 745)
        Me.Controls.Add(Me.TxtI46Tip)
        Me.Controls.Add(Me.TxtI46Fab)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.ComboQueVer)
        Me.Controls.Add(Me.ComboAgeEnv)
        Me.Controls.Add(Me.ComboAgeSol)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv46)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4646a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4646a"
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DgInv46 As DataGridView
    Friend WithEvents BtnPrint As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents ComboQueVer As ComboBox
    Friend WithEvents ComboAgeEnv As ComboBox
    Friend WithEvents ComboAgeSol As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents TxtI46Fab As TextBox
    Friend WithEvents TxtI46Tip As TextBox
    Friend WithEvents I45Cia As DataGridViewTextBoxColumn
    Friend WithEvents I46Tip As DataGridViewTextBoxColumn
    Friend WithEvents I46Cod As DataGridViewTextBoxColumn
    Friend WithEvents I46Prv As DataGridViewTextBoxColumn
    Friend WithEvents I46Fab As DataGridViewTextBoxColumn
    Friend WithEvents I20Nam As DataGridViewTextBoxColumn
    Friend WithEvents I46CanP As DataGridViewTextBoxColumn
    Friend WithEvents I46CanC As DataGridViewTextBoxColumn
    Friend WithEvents I45Ag3 As DataGridViewTextBoxColumn
    Friend WithEvents I45Doc As DataGridViewTextBoxColumn
    Friend WithEvents I45Feh As DataGridViewTextBoxColumn
    Friend WithEvents I46Can As DataGridViewTextBoxColumn
    Friend WithEvents I45Que2 As DataGridViewTextBoxColumn
    Friend WithEvents I45Aut2 As DataGridViewTextBoxColumn
    Friend WithEvents I46CanF As DataGridViewTextBoxColumn
    Friend WithEvents I46Age As DataGridViewTextBoxColumn
    Friend WithEvents I45Dat1 As DataGridViewTextBoxColumn
    Friend WithEvents I45Aut1 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As DataGridViewTextBoxColumn
    Friend WithEvents BtnExi As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
