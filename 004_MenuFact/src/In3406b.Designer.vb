<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3406b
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
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3406b))
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtI34Div = New System.Windows.Forms.TextBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv34 = New System.Windows.Forms.DataGridView()
        Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34SubD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtI34Age = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCodPrd = New System.Windows.Forms.TextBox()
        Me.TxtCodFab = New System.Windows.Forms.TextBox()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.CbUsd = New System.Windows.Forms.CheckBox()
        Me.TxtCodLin = New System.Windows.Forms.TextBox()
        Me.LblCan = New System.Windows.Forms.Label()
        Me.LblBru = New System.Windows.Forms.Label()
        Me.LblNet = New System.Windows.Forms.Label()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.LblIvaTx = New System.Windows.Forms.Label()
        Me.TxtCodPrv = New System.Windows.Forms.TextBox()
        CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(737, 30)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(100, 20)
        Me.DateHasta.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(675, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.TabIndex = 281
        Me.Label4.Text = "Hasta : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(737, 51)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(100, 20)
        Me.DateDesde.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(675, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 20)
        Me.Label8.TabIndex = 280
        Me.Label8.Text = "Desde : "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtI34Div
        '
        Me.TxtI34Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Div.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Div.Location = New System.Drawing.Point(91, 84)
        Me.TxtI34Div.MaxLength = 1
        Me.TxtI34Div.Name = "TxtI34Div"
        Me.TxtI34Div.Size = New System.Drawing.Size(20, 20)
        Me.TxtI34Div.TabIndex = 12
        Me.TxtI34Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1110, 31)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 23
        Me.BtnExcel.Text = "Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1197, 30)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 24
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv34
        '
        Me.DGInv34.AllowUserToAddRows = False
        Me.DGInv34.AllowUserToDeleteRows = False
        DataGridViewCellStyle108.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle108
        Me.DGInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv34.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34Age, Me.I34Div, Me.I21Lin, Me.I21Fab, Me.I21Nam, Me.I34Can, Me.I34Sub, Me.I34Imv, Me.I34Net, Me.I34SubD, Me.I34ImvD, Me.I34NetD, Me.I34Tip, Me.I34Cod, Me.I34Prv, Me.I34Clt, Me.I34Que, Me.I34Aut, Me.I34Fac, Me.I34Feh, Me.BtnVer})
        Me.DGInv34.Location = New System.Drawing.Point(30, 108)
        Me.DGInv34.Name = "DGInv34"
        Me.DGInv34.ReadOnly = True
        Me.DGInv34.RowHeadersWidth = 21
        Me.DGInv34.Size = New System.Drawing.Size(1322, 638)
        Me.DGInv34.TabIndex = 21
        '
        'I34Age
        '
        Me.I34Age.DataPropertyName = "I34Age"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Age.DefaultCellStyle = DataGridViewCellStyle10
        Me.I34Age.HeaderText = "Age."
        Me.I34Age.Name = "I34Age"
        Me.I34Age.ReadOnly = True
        Me.I34Age.Width = 30
        '
        'I34Div
        '
        Me.I34Div.DataPropertyName = "I34Div"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Div.DefaultCellStyle = DataGridViewCellStyle11
        Me.I34Div.HeaderText = "Div."
        Me.I34Div.Name = "I34Div"
        Me.I34Div.ReadOnly = True
        Me.I34Div.Width = 30
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle12
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        Me.I21Lin.Width = 50
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        Me.I21Fab.HeaderText = "Cod.Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.Width = 120
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.Width = 360
        '
        'I34Can
        '
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle13
        Me.I34Can.HeaderText = "Cantidad"
        Me.I34Can.Name = "I34Can"
        Me.I34Can.ReadOnly = True
        Me.I34Can.Width = 80
        '
        'I34Sub
        '
        Me.I34Sub.DataPropertyName = "I34Sub"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I34Sub.DefaultCellStyle = DataGridViewCellStyle14
        Me.I34Sub.HeaderText = "Monto Bruto Bs."
        Me.I34Sub.Name = "I34Sub"
        Me.I34Sub.ReadOnly = True
        Me.I34Sub.Visible = False
        Me.I34Sub.Width = 140
        '
        'I34Imv
        '
        Me.I34Imv.DataPropertyName = "I34Imv"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I34Imv.DefaultCellStyle = DataGridViewCellStyle15
        Me.I34Imv.HeaderText = "I.V.A. Bs."
        Me.I34Imv.Name = "I34Imv"
        Me.I34Imv.ReadOnly = True
        Me.I34Imv.Visible = False
        Me.I34Imv.Width = 110
        '
        'I34Net
        '
        Me.I34Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "N2"
        Me.I34Net.DefaultCellStyle = DataGridViewCellStyle16
        Me.I34Net.HeaderText = "Monto Neto Bs."
        Me.I34Net.Name = "I34Net"
        Me.I34Net.ReadOnly = True
        Me.I34Net.Visible = False
        Me.I34Net.Width = 140
        '
        'I34SubD
        '
        Me.I34SubD.DataPropertyName = "I34SubD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I34SubD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I34SubD.HeaderText = "Monto Bruto USD"
        Me.I34SubD.Name = "I34SubD"
        Me.I34SubD.ReadOnly = True
        Me.I34SubD.Width = 140
        '
        'I34ImvD
        '
        Me.I34ImvD.DataPropertyName = "I34ImvD"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I34ImvD.DefaultCellStyle = DataGridViewCellStyle18
        Me.I34ImvD.HeaderText = "I.V.A. USD"
        Me.I34ImvD.Name = "I34ImvD"
        Me.I34ImvD.ReadOnly = True
        Me.I34ImvD.Visible = False
        Me.I34ImvD.Width = 110
        '
        'I34NetD
        '
        Me.I34NetD.DataPropertyName = "I34NetD"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.I34NetD.DefaultCellStyle = DataGridViewCellStyle19
        Me.I34NetD.HeaderText = "Monto Neto USD"
        Me.I34NetD.Name = "I34NetD"
        Me.I34NetD.ReadOnly = True
        Me.I34NetD.Width = 140
        '
        'I34Tip
        '
        Me.I34Tip.DataPropertyName = "I34Tip"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.I34Tip.DefaultCellStyle = DataGridViewCellStyle20
        Me.I34Tip.HeaderText = "Tipo"
        Me.I34Tip.Name = "I34Tip"
        Me.I34Tip.ReadOnly = True
        Me.I34Tip.Visible = False
        Me.I34Tip.Width = 40
        '
        'I34Cod
        '
        Me.I34Cod.DataPropertyName = "I34Cod"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I34Cod.DefaultCellStyle = DataGridViewCellStyle21
        Me.I34Cod.HeaderText = "Prd.Cod"
        Me.I34Cod.Name = "I34Cod"
        Me.I34Cod.ReadOnly = True
        Me.I34Cod.Visible = False
        Me.I34Cod.Width = 60
        '
        'I34Prv
        '
        Me.I34Prv.DataPropertyName = "I34Prv"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I34Prv.DefaultCellStyle = DataGridViewCellStyle22
        Me.I34Prv.HeaderText = "Prd.Prv"
        Me.I34Prv.Name = "I34Prv"
        Me.I34Prv.ReadOnly = True
        Me.I34Prv.Visible = False
        Me.I34Prv.Width = 50
        '
        'I34Clt
        '
        Me.I34Clt.DataPropertyName = "I34Clt"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I34Clt.DefaultCellStyle = DataGridViewCellStyle23
        Me.I34Clt.HeaderText = "Cliente"
        Me.I34Clt.Name = "I34Clt"
        Me.I34Clt.ReadOnly = True
        Me.I34Clt.Width = 80
        '
        'I34Que
        '
        Me.I34Que.DataPropertyName = "I34Que"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Que.DefaultCellStyle = DataGridViewCellStyle24
        Me.I34Que.HeaderText = "V/D"
        Me.I34Que.Name = "I34Que"
        Me.I34Que.ReadOnly = True
        Me.I34Que.ToolTipText = "V: Venta"
        Me.I34Que.Visible = False
        Me.I34Que.Width = 30
        '
        'I34Aut
        '
        Me.I34Aut.DataPropertyName = "I34Aut"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Aut.DefaultCellStyle = DataGridViewCellStyle25
        Me.I34Aut.HeaderText = "Factura"
        Me.I34Aut.Name = "I34Aut"
        Me.I34Aut.ReadOnly = True
        Me.I34Aut.Visible = False
        Me.I34Aut.Width = 70
        '
        'I34Fac
        '
        Me.I34Fac.DataPropertyName = "I34Fac"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Format = "#-#######"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.I34Fac.DefaultCellStyle = DataGridViewCellStyle26
        Me.I34Fac.HeaderText = "Factura"
        Me.I34Fac.Name = "I34Fac"
        Me.I34Fac.ReadOnly = True
        '
        'I34Feh
        '
        Me.I34Feh.DataPropertyName = "I34Feh"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Feh.DefaultCellStyle = DataGridViewCellStyle27
        Me.I34Feh.HeaderText = "Fecha/Vta."
        Me.I34Feh.Name = "I34Feh"
        Me.I34Feh.ReadOnly = True
        Me.I34Feh.ToolTipText = "Fecha de Venta"
        Me.I34Feh.Width = 90
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver.Clt."
        Me.BtnVer.ToolTipText = "Ver Ventas por Cliente"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1281, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 27
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCia.Location = New System.Drawing.Point(50, 55)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(518, 20)
        Me.LblCia.TabIndex = 269
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI34Age
        '
        Me.TxtI34Age.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Age.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Age.Location = New System.Drawing.Point(56, 84)
        Me.TxtI34Age.MaxLength = 2
        Me.TxtI34Age.Name = "TxtI34Age"
        Me.TxtI34Age.Size = New System.Drawing.Size(30, 20)
        Me.TxtI34Age.TabIndex = 11
        Me.TxtI34Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(50, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 25)
        Me.Label1.TabIndex = 267
        Me.Label1.Text = "RESUMEN de VENTA de PRODUCTOS y SERVICIOS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCodPrd
        '
        Me.TxtCodPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodPrd.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodPrd.Location = New System.Drawing.Point(291, 84)
        Me.TxtCodPrd.MaxLength = 7
        Me.TxtCodPrd.Name = "TxtCodPrd"
        Me.TxtCodPrd.Size = New System.Drawing.Size(63, 20)
        Me.TxtCodPrd.TabIndex = 6
        Me.TxtCodPrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCodFab
        '
        Me.TxtCodFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodFab.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodFab.Location = New System.Drawing.Point(168, 84)
        Me.TxtCodFab.MaxLength = 13
        Me.TxtCodFab.Name = "TxtCodFab"
        Me.TxtCodFab.Size = New System.Drawing.Size(110, 20)
        Me.TxtCodFab.TabIndex = 5
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(1257, 83)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(93, 21)
        Me.TxtCanReg.TabIndex = 283
        Me.TxtCanReg.TabStop = False
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodClt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.Location = New System.Drawing.Point(1009, 83)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(70, 20)
        Me.TxtCodClt.TabIndex = 288
        Me.TxtCodClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CbUsd
        '
        Me.CbUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbUsd.AutoSize = True
        Me.CbUsd.Checked = True
        Me.CbUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbUsd.Location = New System.Drawing.Point(56, 6)
        Me.CbUsd.Name = "CbUsd"
        Me.CbUsd.Size = New System.Drawing.Size(86, 19)
        Me.CbUsd.TabIndex = 293
        Me.CbUsd.Text = "VER USD"
        Me.CbUsd.UseVisualStyleBackColor = True
        '
        'TxtCodLin
        '
        Me.TxtCodLin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodLin.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodLin.Location = New System.Drawing.Point(116, 84)
        Me.TxtCodLin.MaxLength = 5
        Me.TxtCodLin.Name = "TxtCodLin"
        Me.TxtCodLin.Size = New System.Drawing.Size(45, 20)
        Me.TxtCodLin.TabIndex = 294
        Me.TxtCodLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCan
        '
        Me.LblCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCan.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCan.Location = New System.Drawing.Point(654, 83)
        Me.LblCan.Name = "LblCan"
        Me.LblCan.Size = New System.Drawing.Size(64, 20)
        Me.LblCan.TabIndex = 295
        Me.LblCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblBru
        '
        Me.LblBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBru.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblBru.Location = New System.Drawing.Point(729, 83)
        Me.LblBru.Name = "LblBru"
        Me.LblBru.Size = New System.Drawing.Size(130, 20)
        Me.LblBru.TabIndex = 296
        Me.LblBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNet
        '
        Me.LblNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNet.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNet.Location = New System.Drawing.Point(870, 83)
        Me.LblNet.Name = "LblNet"
        Me.LblNet.Size = New System.Drawing.Size(130, 20)
        Me.LblNet.TabIndex = 297
        Me.LblNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIva
        '
        Me.LblIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIva.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIva.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblIva.Location = New System.Drawing.Point(870, 55)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(130, 20)
        Me.LblIva.TabIndex = 298
        Me.LblIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIvaTx
        '
        Me.LblIvaTx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIvaTx.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblIvaTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIvaTx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblIvaTx.Location = New System.Drawing.Point(870, 30)
        Me.LblIvaTx.Name = "LblIvaTx"
        Me.LblIvaTx.Size = New System.Drawing.Size(130, 25)
        Me.LblIvaTx.TabIndex = 299
        Me.LblIvaTx.Text = "Monto I.V.A."
        Me.LblIvaTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCodPrv
        '
        Me.TxtCodPrv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodPrv.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodPrv.Location = New System.Drawing.Point(360, 85)
        Me.TxtCodPrv.MaxLength = 7
        Me.TxtCodPrv.Name = "TxtCodPrv"
        Me.TxtCodPrv.Size = New System.Drawing.Size(63, 20)
        Me.TxtCodPrv.TabIndex = 7
        Me.TxtCodPrv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'In3406b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1384, 771)
        Me.Controls.Add(Me.TxtCodPrv)
        Me.Controls.Add(Me.LblIvaTx)
        Me.Controls.Add(Me.LblIva)
        Me.Controls.Add(Me.LblNet)
        Me.Controls.Add(Me.LblBru)
        Me.Controls.Add(Me.LblCan)
        Me.Controls.Add(Me.TxtCodLin)
        Me.Controls.Add(Me.CbUsd)
        Me.Controls.Add(Me.TxtCodClt)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.TxtCodFab)
        Me.Controls.Add(Me.TxtCodPrd)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtI34Div)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv34)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtI34Age)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3406b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3406b - (Sagu)"
        CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtI34Div As TextBox
    Friend WithEvents BtnExcel As Button
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv34 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtI34Age As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCodPrd As TextBox
    Friend WithEvents TxtCodFab As TextBox
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents TxtCodClt As TextBox
    Friend WithEvents CbUsd As CheckBox
    Friend WithEvents TxtCodLin As TextBox
    Friend WithEvents LblCan As Label
    Friend WithEvents LblBru As Label
    Friend WithEvents LblNet As Label
    Friend WithEvents LblIva As Label
    Friend WithEvents LblIvaTx As Label
    Friend WithEvents I34Age As DataGridViewTextBoxColumn
    Friend WithEvents I34Div As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I34Can As DataGridViewTextBoxColumn
    Friend WithEvents I34Sub As DataGridViewTextBoxColumn
    Friend WithEvents I34Imv As DataGridViewTextBoxColumn
    Friend WithEvents I34Net As DataGridViewTextBoxColumn
    Friend WithEvents I34SubD As DataGridViewTextBoxColumn
    Friend WithEvents I34ImvD As DataGridViewTextBoxColumn
    Friend WithEvents I34NetD As DataGridViewTextBoxColumn
    Friend WithEvents I34Tip As DataGridViewTextBoxColumn
    Friend WithEvents I34Cod As DataGridViewTextBoxColumn
    Friend WithEvents I34Prv As DataGridViewTextBoxColumn
    Friend WithEvents I34Clt As DataGridViewTextBoxColumn
    Friend WithEvents I34Que As DataGridViewTextBoxColumn
    Friend WithEvents I34Aut As DataGridViewTextBoxColumn
    Friend WithEvents I34Fac As DataGridViewTextBoxColumn
    Friend WithEvents I34Feh As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents TxtCodPrv As TextBox
End Class
