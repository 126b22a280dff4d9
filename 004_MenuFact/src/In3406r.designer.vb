<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3406r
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3406r))
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.DgInv34 = New System.Windows.Forms.DataGridView()
        Me.I02NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34BruBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34BruUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22ExiBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22ExiUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanClt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FactorVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FactorClt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.LblTotBru = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.LblTotCos = New System.Windows.Forms.Label()
        Me.LblTotExi = New System.Windows.Forms.Label()
        Me.LblTotFac = New System.Windows.Forms.Label()
        Me.LblTotClt = New System.Windows.Forms.Label()
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(874, 40)
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(70, 40)
        Me.BtnPrint.TabIndex = 143
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'DgInv34
        '
        Me.DgInv34.AllowUserToAddRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv34.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I02NAM, Me.I10NAM, Me.I34BruBs, Me.I34BruUs, Me.I34CosBs, Me.I34CosUs, Me.I22ExiBs, Me.I22ExiUs, Me.CanFac, Me.CanClt, Me.FactorVta, Me.FactorClt, Me.BtnVer})
        Me.DgInv34.Location = New System.Drawing.Point(66, 145)
        Me.DgInv34.Name = "DgInv34"
        Me.DgInv34.RowHeadersWidth = 21
        Me.DgInv34.Size = New System.Drawing.Size(1036, 564)
        Me.DgInv34.TabIndex = 138
        '
        'I02NAM
        '
        Me.I02NAM.DataPropertyName = "I02NAM"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02NAM.DefaultCellStyle = DataGridViewCellStyle3
        Me.I02NAM.HeaderText = "Age."
        Me.I02NAM.Name = "I02NAM"
        Me.I02NAM.ToolTipText = "Agencia"
        Me.I02NAM.Width = 60
        '
        'I10NAM
        '
        Me.I10NAM.DataPropertyName = "I10NAM"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10NAM.DefaultCellStyle = DataGridViewCellStyle4
        Me.I10NAM.HeaderText = "Div."
        Me.I10NAM.Name = "I10NAM"
        Me.I10NAM.ToolTipText = "Division"
        Me.I10NAM.Width = 60
        '
        'I34BruBs
        '
        Me.I34BruBs.DataPropertyName = "I34BruBs"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = "0"
        Me.I34BruBs.DefaultCellStyle = DataGridViewCellStyle5
        Me.I34BruBs.HeaderText = "         (A) Bs.            Venta Total "
        Me.I34BruBs.Name = "I34BruBs"
        Me.I34BruBs.Width = 140
        '
        'I34BruUs
        '
        Me.I34BruUs.DataPropertyName = "I34BruUs"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = "0"
        Me.I34BruUs.DefaultCellStyle = DataGridViewCellStyle6
        Me.I34BruUs.HeaderText = "        (A) Usd           Venta Total"
        Me.I34BruUs.Name = "I34BruUs"
        Me.I34BruUs.Visible = False
        Me.I34BruUs.Width = 140
        '
        'I34CosBs
        '
        Me.I34CosBs.DataPropertyName = "I34CosBs"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.I34CosBs.DefaultCellStyle = DataGridViewCellStyle7
        Me.I34CosBs.HeaderText = "         (B) Bs.            Costo de Venta "
        Me.I34CosBs.Name = "I34CosBs"
        Me.I34CosBs.Width = 140
        '
        'I34CosUs
        '
        Me.I34CosUs.DataPropertyName = "I34CosUs"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "0"
        Me.I34CosUs.DefaultCellStyle = DataGridViewCellStyle8
        Me.I34CosUs.HeaderText = "         (B) Usd          Costo de Venta"
        Me.I34CosUs.Name = "I34CosUs"
        Me.I34CosUs.Visible = False
        Me.I34CosUs.Width = 140
        '
        'I22ExiBs
        '
        Me.I22ExiBs.DataPropertyName = "I22ExiBs"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "0"
        Me.I22ExiBs.DefaultCellStyle = DataGridViewCellStyle9
        Me.I22ExiBs.HeaderText = "(C) Bs Valor Inv.    Costo Prom."
        Me.I22ExiBs.Name = "I22ExiBs"
        Me.I22ExiBs.Width = 140
        '
        'I22ExiUs
        '
        Me.I22ExiUs.DataPropertyName = "I22ExiUs"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.I22ExiUs.DefaultCellStyle = DataGridViewCellStyle10
        Me.I22ExiUs.HeaderText = "(C) Usd Valor Inv.   Costo Prom."
        Me.I22ExiUs.Name = "I22ExiUs"
        Me.I22ExiUs.Visible = False
        Me.I22ExiUs.Width = 140
        '
        'CanFac
        '
        Me.CanFac.DataPropertyName = "CanFac"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = "0"
        Me.CanFac.DefaultCellStyle = DataGridViewCellStyle11
        Me.CanFac.HeaderText = "         (D)         Total Facturas"
        Me.CanFac.Name = "CanFac"
        '
        'CanClt
        '
        Me.CanClt.DataPropertyName = "CanClt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = "0"
        Me.CanClt.DefaultCellStyle = DataGridViewCellStyle12
        Me.CanClt.HeaderText = "          (E):           Total Clientes"
        Me.CanClt.Name = "CanClt"
        '
        'FactorVta
        '
        Me.FactorVta.DataPropertyName = "FactorVta"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = "0"
        Me.FactorVta.DefaultCellStyle = DataGridViewCellStyle13
        Me.FactorVta.HeaderText = "         (A/B)        Factor Ventas"
        Me.FactorVta.Name = "FactorVta"
        '
        'FactorClt
        '
        Me.FactorClt.DataPropertyName = "FactorClt"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = "0"
        Me.FactorClt.DefaultCellStyle = DataGridViewCellStyle14
        Me.FactorClt.HeaderText = "          (D/E)     Factor Cliente"
        Me.FactorClt.Name = "FactorClt"
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Facturas"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(159, 121)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 22)
        Me.TxtTip.TabIndex = 136
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(980, 120)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(120, 22)
        Me.DateHasta.TabIndex = 124
        Me.DateHasta.Value = New Date(2024, 3, 7, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(876, 119)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 22)
        Me.Label6.TabIndex = 135
        Me.Label6.Text = "Fecha Hasta: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(980, 96)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(120, 22)
        Me.DateDesde.TabIndex = 123
        Me.DateDesde.Value = New Date(2024, 3, 7, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(876, 97)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 22)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Fecha Desde: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(100, 122)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(40, 21)
        Me.TxtAge.TabIndex = 128
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.BackColor = System.Drawing.Color.Teal
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCiaNam.Location = New System.Drawing.Point(66, 58)
        Me.LblCiaNam.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(576, 22)
        Me.LblCiaNam.TabIndex = 127
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(66, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(750, 21)
        Me.Label1.TabIndex = 125
        Me.Label1.Text = "RESUMEN  ANALISIS  SITUACIONAL  ACUMULADO  POR  SUCURSAL  Y  DIVISION"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(952, 40)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 141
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
        Me.BtnSalir.Location = New System.Drawing.Point(1031, 40)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 142
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Checked = True
        Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(705, 83)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(108, 19)
        Me.CBUsd.TabIndex = 247
        Me.CBUsd.Text = "Mostrar USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'LblTotBru
        '
        Me.LblTotBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotBru.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotBru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotBru.Location = New System.Drawing.Point(208, 120)
        Me.LblTotBru.Name = "LblTotBru"
        Me.LblTotBru.Size = New System.Drawing.Size(138, 23)
        Me.LblTotBru.TabIndex = 248
        Me.LblTotBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFecha
        '
        Me.LblFecha.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFecha.BackColor = System.Drawing.Color.Teal
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFecha.Location = New System.Drawing.Point(642, 58)
        Me.LblFecha.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(174, 22)
        Me.LblFecha.TabIndex = 249
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotCos
        '
        Me.LblTotCos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotCos.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotCos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotCos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotCos.Location = New System.Drawing.Point(348, 120)
        Me.LblTotCos.Name = "LblTotCos"
        Me.LblTotCos.Size = New System.Drawing.Size(138, 23)
        Me.LblTotCos.TabIndex = 250
        Me.LblTotCos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotExi
        '
        Me.LblTotExi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotExi.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotExi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotExi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotExi.Location = New System.Drawing.Point(488, 120)
        Me.LblTotExi.Name = "LblTotExi"
        Me.LblTotExi.Size = New System.Drawing.Size(138, 23)
        Me.LblTotExi.TabIndex = 251
        Me.LblTotExi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotFac
        '
        Me.LblTotFac.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotFac.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotFac.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotFac.Location = New System.Drawing.Point(639, 120)
        Me.LblTotFac.Name = "LblTotFac"
        Me.LblTotFac.Size = New System.Drawing.Size(80, 23)
        Me.LblTotFac.TabIndex = 252
        Me.LblTotFac.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotClt
        '
        Me.LblTotClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotClt.BackColor = System.Drawing.Color.LightCoral
        Me.LblTotClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotClt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTotClt.Location = New System.Drawing.Point(736, 120)
        Me.LblTotClt.Name = "LblTotClt"
        Me.LblTotClt.Size = New System.Drawing.Size(80, 23)
        Me.LblTotClt.TabIndex = 253
        Me.LblTotClt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In3406r
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1164, 741)
        Me.Controls.Add(Me.LblTotClt)
        Me.Controls.Add(Me.LblTotFac)
        Me.Controls.Add(Me.LblTotExi)
        Me.Controls.Add(Me.LblTotCos)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.LblTotBru)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv34)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3406r"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3406r"
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DgInv34 As DataGridView
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents LblTotBru As Label
    Friend WithEvents LblFecha As Label
    Friend WithEvents LblTotCos As Label
    Friend WithEvents LblTotExi As Label
    Friend WithEvents LblTotFac As Label
    Friend WithEvents LblTotClt As Label
    Friend WithEvents I02NAM As DataGridViewTextBoxColumn
    Friend WithEvents I10NAM As DataGridViewTextBoxColumn
    Friend WithEvents I34BruBs As DataGridViewTextBoxColumn
    Friend WithEvents I34BruUs As DataGridViewTextBoxColumn
    Friend WithEvents I34CosBs As DataGridViewTextBoxColumn
    Friend WithEvents I34CosUs As DataGridViewTextBoxColumn
    Friend WithEvents I22ExiBs As DataGridViewTextBoxColumn
    Friend WithEvents I22ExiUs As DataGridViewTextBoxColumn
    Friend WithEvents CanFac As DataGridViewTextBoxColumn
    Friend WithEvents CanClt As DataGridViewTextBoxColumn
    Friend WithEvents FactorVta As DataGridViewTextBoxColumn
    Friend WithEvents FactorClt As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
