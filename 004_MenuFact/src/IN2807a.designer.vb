<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2807a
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
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2807a))
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.CBMoney = New System.Windows.Forms.CheckBox()
        Me.DgInv28 = New System.Windows.Forms.DataGridView()
        Me.I28Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Prm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28PrmD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosPrBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosPrUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.TxtLin = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTotCosto = New System.Windows.Forms.Label()
        Me.CB_Sit = New System.Windows.Forms.CheckBox()
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(60, 93)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(35, 22)
        Me.TxtAge.TabIndex = 1
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBMoney
        '
        Me.CBMoney.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBMoney.BackColor = System.Drawing.Color.Teal
        Me.CBMoney.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBMoney.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CBMoney.Location = New System.Drawing.Point(789, 36)
        Me.CBMoney.Name = "CBMoney"
        Me.CBMoney.Size = New System.Drawing.Size(120, 22)
        Me.CBMoney.TabIndex = 20
        Me.CBMoney.Text = "Ver US$"
        Me.CBMoney.UseVisualStyleBackColor = False
        '
        'DgInv28
        '
        Me.DgInv28.AllowUserToAddRows = False
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DgInv28.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle18
        Me.DgInv28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv28.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv28.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DgInv28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv28.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I28Age, Me.I21Tip, Me.I21Lin, Me.I21Cod, Me.I21Prv, Me.I21Fab, Me.I21Nam, Me.I28ExiIni, Me.I28Ce1, Me.I28Ce2, Me.I28Ce4, Me.I28Ce5, Me.I28ExiFin, Me.I28Prm, Me.I28PrmD, Me.I28CosPrBs, Me.I28CosPrUs, Me.BtnVer})
        Me.DgInv28.Location = New System.Drawing.Point(34, 120)
        Me.DgInv28.Name = "DgInv28"
        Me.DgInv28.RowHeadersWidth = 21
        Me.DgInv28.RowTemplate.Height = 24
        Me.DgInv28.Size = New System.Drawing.Size(1320, 600)
        Me.DgInv28.TabIndex = 11
        '
        'I28Age
        '
        Me.I28Age.DataPropertyName = "I28Age"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28Age.DefaultCellStyle = DataGridViewCellStyle20
        Me.I28Age.HeaderText = "Age."
        Me.I28Age.Name = "I28Age"
        Me.I28Age.ToolTipText = "Agencia"
        Me.I28Age.Width = 40
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle21
        Me.I21Tip.HeaderText = "Div."
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ToolTipText = "Tipo de Producto o Division"
        Me.I21Tip.Width = 40
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle22
        Me.I21Lin.HeaderText = "Lin."
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.Width = 50
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Visible = False
        Me.I21Cod.Width = 50
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        Me.I21Prv.HeaderText = "Prov."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Visible = False
        Me.I21Prv.Width = 50
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        Me.I21Fab.HeaderText = "Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ToolTipText = "Codigo de fabrica"
        Me.I21Fab.Width = 110
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ToolTipText = "Descripcion del Producto"
        Me.I21Nam.Width = 350
        '
        'I28ExiIni
        '
        Me.I28ExiIni.DataPropertyName = "I28ExiIni"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle23.Format = "N0"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.I28ExiIni.DefaultCellStyle = DataGridViewCellStyle23
        Me.I28ExiIni.HeaderText = "Inicial"
        Me.I28ExiIni.Name = "I28ExiIni"
        Me.I28ExiIni.ToolTipText = "Existencia al Inicio de Mes"
        Me.I28ExiIni.Width = 60
        '
        'I28Ce1
        '
        Me.I28Ce1.DataPropertyName = "I28Ce1"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        DataGridViewCellStyle24.NullValue = Nothing
        Me.I28Ce1.DefaultCellStyle = DataGridViewCellStyle24
        Me.I28Ce1.HeaderText = "Entradas"
        Me.I28Ce1.Name = "I28Ce1"
        Me.I28Ce1.ToolTipText = "Cantidad de Entradas"
        Me.I28Ce1.Width = 60
        '
        'I28Ce2
        '
        Me.I28Ce2.DataPropertyName = "I28Ce2"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Format = "N0"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.I28Ce2.DefaultCellStyle = DataGridViewCellStyle25
        Me.I28Ce2.HeaderText = "Salidas"
        Me.I28Ce2.Name = "I28Ce2"
        Me.I28Ce2.ToolTipText = "Cantidad de Salidas"
        Me.I28Ce2.Width = 60
        '
        'I28Ce4
        '
        Me.I28Ce4.DataPropertyName = "I28Ce4"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N0"
        DataGridViewCellStyle26.NullValue = Nothing
        Me.I28Ce4.DefaultCellStyle = DataGridViewCellStyle26
        Me.I28Ce4.HeaderText = "Devol."
        Me.I28Ce4.Name = "I28Ce4"
        Me.I28Ce4.ToolTipText = "Cantidad Devuelta"
        Me.I28Ce4.Width = 60
        '
        'I28Ce5
        '
        Me.I28Ce5.DataPropertyName = "I28Ce5"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N0"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.I28Ce5.DefaultCellStyle = DataGridViewCellStyle27
        Me.I28Ce5.HeaderText = "Ventas"
        Me.I28Ce5.Name = "I28Ce5"
        Me.I28Ce5.ToolTipText = "Cantidad Vendida"
        Me.I28Ce5.Width = 60
        '
        'I28ExiFin
        '
        Me.I28ExiFin.DataPropertyName = "I28ExiFin"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Firebrick
        DataGridViewCellStyle28.Format = "N0"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.I28ExiFin.DefaultCellStyle = DataGridViewCellStyle28
        Me.I28ExiFin.HeaderText = "Saldo"
        Me.I28ExiFin.Name = "I28ExiFin"
        Me.I28ExiFin.ToolTipText = "Existencia a Fin Mes"
        Me.I28ExiFin.Width = 60
        '
        'I28Prm
        '
        Me.I28Prm.DataPropertyName = "I28Prm"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.I28Prm.DefaultCellStyle = DataGridViewCellStyle30
        Me.I28Prm.HeaderText = "Costo Pr. (Bs.)"
        Me.I28Prm.Name = "I28Prm"
        Me.I28Prm.ToolTipText = "Costo Promedio en Bs."
        Me.I28Prm.Width = 130
        '
        'I28PrmD
        '
        Me.I28PrmD.DataPropertyName = "I28PrmD"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.Format = "N2"
        Me.I28PrmD.DefaultCellStyle = DataGridViewCellStyle29
        Me.I28PrmD.HeaderText = "Costo Pr. (Us.)"
        Me.I28PrmD.Name = "I28PrmD"
        Me.I28PrmD.ToolTipText = "Costo Promedio en Us$"
        Me.I28PrmD.Visible = False
        Me.I28PrmD.Width = 130
        '
        'I28CosPrBs
        '
        Me.I28CosPrBs.DataPropertyName = "I28CosPrBs"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.I28CosPrBs.DefaultCellStyle = DataGridViewCellStyle4
        Me.I28CosPrBs.HeaderText = "Costo Total Bs."
        Me.I28CosPrBs.Name = "I28CosPrBs"
        Me.I28CosPrBs.ToolTipText = "Costo Promedio Total Bs."
        Me.I28CosPrBs.Width = 150
        '
        'I28CosPrUs
        '
        Me.I28CosPrUs.DataPropertyName = "I28CosPrUs"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.I28CosPrUs.DefaultCellStyle = DataGridViewCellStyle5
        Me.I28CosPrUs.HeaderText = "Costo Total US$"
        Me.I28CosPrUs.Name = "I28CosPrUs"
        Me.I28CosPrUs.Visible = False
        Me.I28CosPrUs.Width = 150
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Ver."
        Me.BtnVer.ToolTipText = "Ver Detalle del Mov. del Producto"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1190, 44)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 35)
        Me.BtnEnter.TabIndex = 21
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1284, 44)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 35)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(915, 41)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(54, 13)
        Me.LblCanReg.TabIndex = 118
        Me.LblCanReg.Text = "Registros:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TxtTip.Location = New System.Drawing.Point(100, 94)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(35, 21)
        Me.TxtTip.TabIndex = 2
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtLin
        '
        Me.TxtLin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLin.ForeColor = System.Drawing.Color.Navy
        Me.TxtLin.Location = New System.Drawing.Point(140, 94)
        Me.TxtLin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLin.MaxLength = 5
        Me.TxtLin.Name = "TxtLin"
        Me.TxtLin.Size = New System.Drawing.Size(45, 22)
        Me.TxtLin.TabIndex = 3
        Me.TxtLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(51, 30)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(733, 56)
        Me.LblTit.TabIndex = 110
        Me.LblTit.Text = "Consulta: Resumen Historico de Productos Con Existencia a Fin de Mes "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(915, 63)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(104, 20)
        Me.DateHasta.TabIndex = 0
        Me.DateHasta.Value = New Date(2024, 8, 16, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.Teal
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(789, 62)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 22)
        Me.Label6.TabIndex = 133
        Me.Label6.Text = "Fecha Fin de Mes: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotCosto
        '
        Me.LblTotCosto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotCosto.BackColor = System.Drawing.Color.Teal
        Me.LblTotCosto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotCosto.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTotCosto.Location = New System.Drawing.Point(1134, 93)
        Me.LblTotCosto.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTotCosto.Name = "LblTotCosto"
        Me.LblTotCosto.Size = New System.Drawing.Size(154, 22)
        Me.LblTotCosto.TabIndex = 134
        Me.LblTotCosto.Text = "Costo Total"
        Me.LblTotCosto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Sit
        '
        Me.CB_Sit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CB_Sit.AutoSize = True
        Me.CB_Sit.BackColor = System.Drawing.SystemColors.Control
        Me.CB_Sit.Checked = True
        Me.CB_Sit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Sit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CB_Sit.Location = New System.Drawing.Point(51, 8)
        Me.CB_Sit.Name = "CB_Sit"
        Me.CB_Sit.Size = New System.Drawing.Size(166, 19)
        Me.CB_Sit.TabIndex = 135
        Me.CB_Sit.Text = "Ver Solo Prod. Activos"
        Me.CB_Sit.UseVisualStyleBackColor = False
        '
        'In2807a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1384, 741)
        Me.Controls.Add(Me.CB_Sit)
        Me.Controls.Add(Me.LblTotCosto)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.CBMoney)
        Me.Controls.Add(Me.DgInv28)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.TxtLin)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2807a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2807a"
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents CBMoney As CheckBox
    Friend WithEvents DgInv28 As DataGridView
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents TxtLin As TextBox
    Friend WithEvents LblTit As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents LblTotCosto As Label
    Friend WithEvents I28Age As DataGridViewTextBoxColumn
    Friend WithEvents I21Tip As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiIni As DataGridViewTextBoxColumn
    Friend WithEvents I28Ce1 As DataGridViewTextBoxColumn
    Friend WithEvents I28Ce2 As DataGridViewTextBoxColumn
    Friend WithEvents I28Ce4 As DataGridViewTextBoxColumn
    Friend WithEvents I28Ce5 As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiFin As DataGridViewTextBoxColumn
    Friend WithEvents I28Prm As DataGridViewTextBoxColumn
    Friend WithEvents I28PrmD As DataGridViewTextBoxColumn
    Friend WithEvents I28CosPrBs As DataGridViewTextBoxColumn
    Friend WithEvents I28CosPrUs As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents CB_Sit As CheckBox
End Class
