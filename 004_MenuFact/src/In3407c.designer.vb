<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3407c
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
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtNet = New System.Windows.Forms.TextBox()
        Me.TxtIVA = New System.Windows.Forms.TextBox()
        Me.TxtBru = New System.Windows.Forms.TextBox()
        Me.TxtCan = New System.Windows.Forms.TextBox()
        Me.TxtCodFab = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtI34Div = New System.Windows.Forms.TextBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.TxtI34Lin = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtI34Clt = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGInv34 = New System.Windows.Forms.DataGridView()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Div = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34FAC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDoc = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.TxtI34Age = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtNet
        '
        Me.TxtNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNet.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNet.ForeColor = System.Drawing.Color.Navy
        Me.TxtNet.Location = New System.Drawing.Point(927, 108)
        Me.TxtNet.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtNet.Name = "TxtNet"
        Me.TxtNet.ReadOnly = True
        Me.TxtNet.Size = New System.Drawing.Size(120, 22)
        Me.TxtNet.TabIndex = 322
        Me.TxtNet.TabStop = False
        Me.TxtNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIVA
        '
        Me.TxtIVA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIVA.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIVA.ForeColor = System.Drawing.Color.Navy
        Me.TxtIVA.Location = New System.Drawing.Point(818, 108)
        Me.TxtIVA.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtIVA.Name = "TxtIVA"
        Me.TxtIVA.ReadOnly = True
        Me.TxtIVA.Size = New System.Drawing.Size(105, 22)
        Me.TxtIVA.TabIndex = 321
        Me.TxtIVA.TabStop = False
        Me.TxtIVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtBru
        '
        Me.TxtBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtBru.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBru.ForeColor = System.Drawing.Color.Navy
        Me.TxtBru.Location = New System.Drawing.Point(697, 108)
        Me.TxtBru.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtBru.Name = "TxtBru"
        Me.TxtBru.ReadOnly = True
        Me.TxtBru.Size = New System.Drawing.Size(117, 22)
        Me.TxtBru.TabIndex = 320
        Me.TxtBru.TabStop = False
        Me.TxtBru.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCan
        '
        Me.TxtCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCan.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TxtCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCan.ForeColor = System.Drawing.Color.Navy
        Me.TxtCan.Location = New System.Drawing.Point(641, 108)
        Me.TxtCan.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCan.Name = "TxtCan"
        Me.TxtCan.ReadOnly = True
        Me.TxtCan.Size = New System.Drawing.Size(51, 22)
        Me.TxtCan.TabIndex = 319
        Me.TxtCan.TabStop = False
        Me.TxtCan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCodFab
        '
        Me.TxtCodFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodFab.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodFab.Location = New System.Drawing.Point(59, 114)
        Me.TxtCodFab.MaxLength = 12
        Me.TxtCodFab.Name = "TxtCodFab"
        Me.TxtCodFab.Size = New System.Drawing.Size(100, 20)
        Me.TxtCodFab.TabIndex = 6
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(711, 44)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(110, 20)
        Me.DateHasta.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(615, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 316
        Me.Label4.Text = " Hasta :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(711, 19)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(110, 20)
        Me.DateDesde.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(615, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 315
        Me.Label8.Text = " Desde :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI34Div
        '
        Me.TxtI34Div.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Div.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Div.Location = New System.Drawing.Point(520, 114)
        Me.TxtI34Div.MaxLength = 2
        Me.TxtI34Div.Name = "TxtI34Div"
        Me.TxtI34Div.Size = New System.Drawing.Size(33, 20)
        Me.TxtI34Div.TabIndex = 4
        Me.TxtI34Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(924, 20)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 31
        Me.BtnExcel.Text = "Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'TxtI34Lin
        '
        Me.TxtI34Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Lin.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Lin.Location = New System.Drawing.Point(711, 67)
        Me.TxtI34Lin.MaxLength = 5
        Me.TxtI34Lin.Name = "TxtI34Lin"
        Me.TxtI34Lin.Size = New System.Drawing.Size(50, 20)
        Me.TxtI34Lin.TabIndex = 5
        Me.TxtI34Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(40, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 20)
        Me.Label7.TabIndex = 311
        Me.Label7.Text = "Cliente :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI34Clt
        '
        Me.TxtI34Clt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Clt.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Clt.Location = New System.Drawing.Point(140, 68)
        Me.TxtI34Clt.MaxLength = 7
        Me.TxtI34Clt.Name = "TxtI34Clt"
        Me.TxtI34Clt.Size = New System.Drawing.Size(70, 20)
        Me.TxtI34Clt.TabIndex = 2
        Me.TxtI34Clt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1003, 19)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 33
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGInv34
        '
        Me.DGInv34.AllowUserToAddRows = False
        Me.DGInv34.AllowUserToDeleteRows = False
        DataGridViewCellStyle37.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle37
        Me.DGInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv34.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle38
        Me.DGInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Fab, Me.I21Nam, Me.I34Age, Me.I34Div, Me.I34Feh, Me.I34FAC, Me.I34Can, Me.I34Sub, Me.I34Imv, Me.I34Net, Me.I34Tip, Me.I34Cod, Me.I34Prv, Me.I21Lin, Me.BtnDoc})
        Me.DGInv34.Location = New System.Drawing.Point(35, 135)
        Me.DGInv34.Name = "DGInv34"
        Me.DGInv34.ReadOnly = True
        Me.DGInv34.RowHeadersWidth = 21
        Me.DGInv34.Size = New System.Drawing.Size(1115, 505)
        Me.DGInv34.TabIndex = 1
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        Me.I21Fab.HeaderText = "Cod.Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.Width = 320
        '
        'I34Age
        '
        Me.I34Age.DataPropertyName = "I34Age"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Age.DefaultCellStyle = DataGridViewCellStyle39
        Me.I34Age.HeaderText = "Age."
        Me.I34Age.Name = "I34Age"
        Me.I34Age.ReadOnly = True
        Me.I34Age.Width = 40
        '
        'I34Div
        '
        Me.I34Div.DataPropertyName = "I34Div"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Div.DefaultCellStyle = DataGridViewCellStyle40
        Me.I34Div.HeaderText = "Div."
        Me.I34Div.Name = "I34Div"
        Me.I34Div.ReadOnly = True
        Me.I34Div.Width = 40
        '
        'I34Feh
        '
        Me.I34Feh.DataPropertyName = "I34Feh"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Feh.DefaultCellStyle = DataGridViewCellStyle41
        Me.I34Feh.HeaderText = "Fecha"
        Me.I34Feh.Name = "I34Feh"
        Me.I34Feh.ReadOnly = True
        Me.I34Feh.Width = 80
        '
        'I34FAC
        '
        Me.I34FAC.DataPropertyName = "I34FAC"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle42.Format = "#-#######"
        DataGridViewCellStyle42.NullValue = Nothing
        Me.I34FAC.DefaultCellStyle = DataGridViewCellStyle42
        Me.I34FAC.HeaderText = "Factura"
        Me.I34FAC.Name = "I34FAC"
        Me.I34FAC.ReadOnly = True
        Me.I34FAC.Visible = False
        Me.I34FAC.Width = 80
        '
        'I34Can
        '
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle43
        Me.I34Can.HeaderText = "Cant."
        Me.I34Can.Name = "I34Can"
        Me.I34Can.ReadOnly = True
        Me.I34Can.Width = 60
        '
        'I34Sub
        '
        Me.I34Sub.DataPropertyName = "I34Sub"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Format = "N2"
        Me.I34Sub.DefaultCellStyle = DataGridViewCellStyle44
        Me.I34Sub.HeaderText = "MONTO Bs."
        Me.I34Sub.Name = "I34Sub"
        Me.I34Sub.ReadOnly = True
        Me.I34Sub.Width = 120
        '
        'I34Imv
        '
        Me.I34Imv.DataPropertyName = "I34Imv"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N2"
        Me.I34Imv.DefaultCellStyle = DataGridViewCellStyle45
        Me.I34Imv.HeaderText = "I.V.A. Bs."
        Me.I34Imv.Name = "I34Imv"
        Me.I34Imv.ReadOnly = True
        Me.I34Imv.Width = 110
        '
        'I34Net
        '
        Me.I34Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.Format = "N2"
        Me.I34Net.DefaultCellStyle = DataGridViewCellStyle46
        Me.I34Net.HeaderText = "Monto Neto Bs."
        Me.I34Net.Name = "I34Net"
        Me.I34Net.ReadOnly = True
        Me.I34Net.Width = 120
        '
        'I34Tip
        '
        Me.I34Tip.DataPropertyName = "I34Tip"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.I34Tip.DefaultCellStyle = DataGridViewCellStyle47
        Me.I34Tip.HeaderText = "Tipo"
        Me.I34Tip.Name = "I34Tip"
        Me.I34Tip.ReadOnly = True
        Me.I34Tip.Visible = False
        Me.I34Tip.Width = 40
        '
        'I34Cod
        '
        Me.I34Cod.DataPropertyName = "I34Cod"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I34Cod.DefaultCellStyle = DataGridViewCellStyle48
        Me.I34Cod.HeaderText = "Prd.Cod"
        Me.I34Cod.Name = "I34Cod"
        Me.I34Cod.ReadOnly = True
        Me.I34Cod.Visible = False
        Me.I34Cod.Width = 60
        '
        'I34Prv
        '
        Me.I34Prv.DataPropertyName = "I34Prv"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I34Prv.DefaultCellStyle = DataGridViewCellStyle49
        Me.I34Prv.HeaderText = "Prd.Prv"
        Me.I34Prv.Name = "I34Prv"
        Me.I34Prv.ReadOnly = True
        Me.I34Prv.Visible = False
        Me.I34Prv.Width = 50
        '
        'I21Lin
        '
        Me.I21Lin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle50
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        '
        'BtnDoc
        '
        Me.BtnDoc.DataPropertyName = "BtnDoc"
        Me.BtnDoc.HeaderText = ""
        Me.BtnDoc.Name = "BtnDoc"
        Me.BtnDoc.ReadOnly = True
        Me.BtnDoc.Text = "Doc."
        Me.BtnDoc.UseColumnTextForButtonValue = True
        Me.BtnDoc.Width = 40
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
        Me.BtnSalir.Location = New System.Drawing.Point(1080, 19)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCia.Location = New System.Drawing.Point(35, 41)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(575, 22)
        Me.LblCia.TabIndex = 305
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblAgeNam.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblAgeNam.Location = New System.Drawing.Point(213, 88)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(397, 20)
        Me.LblAgeNam.TabIndex = 308
        Me.LblAgeNam.Text = "Suc."
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI34Age
        '
        Me.TxtI34Age.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI34Age.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtI34Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI34Age.Location = New System.Drawing.Point(140, 88)
        Me.TxtI34Age.MaxLength = 2
        Me.TxtI34Age.Name = "TxtI34Age"
        Me.TxtI34Age.Size = New System.Drawing.Size(70, 20)
        Me.TxtI34Age.TabIndex = 3
        Me.TxtI34Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(40, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 20)
        Me.Label3.TabIndex = 306
        Me.Label3.Text = "Agencia  : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(616, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 20)
        Me.Label5.TabIndex = 309
        Me.Label5.Text = " Linea :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(35, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(575, 25)
        Me.Label1.TabIndex = 303
        Me.Label1.Text = "VENTA de PRODUCTOS y SERVICIOS  por CLIENTE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCltNam.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCltNam.Location = New System.Drawing.Point(213, 68)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(397, 20)
        Me.LblCltNam.TabIndex = 323
        Me.LblCltNam.Text = "Clt."
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLinNam
        '
        Me.LblLinNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLinNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblLinNam.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.LblLinNam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblLinNam.Location = New System.Drawing.Point(763, 67)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(233, 20)
        Me.LblLinNam.TabIndex = 324
        Me.LblLinNam.Text = "Linea"
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!)
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1064, 108)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(86, 20)
        Me.LblCanReg.TabIndex = 325
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In3407c
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 681)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblLinNam)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.TxtNet)
        Me.Controls.Add(Me.TxtIVA)
        Me.Controls.Add(Me.TxtBru)
        Me.Controls.Add(Me.TxtCan)
        Me.Controls.Add(Me.TxtCodFab)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtI34Div)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.TxtI34Lin)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtI34Clt)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGInv34)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.TxtI34Age)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Name = "In3407c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3407c"
        CType(Me.DGInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtNet As TextBox
    Friend WithEvents TxtIVA As TextBox
    Friend WithEvents TxtBru As TextBox
    Friend WithEvents TxtCan As TextBox
    Friend WithEvents TxtCodFab As TextBox
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtI34Div As TextBox
    Friend WithEvents BtnExcel As Button
    Friend WithEvents TxtI34Lin As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtI34Clt As TextBox
    Friend WithEvents BtnBuscar As Button
    Public WithEvents DGInv34 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents LblAgeNam As Label
    Friend WithEvents TxtI34Age As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblCltNam As Label
    Friend WithEvents LblLinNam As Label
    Friend WithEvents LblCanReg As Label
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I34Age As DataGridViewTextBoxColumn
    Friend WithEvents I34Div As DataGridViewTextBoxColumn
    Friend WithEvents I34Feh As DataGridViewTextBoxColumn
    Friend WithEvents I34FAC As DataGridViewTextBoxColumn
    Friend WithEvents I34Can As DataGridViewTextBoxColumn
    Friend WithEvents I34Sub As DataGridViewTextBoxColumn
    Friend WithEvents I34Imv As DataGridViewTextBoxColumn
    Friend WithEvents I34Net As DataGridViewTextBoxColumn
    Friend WithEvents I34Tip As DataGridViewTextBoxColumn
    Friend WithEvents I34Cod As DataGridViewTextBoxColumn
    Friend WithEvents I34Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents BtnDoc As DataGridViewButtonColumn
End Class
