<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2006a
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2006a))
        Me.DG20 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtI20Nam = New System.Windows.Forms.TextBox()
        Me.TxtI20Lin = New System.Windows.Forms.TextBox()
        Me.TxtI20Sln = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.TxtI20Cod = New System.Windows.Forms.TextBox()
        Me.TxtI20Tip = New System.Windows.Forms.TextBox()
        Me.TxtI20Sit = New System.Windows.Forms.TextBox()
        Me.BtnNewPrd = New System.Windows.Forms.Button()
        Me.I20Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Sln = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Ara = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Max = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Ps1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Ps2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Tm1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Tm2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Tm3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Tm4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG20
        '
        Me.DG20.AllowUserToAddRows = False
        Me.DG20.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG20.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG20.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG20.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I20Cia, Me.I20Tip, Me.I20Cod, Me.I20Prv, Me.I20Nam, Me.I20Lin, Me.I20Sln, Me.I20Sit, Me.I20Ara, Me.I20Min, Me.I20Max, Me.I20Ps1, Me.I20Ps2, Me.I20Tm1, Me.I20Tm2, Me.I20Tm3, Me.I20Tm4, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DG20.Location = New System.Drawing.Point(31, 124)
        Me.DG20.Margin = New System.Windows.Forms.Padding(2)
        Me.DG20.Name = "DG20"
        Me.DG20.ReadOnly = True
        Me.DG20.RowHeadersWidth = 21
        Me.DG20.RowTemplate.Height = 24
        Me.DG20.Size = New System.Drawing.Size(1220, 570)
        Me.DG20.TabIndex = 21
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1165, 36)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 50)
        Me.BtnSalir.TabIndex = 31
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(36, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(680, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Consulta: Productos y Servicos para la Venta"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(36, 60)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(680, 24)
        Me.LblCia.TabIndex = 28
        Me.LblCia.Text = "Compañía:"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI20Nam
        '
        Me.TxtI20Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Nam.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Nam.Location = New System.Drawing.Point(226, 100)
        Me.TxtI20Nam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Nam.MaxLength = 40
        Me.TxtI20Nam.Name = "TxtI20Nam"
        Me.TxtI20Nam.Size = New System.Drawing.Size(343, 22)
        Me.TxtI20Nam.TabIndex = 2
        Me.TxtI20Nam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Lin
        '
        Me.TxtI20Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Lin.Location = New System.Drawing.Point(593, 100)
        Me.TxtI20Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Lin.MaxLength = 5
        Me.TxtI20Lin.Name = "TxtI20Lin"
        Me.TxtI20Lin.Size = New System.Drawing.Size(50, 22)
        Me.TxtI20Lin.TabIndex = 4
        Me.TxtI20Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Sln
        '
        Me.TxtI20Sln.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Sln.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Sln.Location = New System.Drawing.Point(647, 100)
        Me.TxtI20Sln.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Sln.MaxLength = 5
        Me.TxtI20Sln.Name = "TxtI20Sln"
        Me.TxtI20Sln.Size = New System.Drawing.Size(50, 22)
        Me.TxtI20Sln.TabIndex = 5
        Me.TxtI20Sln.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(1088, 94)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(114, 13)
        Me.LblCanReg.TabIndex = 37
        Me.LblCanReg.Text = "Cantidad de Registros:"
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnEnter.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1068, 36)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(80, 50)
        Me.BtnEnter.TabIndex = 39
        Me.BtnEnter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'TxtI20Cod
        '
        Me.TxtI20Cod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cod.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Cod.Location = New System.Drawing.Point(95, 100)
        Me.TxtI20Cod.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Cod.MaxLength = 7
        Me.TxtI20Cod.Name = "TxtI20Cod"
        Me.TxtI20Cod.Size = New System.Drawing.Size(80, 22)
        Me.TxtI20Cod.TabIndex = 1
        Me.TxtI20Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Tip
        '
        Me.TxtI20Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Tip.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Tip.Location = New System.Drawing.Point(53, 100)
        Me.TxtI20Tip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Tip.MaxLength = 2
        Me.TxtI20Tip.Name = "TxtI20Tip"
        Me.TxtI20Tip.Size = New System.Drawing.Size(40, 22)
        Me.TxtI20Tip.TabIndex = 0
        Me.TxtI20Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI20Sit
        '
        Me.TxtI20Sit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Sit.ForeColor = System.Drawing.Color.Navy
        Me.TxtI20Sit.Location = New System.Drawing.Point(704, 100)
        Me.TxtI20Sit.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI20Sit.MaxLength = 1
        Me.TxtI20Sit.Name = "TxtI20Sit"
        Me.TxtI20Sit.Size = New System.Drawing.Size(21, 22)
        Me.TxtI20Sit.TabIndex = 40
        Me.TxtI20Sit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnNewPrd
        '
        Me.BtnNewPrd.BackColor = System.Drawing.Color.Teal
        Me.BtnNewPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewPrd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNewPrd.Location = New System.Drawing.Point(973, 36)
        Me.BtnNewPrd.Name = "BtnNewPrd"
        Me.BtnNewPrd.Size = New System.Drawing.Size(80, 50)
        Me.BtnNewPrd.TabIndex = 41
        Me.BtnNewPrd.Text = "Nuevo Producto"
        Me.BtnNewPrd.UseVisualStyleBackColor = False
        '
        'I20Cia
        '
        Me.I20Cia.DataPropertyName = "I20Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.I20Cia.HeaderText = "Cia."
        Me.I20Cia.Name = "I20Cia"
        Me.I20Cia.ReadOnly = True
        Me.I20Cia.Visible = False
        Me.I20Cia.Width = 80
        '
        'I20Tip
        '
        Me.I20Tip.DataPropertyName = "I20Tip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Tip.DefaultCellStyle = DataGridViewCellStyle4
        Me.I20Tip.HeaderText = "Tipo"
        Me.I20Tip.Name = "I20Tip"
        Me.I20Tip.ReadOnly = True
        Me.I20Tip.ToolTipText = "Tipo de Producto"
        Me.I20Tip.Width = 40
        '
        'I20Cod
        '
        Me.I20Cod.DataPropertyName = "I20Cod"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I20Cod.DefaultCellStyle = DataGridViewCellStyle5
        Me.I20Cod.HeaderText = "Codigo"
        Me.I20Cod.Name = "I20Cod"
        Me.I20Cod.ReadOnly = True
        Me.I20Cod.Width = 80
        '
        'I20Prv
        '
        Me.I20Prv.DataPropertyName = "I20Prv"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Prv.DefaultCellStyle = DataGridViewCellStyle6
        Me.I20Prv.HeaderText = "Prov."
        Me.I20Prv.Name = "I20Prv"
        Me.I20Prv.ReadOnly = True
        Me.I20Prv.ToolTipText = "Proveedor Principal"
        Me.I20Prv.Width = 50
        '
        'I20Nam
        '
        Me.I20Nam.DataPropertyName = "I20Nam"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I20Nam.DefaultCellStyle = DataGridViewCellStyle7
        Me.I20Nam.HeaderText = "D e s c r i p c i o n "
        Me.I20Nam.Name = "I20Nam"
        Me.I20Nam.ReadOnly = True
        Me.I20Nam.Width = 370
        '
        'I20Lin
        '
        Me.I20Lin.DataPropertyName = "I20Lin"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Lin.DefaultCellStyle = DataGridViewCellStyle8
        Me.I20Lin.HeaderText = "Linea"
        Me.I20Lin.Name = "I20Lin"
        Me.I20Lin.ReadOnly = True
        Me.I20Lin.Width = 54
        '
        'I20Sln
        '
        Me.I20Sln.DataPropertyName = "I20Sln"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Sln.DefaultCellStyle = DataGridViewCellStyle9
        Me.I20Sln.HeaderText = "Sub-L."
        Me.I20Sln.Name = "I20Sln"
        Me.I20Sln.ReadOnly = True
        Me.I20Sln.Width = 54
        '
        'I20Sit
        '
        Me.I20Sit.DataPropertyName = "I20Sit"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Sit.DefaultCellStyle = DataGridViewCellStyle10
        Me.I20Sit.HeaderText = "Sit."
        Me.I20Sit.Name = "I20Sit"
        Me.I20Sit.ReadOnly = True
        Me.I20Sit.Width = 30
        '
        'I20Ara
        '
        Me.I20Ara.DataPropertyName = "I20Ara"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I20Ara.DefaultCellStyle = DataGridViewCellStyle11
        Me.I20Ara.HeaderText = "Arancel"
        Me.I20Ara.Name = "I20Ara"
        Me.I20Ara.ReadOnly = True
        Me.I20Ara.Width = 50
        '
        'I20Min
        '
        Me.I20Min.DataPropertyName = "I20Min"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I20Min.DefaultCellStyle = DataGridViewCellStyle12
        Me.I20Min.HeaderText = "E.Min."
        Me.I20Min.Name = "I20Min"
        Me.I20Min.ReadOnly = True
        Me.I20Min.ToolTipText = "Existencia Minima"
        Me.I20Min.Width = 50
        '
        'I20Max
        '
        Me.I20Max.DataPropertyName = "I20Max"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I20Max.DefaultCellStyle = DataGridViewCellStyle13
        Me.I20Max.HeaderText = "E.Max."
        Me.I20Max.Name = "I20Max"
        Me.I20Max.ReadOnly = True
        Me.I20Max.ToolTipText = "Existencia Maxima"
        Me.I20Max.Width = 50
        '
        'I20Ps1
        '
        Me.I20Ps1.DataPropertyName = "I20Ps1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Ps1.DefaultCellStyle = DataGridViewCellStyle14
        Me.I20Ps1.HeaderText = "P"
        Me.I20Ps1.Name = "I20Ps1"
        Me.I20Ps1.ReadOnly = True
        Me.I20Ps1.ToolTipText = "Medida de Peso"
        Me.I20Ps1.Width = 15
        '
        'I20Ps2
        '
        Me.I20Ps2.DataPropertyName = "I20Ps2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N3"
        Me.I20Ps2.DefaultCellStyle = DataGridViewCellStyle15
        Me.I20Ps2.HeaderText = "Peso"
        Me.I20Ps2.Name = "I20Ps2"
        Me.I20Ps2.ReadOnly = True
        Me.I20Ps2.ToolTipText = "Peso"
        Me.I20Ps2.Width = 60
        '
        'I20Tm1
        '
        Me.I20Tm1.DataPropertyName = "I20Tm1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Tm1.DefaultCellStyle = DataGridViewCellStyle16
        Me.I20Tm1.HeaderText = "M"
        Me.I20Tm1.Name = "I20Tm1"
        Me.I20Tm1.ReadOnly = True
        Me.I20Tm1.Width = 15
        '
        'I20Tm2
        '
        Me.I20Tm2.DataPropertyName = "I20Tm2"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        Me.I20Tm2.DefaultCellStyle = DataGridViewCellStyle17
        Me.I20Tm2.HeaderText = "Alto"
        Me.I20Tm2.Name = "I20Tm2"
        Me.I20Tm2.ReadOnly = True
        Me.I20Tm2.Width = 40
        '
        'I20Tm3
        '
        Me.I20Tm3.DataPropertyName = "I20Tm3"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N3"
        Me.I20Tm3.DefaultCellStyle = DataGridViewCellStyle18
        Me.I20Tm3.HeaderText = "Ancho"
        Me.I20Tm3.Name = "I20Tm3"
        Me.I20Tm3.ReadOnly = True
        Me.I20Tm3.Width = 40
        '
        'I20Tm4
        '
        Me.I20Tm4.DataPropertyName = "I20Tm4"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N3"
        Me.I20Tm4.DefaultCellStyle = DataGridViewCellStyle19
        Me.I20Tm4.HeaderText = "Largo"
        Me.I20Tm4.Name = "I20Tm4"
        Me.I20Tm4.ReadOnly = True
        Me.I20Tm4.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Modificar Datos"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'IN2006a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1280, 717)
        Me.Controls.Add(Me.BtnNewPrd)
        Me.Controls.Add(Me.TxtI20Sit)
        Me.Controls.Add(Me.TxtI20Tip)
        Me.Controls.Add(Me.TxtI20Cod)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtI20Sln)
        Me.Controls.Add(Me.TxtI20Lin)
        Me.Controls.Add(Me.TxtI20Nam)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DG20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "IN2006a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2006a (OBTARIX) Facturacion e Inventario de Productos"
        CType(Me.DG20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG20 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents TxtI20Nam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Lin As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Sln As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents TxtI20Cod As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Tip As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Sit As System.Windows.Forms.TextBox
    Friend WithEvents BtnNewPrd As System.Windows.Forms.Button
    Friend WithEvents I20Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Lin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Sln As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Sit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Ara As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Min As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Max As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Ps1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Ps2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Tm1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Tm2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Tm3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Tm4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
