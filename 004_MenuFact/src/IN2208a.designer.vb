<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2208a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2208a))
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.TxtI21Sln = New System.Windows.Forms.TextBox()
        Me.TxtI21Lin = New System.Windows.Forms.TextBox()
        Me.TxtI21Nam = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sln = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Exi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52Pvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52Tasa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52USD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52USDF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52FehC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52Rata = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblNroLista = New System.Windows.Forms.Label()
        Me.CBPVPCero = New System.Windows.Forms.CheckBox()
        Me.CBCostoPBs = New System.Windows.Forms.CheckBox()
        Me.CBTasa = New System.Windows.Forms.CheckBox()
        Me.CBCostoP = New System.Windows.Forms.CheckBox()
        Me.CBExist = New System.Windows.Forms.CheckBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.BtnPVP = New System.Windows.Forms.Button()
        Me.TxtI21Cod = New System.Windows.Forms.TextBox()
        Me.BtnLinea = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1180, 30)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(72, 39)
        Me.BtnBuscar.TabIndex = 27
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1270, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(72, 39)
        Me.BtnSalir.TabIndex = 41
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Fab.Location = New System.Drawing.Point(148, 74)
        Me.TxtI21Fab.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Fab.MaxLength = 12
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.Size = New System.Drawing.Size(105, 22)
        Me.TxtI21Fab.TabIndex = 5
        Me.TxtI21Fab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Sln
        '
        Me.TxtI21Sln.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Sln.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Sln.Location = New System.Drawing.Point(108, 74)
        Me.TxtI21Sln.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Sln.MaxLength = 3
        Me.TxtI21Sln.Name = "TxtI21Sln"
        Me.TxtI21Sln.Size = New System.Drawing.Size(36, 22)
        Me.TxtI21Sln.TabIndex = 4
        Me.TxtI21Sln.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Lin
        '
        Me.TxtI21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Lin.Location = New System.Drawing.Point(69, 74)
        Me.TxtI21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Lin.MaxLength = 3
        Me.TxtI21Lin.Name = "TxtI21Lin"
        Me.TxtI21Lin.Size = New System.Drawing.Size(36, 22)
        Me.TxtI21Lin.TabIndex = 3
        Me.TxtI21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Nam
        '
        Me.TxtI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Nam.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Nam.Location = New System.Drawing.Point(259, 74)
        Me.TxtI21Nam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Nam.MaxLength = 30
        Me.TxtI21Nam.Name = "TxtI21Nam"
        Me.TxtI21Nam.Size = New System.Drawing.Size(301, 22)
        Me.TxtI21Nam.TabIndex = 6
        Me.TxtI21Nam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(24, 30)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(870, 39)
        Me.LblTit.TabIndex = 105
        Me.LblTit.Text = "Existencia de Productos a Nivel Nacional"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Lin, Me.I21Sln, Me.I21Fab, Me.I21Nam, Me.I22Exi, Me.I52Pvp, Me.I52Tasa, Me.I52USD, Me.I52USDF, Me.I52FehC, Me.I21Cus, Me.I21CopD, Me.I52Rata, Me.I21Cos, Me.I21Cop, Me.I21Cpa, Me.I21Cod, Me.I21Prv, Me.I20Sit})
        Me.DG21.Location = New System.Drawing.Point(14, 98)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1335, 624)
        Me.DG21.TabIndex = 11
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.ToolTipText = "Tipo de Producto"
        Me.I21Tip.Width = 30
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle5
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        Me.I21Lin.ToolTipText = "Linea de Productos"
        Me.I21Lin.Width = 40
        '
        'I21Sln
        '
        Me.I21Sln.DataPropertyName = "I21Sln"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sln.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Sln.HeaderText = "Sub."
        Me.I21Sln.Name = "I21Sln"
        Me.I21Sln.ReadOnly = True
        Me.I21Sln.ToolTipText = "Sub-Linea de Productos"
        Me.I21Sln.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle7
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 110
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle8
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.ToolTipText = "Descripcion del Producto"
        '
        'I22Exi
        '
        Me.I22Exi.DataPropertyName = "I22Exi"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.I22Exi.DefaultCellStyle = DataGridViewCellStyle9
        Me.I22Exi.HeaderText = "EXIST."
        Me.I22Exi.Name = "I22Exi"
        Me.I22Exi.ReadOnly = True
        Me.I22Exi.ToolTipText = "Existencia Disponible"
        Me.I22Exi.Width = 60
        '
        'I52Pvp
        '
        Me.I52Pvp.DataPropertyName = "I52Pvp"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        Me.I52Pvp.DefaultCellStyle = DataGridViewCellStyle10
        Me.I52Pvp.HeaderText = "P.V.P. en Bs."
        Me.I52Pvp.Name = "I52Pvp"
        Me.I52Pvp.ReadOnly = True
        Me.I52Pvp.ToolTipText = "P.V.P. En esta Lista de Precio"
        Me.I52Pvp.Width = 110
        '
        'I52Tasa
        '
        Me.I52Tasa.DataPropertyName = "I52Tasa"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I52Tasa.DefaultCellStyle = DataGridViewCellStyle11
        Me.I52Tasa.HeaderText = "Tasa/Cia. "
        Me.I52Tasa.Name = "I52Tasa"
        Me.I52Tasa.ReadOnly = True
        Me.I52Tasa.ToolTipText = "Tasa Oficial de la Empresa"
        Me.I52Tasa.Width = 80
        '
        'I52USD
        '
        Me.I52USD.DataPropertyName = "I52USD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N2"
        Me.I52USD.DefaultCellStyle = DataGridViewCellStyle12
        Me.I52USD.HeaderText = "P.V.P. USD"
        Me.I52USD.Name = "I52USD"
        Me.I52USD.ReadOnly = True
        Me.I52USD.ToolTipText = "Precio en USD (Cia.)"
        '
        'I52USDF
        '
        Me.I52USDF.DataPropertyName = "I52USDF"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I52USDF.DefaultCellStyle = DataGridViewCellStyle13
        Me.I52USDF.HeaderText = "PVP USD BCV"
        Me.I52USDF.Name = "I52USDF"
        Me.I52USDF.ReadOnly = True
        Me.I52USDF.ToolTipText = "Precio en USD Tasa BCV"
        '
        'I52FehC
        '
        Me.I52FehC.DataPropertyName = "I52FehC"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52FehC.DefaultCellStyle = DataGridViewCellStyle14
        Me.I52FehC.HeaderText = "Ult.Calculo"
        Me.I52FehC.Name = "I52FehC"
        Me.I52FehC.ReadOnly = True
        Me.I52FehC.ToolTipText = "Ultimo Calculo del PVP en Bs."
        Me.I52FehC.Width = 80
        '
        'I21Cus
        '
        Me.I21Cus.DataPropertyName = "I21Cus"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I21Cus.DefaultCellStyle = DataGridViewCellStyle15
        Me.I21Cus.HeaderText = "Ult.Costo USD"
        Me.I21Cus.Name = "I21Cus"
        Me.I21Cus.ReadOnly = True
        Me.I21Cus.ToolTipText = "Ultimo Costo USD"
        Me.I21Cus.Visible = False
        '
        'I21CopD
        '
        Me.I21CopD.DataPropertyName = "I21CopD"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle16
        Me.I21CopD.HeaderText = "Costo Pro./USD"
        Me.I21CopD.Name = "I21CopD"
        Me.I21CopD.ReadOnly = True
        Me.I21CopD.ToolTipText = "Costo Promedio USD"
        Me.I21CopD.Visible = False
        Me.I21CopD.Width = 90
        '
        'I52Rata
        '
        Me.I52Rata.DataPropertyName = "I52Rata"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I52Rata.DefaultCellStyle = DataGridViewCellStyle17
        Me.I52Rata.HeaderText = "% Costo"
        Me.I52Rata.Name = "I52Rata"
        Me.I52Rata.ReadOnly = True
        Me.I52Rata.ToolTipText = "PVP USD / COSTO USD"
        Me.I52Rata.Width = 70
        '
        'I21Cos
        '
        Me.I21Cos.DataPropertyName = "I21Cos"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I21Cos.DefaultCellStyle = DataGridViewCellStyle18
        Me.I21Cos.HeaderText = "Ult.Costo Bs."
        Me.I21Cos.Name = "I21Cos"
        Me.I21Cos.ReadOnly = True
        Me.I21Cos.ToolTipText = "Ultimo Costo en Bs."
        Me.I21Cos.Visible = False
        Me.I21Cos.Width = 80
        '
        'I21Cop
        '
        Me.I21Cop.DataPropertyName = "I21Cop"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.I21Cop.DefaultCellStyle = DataGridViewCellStyle19
        Me.I21Cop.HeaderText = "Costo Pro./Bs."
        Me.I21Cop.Name = "I21Cop"
        Me.I21Cop.ReadOnly = True
        Me.I21Cop.ToolTipText = "Costo Promedio Bs."
        Me.I21Cop.Visible = False
        '
        'I21Cpa
        '
        Me.I21Cpa.DataPropertyName = "I21Cpa"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Cpa.DefaultCellStyle = DataGridViewCellStyle20
        Me.I21Cpa.HeaderText = "Ult.Compra"
        Me.I21Cpa.Name = "I21Cpa"
        Me.I21Cpa.ReadOnly = True
        Me.I21Cpa.ToolTipText = "Fecha de Ultima Compra"
        Me.I21Cpa.Width = 80
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N0"
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle21
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Visible = False
        Me.I21Cod.Width = 60
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "N0"
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle22
        Me.I21Prv.HeaderText = "Prv."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Visible = False
        Me.I21Prv.Width = 34
        '
        'I20Sit
        '
        Me.I20Sit.DataPropertyName = "I20Sit"
        Me.I20Sit.HeaderText = "Sit"
        Me.I20Sit.Name = "I20Sit"
        Me.I20Sit.ReadOnly = True
        Me.I20Sit.Visible = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnExcel.BackgroundImage = Global.MenuFact.My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1090, 30)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(72, 39)
        Me.BtnExcel.TabIndex = 25
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblNroLista)
        Me.Panel1.Controls.Add(Me.CBPVPCero)
        Me.Panel1.Controls.Add(Me.CBCostoPBs)
        Me.Panel1.Controls.Add(Me.CBTasa)
        Me.Panel1.Controls.Add(Me.CBCostoP)
        Me.Panel1.Controls.Add(Me.CBExist)
        Me.Panel1.Controls.Add(Me.TxtTip)
        Me.Panel1.Controls.Add(Me.BtnPVP)
        Me.Panel1.Controls.Add(Me.TxtI21Cod)
        Me.Panel1.Controls.Add(Me.BtnLinea)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.DG21)
        Me.Panel1.Controls.Add(Me.BtnExcel)
        Me.Panel1.Controls.Add(Me.BtnBuscar)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtI21Sln)
        Me.Panel1.Controls.Add(Me.TxtI21Lin)
        Me.Panel1.Controls.Add(Me.TxtI21Fab)
        Me.Panel1.Controls.Add(Me.TxtI21Nam)
        Me.Panel1.Controls.Add(Me.LblTit)
        Me.Panel1.Location = New System.Drawing.Point(21, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1369, 736)
        Me.Panel1.TabIndex = 119
        '
        'LblNroLista
        '
        Me.LblNroLista.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNroLista.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNroLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNroLista.Location = New System.Drawing.Point(910, 75)
        Me.LblNroLista.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNroLista.Name = "LblNroLista"
        Me.LblNroLista.Size = New System.Drawing.Size(209, 21)
        Me.LblNroLista.TabIndex = 122
        Me.LblNroLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBPVPCero
        '
        Me.CBPVPCero.AutoSize = True
        Me.CBPVPCero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBPVPCero.Location = New System.Drawing.Point(225, 10)
        Me.CBPVPCero.Name = "CBPVPCero"
        Me.CBPVPCero.Size = New System.Drawing.Size(161, 17)
        Me.CBPVPCero.TabIndex = 121
        Me.CBPVPCero.Text = "Ver Solo SIN  PVP USD"
        Me.CBPVPCero.UseVisualStyleBackColor = True
        '
        'CBCostoPBs
        '
        Me.CBCostoPBs.AutoSize = True
        Me.CBCostoPBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBCostoPBs.Location = New System.Drawing.Point(825, 10)
        Me.CBCostoPBs.Name = "CBCostoPBs"
        Me.CBCostoPBs.Size = New System.Drawing.Size(159, 17)
        Me.CBCostoPBs.TabIndex = 120
        Me.CBCostoPBs.Text = "Ver Costo Promedio Bs."
        Me.CBCostoPBs.UseVisualStyleBackColor = True
        '
        'CBTasa
        '
        Me.CBTasa.AutoSize = True
        Me.CBTasa.Checked = True
        Me.CBTasa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBTasa.Location = New System.Drawing.Point(425, 10)
        Me.CBTasa.Name = "CBTasa"
        Me.CBTasa.Size = New System.Drawing.Size(140, 17)
        Me.CBTasa.TabIndex = 12
        Me.CBTasa.Text = "Ver Tasa de Cambio"
        Me.CBTasa.UseVisualStyleBackColor = True
        '
        'CBCostoP
        '
        Me.CBCostoP.AutoSize = True
        Me.CBCostoP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBCostoP.Location = New System.Drawing.Point(625, 10)
        Me.CBCostoP.Name = "CBCostoP"
        Me.CBCostoP.Size = New System.Drawing.Size(137, 17)
        Me.CBCostoP.TabIndex = 14
        Me.CBCostoP.Text = "Ver Costo Promedio"
        Me.CBCostoP.UseVisualStyleBackColor = True
        '
        'CBExist
        '
        Me.CBExist.AutoSize = True
        Me.CBExist.Checked = True
        Me.CBExist.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBExist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBExist.Location = New System.Drawing.Point(25, 10)
        Me.CBExist.Name = "CBExist"
        Me.CBExist.Size = New System.Drawing.Size(139, 17)
        Me.CBExist.TabIndex = 11
        Me.CBExist.Text = "Solo Con Existencia"
        Me.CBExist.UseVisualStyleBackColor = True
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(39, 74)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 1
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(24, 22)
        Me.TxtTip.TabIndex = 1
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnPVP
        '
        Me.BtnPVP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPVP.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnPVP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPVP.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnPVP.Location = New System.Drawing.Point(1000, 30)
        Me.BtnPVP.Name = "BtnPVP"
        Me.BtnPVP.Size = New System.Drawing.Size(72, 39)
        Me.BtnPVP.TabIndex = 23
        Me.BtnPVP.Text = "Calcular PVP"
        Me.BtnPVP.UseVisualStyleBackColor = False
        '
        'TxtI21Cod
        '
        Me.TxtI21Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Cod.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Cod.Location = New System.Drawing.Point(560, 74)
        Me.TxtI21Cod.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Cod.MaxLength = 7
        Me.TxtI21Cod.Name = "TxtI21Cod"
        Me.TxtI21Cod.Size = New System.Drawing.Size(75, 22)
        Me.TxtI21Cod.TabIndex = 7
        Me.TxtI21Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLinea
        '
        Me.BtnLinea.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnLinea.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnLinea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLinea.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnLinea.Location = New System.Drawing.Point(910, 30)
        Me.BtnLinea.Name = "BtnLinea"
        Me.BtnLinea.Size = New System.Drawing.Size(72, 39)
        Me.BtnLinea.TabIndex = 21
        Me.BtnLinea.Text = "Ver Lineas"
        Me.BtnLinea.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1193, 75)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 21)
        Me.LblCanReg.TabIndex = 119
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IN2208a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1407, 761)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2208a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2208a"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtI21Fab As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Sln As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Lin As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Nam As System.Windows.Forms.TextBox
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Public WithEvents DG21 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnLinea As Button
    Friend WithEvents TxtI21Cod As TextBox
    Friend WithEvents BtnPVP As Button
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents CBCostoP As CheckBox
    Friend WithEvents CBExist As CheckBox
    Friend WithEvents CBTasa As CheckBox
    Friend WithEvents CBCostoPBs As CheckBox
    Friend WithEvents CBPVPCero As CheckBox
    Friend WithEvents I21Tip As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Sln As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I22Exi As DataGridViewTextBoxColumn
    Friend WithEvents I52Pvp As DataGridViewTextBoxColumn
    Friend WithEvents I52Tasa As DataGridViewTextBoxColumn
    Friend WithEvents I52USD As DataGridViewTextBoxColumn
    Friend WithEvents I52USDF As DataGridViewTextBoxColumn
    Friend WithEvents I52FehC As DataGridViewTextBoxColumn
    Friend WithEvents I21Cus As DataGridViewTextBoxColumn
    Friend WithEvents I21CopD As DataGridViewTextBoxColumn
    Friend WithEvents I52Rata As DataGridViewTextBoxColumn
    Friend WithEvents I21Cos As DataGridViewTextBoxColumn
    Friend WithEvents I21Cop As DataGridViewTextBoxColumn
    Friend WithEvents I21Cpa As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I20Sit As DataGridViewTextBoxColumn
    Friend WithEvents LblNroLista As Label
End Class
