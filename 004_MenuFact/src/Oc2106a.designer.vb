<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc2106a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Oc2106a))
        Me.LblO21Sub = New System.Windows.Forms.Label()
        Me.LblO21Lin = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtO21Sub = New System.Windows.Forms.TextBox()
        Me.TxtO21Lin = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.O21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21canSug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21ExiHoy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanMin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21canMax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21ExiPed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21ExiSug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21ExiVir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21PrmVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21PrmFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Meses = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanFal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanVir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21CanFMi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Pvd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21FCal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtO21Tip = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboFiltro = New System.Windows.Forms.ComboBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnComprar = New System.Windows.Forms.Button()
        Me.LblO21Tip = New System.Windows.Forms.Label()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblO21Sub
        '
        Me.LblO21Sub.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblO21Sub.Location = New System.Drawing.Point(301, 134)
        Me.LblO21Sub.Name = "LblO21Sub"
        Me.LblO21Sub.Size = New System.Drawing.Size(250, 22)
        Me.LblO21Sub.TabIndex = 81
        Me.LblO21Sub.Text = "0=Todas las Sub-Lineas"
        Me.LblO21Sub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblO21Lin
        '
        Me.LblO21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblO21Lin.Location = New System.Drawing.Point(301, 107)
        Me.LblO21Lin.Name = "LblO21Lin"
        Me.LblO21Lin.Size = New System.Drawing.Size(250, 22)
        Me.LblO21Lin.TabIndex = 80
        Me.LblO21Lin.Text = "0=Todas las Lineas"
        Me.LblO21Lin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1178, 35)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 36)
        Me.BtnBuscar.TabIndex = 76
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.Location = New System.Drawing.Point(1256, 92)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(94, 13)
        Me.LblCanReg.TabIndex = 74
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtO21Sub
        '
        Me.TxtO21Sub.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO21Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO21Sub.ForeColor = System.Drawing.Color.Navy
        Me.TxtO21Sub.Location = New System.Drawing.Point(254, 134)
        Me.TxtO21Sub.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtO21Sub.Name = "TxtO21Sub"
        Me.TxtO21Sub.Size = New System.Drawing.Size(43, 22)
        Me.TxtO21Sub.TabIndex = 64
        Me.TxtO21Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO21Lin
        '
        Me.TxtO21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtO21Lin.Location = New System.Drawing.Point(254, 107)
        Me.TxtO21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtO21Lin.Name = "TxtO21Lin"
        Me.TxtO21Lin.Size = New System.Drawing.Size(43, 22)
        Me.TxtO21Lin.TabIndex = 63
        Me.TxtO21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(140, 133)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Sub Linea:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(140, 107)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Linea:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(140, 35)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(590, 40)
        Me.LblTit.TabIndex = 66
        Me.LblTit.Text = "Resultado del Cálculo de Máximos y Mínimos"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1270, 35)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 36)
        Me.BtnSalir.TabIndex = 71
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.O21Fab, Me.I21Nam, Me.O21canSug, Me.O21ExiHoy, Me.O21CanMin, Me.O21canMax, Me.O21ExiPed, Me.O21ExiSug, Me.O21ExiVir, Me.O21PrmVta, Me.O21PrmFac, Me.O21Meses, Me.O21CanVta, Me.O21CanFac, Me.O21CanFal, Me.O21CanVir, Me.O21CanFMi, Me.O21Pvd, Me.O21Tip, Me.O21Cod, Me.O21Prv, Me.O21Lin, Me.O21Sub, Me.O21FCal, Me.O21User})
        Me.DG21.Location = New System.Drawing.Point(32, 166)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1420, 564)
        Me.DG21.TabIndex = 67
        '
        'O21Fab
        '
        Me.O21Fab.DataPropertyName = "O21Fab"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Maroon
        Me.O21Fab.DefaultCellStyle = DataGridViewCellStyle3
        Me.O21Fab.HeaderText = "Codigo Fabrica"
        Me.O21Fab.Name = "O21Fab"
        Me.O21Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'O21canSug
        '
        Me.O21canSug.DataPropertyName = "O21canSug"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.O21canSug.DefaultCellStyle = DataGridViewCellStyle5
        Me.O21canSug.HeaderText = "Cant. Sugerida"
        Me.O21canSug.Name = "O21canSug"
        Me.O21canSug.ReadOnly = True
        Me.O21canSug.Width = 70
        '
        'O21ExiHoy
        '
        Me.O21ExiHoy.DataPropertyName = "O21ExiHoy"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.O21ExiHoy.DefaultCellStyle = DataGridViewCellStyle6
        Me.O21ExiHoy.HeaderText = "Existencia Fisica"
        Me.O21ExiHoy.Name = "O21ExiHoy"
        Me.O21ExiHoy.ReadOnly = True
        Me.O21ExiHoy.Width = 70
        '
        'O21CanMin
        '
        Me.O21CanMin.DataPropertyName = "O21CanMin"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.O21CanMin.DefaultCellStyle = DataGridViewCellStyle7
        Me.O21CanMin.HeaderText = "Existencia Minima"
        Me.O21CanMin.Name = "O21CanMin"
        Me.O21CanMin.ReadOnly = True
        Me.O21CanMin.Width = 70
        '
        'O21canMax
        '
        Me.O21canMax.DataPropertyName = "O21canMax"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.O21canMax.DefaultCellStyle = DataGridViewCellStyle8
        Me.O21canMax.HeaderText = "Existencia Maxima"
        Me.O21canMax.Name = "O21canMax"
        Me.O21canMax.ReadOnly = True
        Me.O21canMax.Visible = False
        Me.O21canMax.Width = 70
        '
        'O21ExiPed
        '
        Me.O21ExiPed.DataPropertyName = "O21ExiPed"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.O21ExiPed.DefaultCellStyle = DataGridViewCellStyle9
        Me.O21ExiPed.HeaderText = "Cantidad Pedida"
        Me.O21ExiPed.Name = "O21ExiPed"
        Me.O21ExiPed.ReadOnly = True
        Me.O21ExiPed.Width = 70
        '
        'O21ExiSug
        '
        Me.O21ExiSug.DataPropertyName = "O21ExiSug"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.O21ExiSug.DefaultCellStyle = DataGridViewCellStyle10
        Me.O21ExiSug.HeaderText = "Cantidad Colocada"
        Me.O21ExiSug.Name = "O21ExiSug"
        Me.O21ExiSug.ReadOnly = True
        Me.O21ExiSug.Width = 70
        '
        'O21ExiVir
        '
        Me.O21ExiVir.DataPropertyName = "O21ExiVir"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.O21ExiVir.DefaultCellStyle = DataGridViewCellStyle11
        Me.O21ExiVir.HeaderText = "Existencia Virtual"
        Me.O21ExiVir.Name = "O21ExiVir"
        Me.O21ExiVir.ReadOnly = True
        Me.O21ExiVir.Width = 70
        '
        'O21PrmVta
        '
        Me.O21PrmVta.DataPropertyName = "O21PrmVta"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.O21PrmVta.DefaultCellStyle = DataGridViewCellStyle12
        Me.O21PrmVta.HeaderText = "Ventas Pro/Mes"
        Me.O21PrmVta.Name = "O21PrmVta"
        Me.O21PrmVta.ReadOnly = True
        Me.O21PrmVta.ToolTipText = "Ventas: Promedio mensual"
        Me.O21PrmVta.Width = 70
        '
        'O21PrmFac
        '
        Me.O21PrmFac.DataPropertyName = "O21PrmFac"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.O21PrmFac.DefaultCellStyle = DataGridViewCellStyle13
        Me.O21PrmFac.HeaderText = "Facturas Pro/Mes"
        Me.O21PrmFac.Name = "O21PrmFac"
        Me.O21PrmFac.ReadOnly = True
        Me.O21PrmFac.Width = 70
        '
        'O21Meses
        '
        Me.O21Meses.DataPropertyName = "O21Meses"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.O21Meses.DefaultCellStyle = DataGridViewCellStyle14
        Me.O21Meses.HeaderText = "Can.Meses Analisis"
        Me.O21Meses.Name = "O21Meses"
        Me.O21Meses.ReadOnly = True
        Me.O21Meses.ToolTipText = "Cant.Meses Analizados"
        Me.O21Meses.Width = 60
        '
        'O21CanVta
        '
        Me.O21CanVta.DataPropertyName = "O21CanVta"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N0"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.O21CanVta.DefaultCellStyle = DataGridViewCellStyle15
        Me.O21CanVta.HeaderText = "Cantidad Vendida"
        Me.O21CanVta.Name = "O21CanVta"
        Me.O21CanVta.ReadOnly = True
        Me.O21CanVta.ToolTipText = "Cantidad Vendida en MESES"
        Me.O21CanVta.Width = 70
        '
        'O21CanFac
        '
        Me.O21CanFac.DataPropertyName = "O21CanFac"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.O21CanFac.DefaultCellStyle = DataGridViewCellStyle16
        Me.O21CanFac.HeaderText = "Cantiidad Facturas"
        Me.O21CanFac.Name = "O21CanFac"
        Me.O21CanFac.ReadOnly = True
        Me.O21CanFac.Width = 70
        '
        'O21CanFal
        '
        Me.O21CanFal.DataPropertyName = "O21CanFal"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.O21CanFal.DefaultCellStyle = DataGridViewCellStyle17
        Me.O21CanFal.HeaderText = "Falla al Vender"
        Me.O21CanFal.Name = "O21CanFal"
        Me.O21CanFal.ReadOnly = True
        Me.O21CanFal.Visible = False
        '
        'O21CanVir
        '
        Me.O21CanVir.DataPropertyName = "O21CanVir"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.O21CanVir.DefaultCellStyle = DataGridViewCellStyle18
        Me.O21CanVir.HeaderText = "Venta Virtual"
        Me.O21CanVir.Name = "O21CanVir"
        Me.O21CanVir.ReadOnly = True
        Me.O21CanVir.ToolTipText = "Venta Virtual (Incluyendo la Falla)"
        Me.O21CanVir.Visible = False
        Me.O21CanVir.Width = 80
        '
        'O21CanFMi
        '
        Me.O21CanFMi.DataPropertyName = "O21CanFMi"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Format = "N0"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.O21CanFMi.DefaultCellStyle = DataGridViewCellStyle19
        Me.O21CanFMi.HeaderText = "Can/Fac Minimo"
        Me.O21CanFMi.Name = "O21CanFMi"
        Me.O21CanFMi.ReadOnly = True
        Me.O21CanFMi.Width = 70
        '
        'O21Pvd
        '
        Me.O21Pvd.DataPropertyName = "O21Pvd"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21Pvd.DefaultCellStyle = DataGridViewCellStyle20
        Me.O21Pvd.HeaderText = "Ult. Venta"
        Me.O21Pvd.Name = "O21Pvd"
        Me.O21Pvd.ReadOnly = True
        Me.O21Pvd.Width = 80
        '
        'O21Tip
        '
        Me.O21Tip.DataPropertyName = "O21Tip"
        Me.O21Tip.HeaderText = "Tipo"
        Me.O21Tip.Name = "O21Tip"
        Me.O21Tip.ReadOnly = True
        Me.O21Tip.Visible = False
        Me.O21Tip.Width = 50
        '
        'O21Cod
        '
        Me.O21Cod.DataPropertyName = "O21Cod"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.O21Cod.DefaultCellStyle = DataGridViewCellStyle21
        Me.O21Cod.HeaderText = "Codigo"
        Me.O21Cod.Name = "O21Cod"
        Me.O21Cod.ReadOnly = True
        Me.O21Cod.Visible = False
        Me.O21Cod.Width = 75
        '
        'O21Prv
        '
        Me.O21Prv.DataPropertyName = "O21Prv"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21Prv.DefaultCellStyle = DataGridViewCellStyle22
        Me.O21Prv.HeaderText = "Prv."
        Me.O21Prv.Name = "O21Prv"
        Me.O21Prv.ReadOnly = True
        Me.O21Prv.Visible = False
        Me.O21Prv.Width = 60
        '
        'O21Lin
        '
        Me.O21Lin.DataPropertyName = "O21Lin"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21Lin.DefaultCellStyle = DataGridViewCellStyle23
        Me.O21Lin.HeaderText = "Lin."
        Me.O21Lin.Name = "O21Lin"
        Me.O21Lin.ReadOnly = True
        Me.O21Lin.Width = 30
        '
        'O21Sub
        '
        Me.O21Sub.DataPropertyName = "O21Sub"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21Sub.DefaultCellStyle = DataGridViewCellStyle24
        Me.O21Sub.HeaderText = "Sub."
        Me.O21Sub.Name = "O21Sub"
        Me.O21Sub.ReadOnly = True
        Me.O21Sub.Width = 30
        '
        'O21FCal
        '
        Me.O21FCal.DataPropertyName = "O21FCal"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O21FCal.DefaultCellStyle = DataGridViewCellStyle25
        Me.O21FCal.HeaderText = "F./Calculo"
        Me.O21FCal.Name = "O21FCal"
        Me.O21FCal.ReadOnly = True
        Me.O21FCal.Visible = False
        Me.O21FCal.Width = 80
        '
        'O21User
        '
        Me.O21User.DataPropertyName = "O21User"
        Me.O21User.HeaderText = "Operador"
        Me.O21User.Name = "O21User"
        Me.O21User.ReadOnly = True
        Me.O21User.Visible = False
        Me.O21User.Width = 180
        '
        'TxtO21Tip
        '
        Me.TxtO21Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO21Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO21Tip.ForeColor = System.Drawing.Color.Navy
        Me.TxtO21Tip.Location = New System.Drawing.Point(254, 81)
        Me.TxtO21Tip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtO21Tip.Name = "TxtO21Tip"
        Me.TxtO21Tip.ReadOnly = True
        Me.TxtO21Tip.Size = New System.Drawing.Size(43, 21)
        Me.TxtO21Tip.TabIndex = 82
        Me.TxtO21Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.Color.Teal
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(140, 80)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 24)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "Tipo Producto:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboFiltro
        '
        Me.ComboFiltro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboFiltro.FormattingEnabled = True
        Me.ComboFiltro.Items.AddRange(New Object() {"0: Mostrar Todos los Productos", "1: Productos Con Cantidad Sugerida de Compra mayor a Cero", "2: Productos Con Existencia Mayor al Maximo", "3: Productos Con Existencia Menor al Promedio Mensual de Venta", "4: Productos con Cantidad Comprada y en Espera mayor a Cero", "5: Productos con Cantidad Pedida mayor a Cero"})
        Me.ComboFiltro.Location = New System.Drawing.Point(949, 122)
        Me.ComboFiltro.Name = "ComboFiltro"
        Me.ComboFiltro.Size = New System.Drawing.Size(401, 21)
        Me.ComboFiltro.TabIndex = 85
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1085, 35)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(80, 36)
        Me.BtnExcel.TabIndex = 90
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnComprar
        '
        Me.BtnComprar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnComprar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnComprar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnComprar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnComprar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnComprar.Location = New System.Drawing.Point(949, 35)
        Me.BtnComprar.Name = "BtnComprar"
        Me.BtnComprar.Size = New System.Drawing.Size(118, 36)
        Me.BtnComprar.TabIndex = 91
        Me.BtnComprar.Text = "Enviar a Compras"
        Me.BtnComprar.UseVisualStyleBackColor = False
        '
        'LblO21Tip
        '
        Me.LblO21Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblO21Tip.Location = New System.Drawing.Point(301, 81)
        Me.LblO21Tip.Name = "LblO21Tip"
        Me.LblO21Tip.Size = New System.Drawing.Size(250, 22)
        Me.LblO21Tip.TabIndex = 92
        Me.LblO21Tip.Text = "Tipo de Producto"
        Me.LblO21Tip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Oc2106a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1480, 757)
        Me.Controls.Add(Me.LblO21Tip)
        Me.Controls.Add(Me.BtnComprar)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.ComboFiltro)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtO21Tip)
        Me.Controls.Add(Me.LblO21Sub)
        Me.Controls.Add(Me.LblO21Lin)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtO21Sub)
        Me.Controls.Add(Me.TxtO21Lin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DG21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Oc2106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc2106a - (OBTARIX) Facturacion e Inventario"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblO21Sub As Label
    Friend WithEvents LblO21Lin As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtO21Sub As TextBox
    Friend WithEvents TxtO21Lin As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Public WithEvents DG21 As DataGridView
    Friend WithEvents TxtO21Tip As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ComboFiltro As ComboBox
    Friend WithEvents BtnExcel As Button
    Friend WithEvents BtnComprar As Button
    Friend WithEvents LblO21Tip As Label
    Friend WithEvents O21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents O21canSug As DataGridViewTextBoxColumn
    Friend WithEvents O21ExiHoy As DataGridViewTextBoxColumn
    Friend WithEvents O21CanMin As DataGridViewTextBoxColumn
    Friend WithEvents O21canMax As DataGridViewTextBoxColumn
    Friend WithEvents O21ExiPed As DataGridViewTextBoxColumn
    Friend WithEvents O21ExiSug As DataGridViewTextBoxColumn
    Friend WithEvents O21ExiVir As DataGridViewTextBoxColumn
    Friend WithEvents O21PrmVta As DataGridViewTextBoxColumn
    Friend WithEvents O21PrmFac As DataGridViewTextBoxColumn
    Friend WithEvents O21Meses As DataGridViewTextBoxColumn
    Friend WithEvents O21CanVta As DataGridViewTextBoxColumn
    Friend WithEvents O21CanFac As DataGridViewTextBoxColumn
    Friend WithEvents O21CanFal As DataGridViewTextBoxColumn
    Friend WithEvents O21CanVir As DataGridViewTextBoxColumn
    Friend WithEvents O21CanFMi As DataGridViewTextBoxColumn
    Friend WithEvents O21Pvd As DataGridViewTextBoxColumn
    Friend WithEvents O21Tip As DataGridViewTextBoxColumn
    Friend WithEvents O21Cod As DataGridViewTextBoxColumn
    Friend WithEvents O21Prv As DataGridViewTextBoxColumn
    Friend WithEvents O21Lin As DataGridViewTextBoxColumn
    Friend WithEvents O21Sub As DataGridViewTextBoxColumn
    Friend WithEvents O21FCal As DataGridViewTextBoxColumn
    Friend WithEvents O21User As DataGridViewTextBoxColumn
End Class
