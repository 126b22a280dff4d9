<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2809b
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2809b))
        Me.TxtLibInv = New System.Windows.Forms.TextBox()
        Me.LblCanFin = New System.Windows.Forms.Label()
        Me.TotCosFin = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.LblNroLista = New System.Windows.Forms.Label()
        Me.CBVerUsd = New System.Windows.Forms.CheckBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.BtnLinea = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtI21Lin = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.CBVerExi = New System.Windows.Forms.CheckBox()
        Me.LblCanCpa = New System.Windows.Forms.Label()
        Me.LblMonCpa = New System.Windows.Forms.Label()
        Me.LblCanVta = New System.Windows.Forms.Label()
        Me.TxtI21Cod = New System.Windows.Forms.TextBox()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosIniB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosIniD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanCpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28MonCpaB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28MonCpaD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosUniB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosUniD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosFinB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosFinD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28aFeh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtLibInv
        '
        Me.TxtLibInv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLibInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibInv.ForeColor = System.Drawing.Color.Navy
        Me.TxtLibInv.Location = New System.Drawing.Point(450, 15)
        Me.TxtLibInv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLibInv.MaxLength = 11
        Me.TxtLibInv.Name = "TxtLibInv"
        Me.TxtLibInv.Size = New System.Drawing.Size(132, 22)
        Me.TxtLibInv.TabIndex = 162
        Me.TxtLibInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanFin
        '
        Me.LblCanFin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanFin.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanFin.Location = New System.Drawing.Point(988, 93)
        Me.LblCanFin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanFin.Name = "LblCanFin"
        Me.LblCanFin.Size = New System.Drawing.Size(67, 22)
        Me.LblCanFin.TabIndex = 161
        Me.LblCanFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotCosFin
        '
        Me.TotCosFin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotCosFin.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TotCosFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCosFin.Location = New System.Drawing.Point(1141, 93)
        Me.TotCosFin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotCosFin.Name = "TotCosFin"
        Me.TotCosFin.Size = New System.Drawing.Size(140, 22)
        Me.TotCosFin.TabIndex = 160
        Me.TotCosFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(940, 66)
        Me.DateHasta.MaxDate = New Date(2051, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 159
        '
        'LblNroLista
        '
        Me.LblNroLista.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNroLista.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNroLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNroLista.Location = New System.Drawing.Point(940, 42)
        Me.LblNroLista.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNroLista.Name = "LblNroLista"
        Me.LblNroLista.Size = New System.Drawing.Size(111, 22)
        Me.LblNroLista.TabIndex = 158
        Me.LblNroLista.Text = "FECHA"
        Me.LblNroLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBVerUsd
        '
        Me.CBVerUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBVerUsd.AutoSize = True
        Me.CBVerUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBVerUsd.Location = New System.Drawing.Point(53, 19)
        Me.CBVerUsd.Name = "CBVerUsd"
        Me.CBVerUsd.Size = New System.Drawing.Size(75, 17)
        Me.CBVerUsd.TabIndex = 152
        Me.CBVerUsd.Text = "Ver USD"
        Me.CBVerUsd.UseVisualStyleBackColor = True
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(34, 93)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 1
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(25, 21)
        Me.TxtTip.TabIndex = 149
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLinea
        '
        Me.BtnLinea.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnLinea.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnLinea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLinea.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnLinea.Location = New System.Drawing.Point(1121, 44)
        Me.BtnLinea.Name = "BtnLinea"
        Me.BtnLinea.Size = New System.Drawing.Size(72, 39)
        Me.BtnLinea.TabIndex = 153
        Me.BtnLinea.Text = "Ver Lineas"
        Me.BtnLinea.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1203, 19)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 21)
        Me.LblCanReg.TabIndex = 157
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DG21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Cod, Me.I21Prv, Me.I21Lin, Me.I21Fab, Me.I21Nam, Me.I28ExiIni, Me.I28CosIniB, Me.I28CosIniD, Me.I28CanCpa, Me.I28MonCpaB, Me.I28MonCpaD, Me.I28CanMov, Me.I28CanVta, Me.I28CanTot, Me.I28ExiFin, Me.I28CosUniB, Me.I28CosUniD, Me.I28CosFinB, Me.I28CosFinD, Me.I28aFeh})
        Me.DG21.Location = New System.Drawing.Point(12, 117)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1360, 624)
        Me.DG21.TabIndex = 151
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1203, 44)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(72, 39)
        Me.BtnBuscar.TabIndex = 154
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1282, 44)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(72, 39)
        Me.BtnSalir.TabIndex = 155
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtI21Lin
        '
        Me.TxtI21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtI21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Lin.Location = New System.Drawing.Point(126, 93)
        Me.TxtI21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Lin.MaxLength = 3
        Me.TxtI21Lin.Name = "TxtI21Lin"
        Me.TxtI21Lin.Size = New System.Drawing.Size(37, 21)
        Me.TxtI21Lin.TabIndex = 150
        Me.TxtI21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(34, 42)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(852, 39)
        Me.LblTit.TabIndex = 156
        Me.LblTit.Text = "Valorizada"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBVerExi
        '
        Me.CBVerExi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBVerExi.AutoSize = True
        Me.CBVerExi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBVerExi.Location = New System.Drawing.Point(143, 19)
        Me.CBVerExi.Name = "CBVerExi"
        Me.CBVerExi.Size = New System.Drawing.Size(193, 17)
        Me.CBVerExi.TabIndex = 165
        Me.CBVerExi.Text = "Ver Solo Con Existencia Final"
        Me.CBVerExi.UseVisualStyleBackColor = True
        '
        'LblCanCpa
        '
        Me.LblCanCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanCpa.Location = New System.Drawing.Point(737, 93)
        Me.LblCanCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanCpa.Name = "LblCanCpa"
        Me.LblCanCpa.Size = New System.Drawing.Size(51, 22)
        Me.LblCanCpa.TabIndex = 166
        Me.LblCanCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonCpa
        '
        Me.LblMonCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblMonCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonCpa.Location = New System.Drawing.Point(790, 93)
        Me.LblMonCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblMonCpa.Name = "LblMonCpa"
        Me.LblMonCpa.Size = New System.Drawing.Size(96, 22)
        Me.LblMonCpa.TabIndex = 167
        Me.LblMonCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanVta
        '
        Me.LblCanVta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanVta.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanVta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanVta.Location = New System.Drawing.Point(939, 93)
        Me.LblCanVta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanVta.Name = "LblCanVta"
        Me.LblCanVta.Size = New System.Drawing.Size(47, 22)
        Me.LblCanVta.TabIndex = 168
        Me.LblCanVta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI21Cod
        '
        Me.TxtI21Cod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtI21Cod.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Cod.Location = New System.Drawing.Point(63, 93)
        Me.TxtI21Cod.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Cod.MaxLength = 7
        Me.TxtI21Cod.Name = "TxtI21Cod"
        Me.TxtI21Cod.Size = New System.Drawing.Size(60, 21)
        Me.TxtI21Cod.TabIndex = 169
        Me.TxtI21Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle2
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.ToolTipText = "Tipo de Producto"
        Me.I21Tip.Width = 30
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Width = 60
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Prv.HeaderText = "Prv."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Visible = False
        Me.I21Prv.Width = 35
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
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 115
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle9
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.ToolTipText = "Descripcion del Producto"
        Me.I21Nam.Width = 300
        '
        'I28ExiIni
        '
        Me.I28ExiIni.DataPropertyName = "I28ExiIni"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        Me.I28ExiIni.DefaultCellStyle = DataGridViewCellStyle10
        Me.I28ExiIni.HeaderText = "Exi.Inicial"
        Me.I28ExiIni.Name = "I28ExiIni"
        Me.I28ExiIni.ReadOnly = True
        Me.I28ExiIni.ToolTipText = "Existencia Inicial"
        Me.I28ExiIni.Width = 60
        '
        'I28CosIniB
        '
        Me.I28CosIniB.DataPropertyName = "I28CosIniB"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N2"
        Me.I28CosIniB.DefaultCellStyle = DataGridViewCellStyle11
        Me.I28CosIniB.HeaderText = "Bs. Costo Inicial"
        Me.I28CosIniB.Name = "I28CosIniB"
        Me.I28CosIniB.ReadOnly = True
        Me.I28CosIniB.ToolTipText = "Bs. Costo Inicial"
        '
        'I28CosIniD
        '
        Me.I28CosIniD.DataPropertyName = "I28CosIniD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I28CosIniD.DefaultCellStyle = DataGridViewCellStyle12
        Me.I28CosIniD.HeaderText = "Us. Costo Inicial"
        Me.I28CosIniD.Name = "I28CosIniD"
        Me.I28CosIniD.ReadOnly = True
        Me.I28CosIniD.ToolTipText = "Us. Costo Inicial"
        Me.I28CosIniD.Visible = False
        '
        'I28CanCpa
        '
        Me.I28CanCpa.DataPropertyName = "I28CanCpa"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        Me.I28CanCpa.DefaultCellStyle = DataGridViewCellStyle13
        Me.I28CanCpa.HeaderText = "Compras"
        Me.I28CanCpa.Name = "I28CanCpa"
        Me.I28CanCpa.ReadOnly = True
        Me.I28CanCpa.ToolTipText = "Unidades Compradas"
        Me.I28CanCpa.Width = 50
        '
        'I28MonCpaB
        '
        Me.I28MonCpaB.DataPropertyName = "I28MonCpaB"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I28MonCpaB.DefaultCellStyle = DataGridViewCellStyle14
        Me.I28MonCpaB.HeaderText = "Bs. Compra"
        Me.I28MonCpaB.Name = "I28MonCpaB"
        Me.I28MonCpaB.ReadOnly = True
        Me.I28MonCpaB.ToolTipText = "Bs. Monto Compra"
        '
        'I28MonCpaD
        '
        Me.I28MonCpaD.DataPropertyName = "I28MonCpaD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I28MonCpaD.DefaultCellStyle = DataGridViewCellStyle15
        Me.I28MonCpaD.HeaderText = "Us. Compra"
        Me.I28MonCpaD.Name = "I28MonCpaD"
        Me.I28MonCpaD.ReadOnly = True
        Me.I28MonCpaD.ToolTipText = "Us. Monto Compra"
        Me.I28MonCpaD.Visible = False
        '
        'I28CanMov
        '
        Me.I28CanMov.DataPropertyName = "I28CanMov"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        Me.I28CanMov.DefaultCellStyle = DataGridViewCellStyle16
        Me.I28CanMov.HeaderText = "Mov/Inv"
        Me.I28CanMov.Name = "I28CanMov"
        Me.I28CanMov.ReadOnly = True
        Me.I28CanMov.ToolTipText = "Mov. Interno"
        Me.I28CanMov.Width = 50
        '
        'I28CanVta
        '
        Me.I28CanVta.DataPropertyName = "I28CanVta"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.Format = "N0"
        Me.I28CanVta.DefaultCellStyle = DataGridViewCellStyle17
        Me.I28CanVta.HeaderText = "Ventas"
        Me.I28CanVta.Name = "I28CanVta"
        Me.I28CanVta.ReadOnly = True
        Me.I28CanVta.ToolTipText = "Unidades Vendidas"
        Me.I28CanVta.Width = 50
        '
        'I28CanTot
        '
        Me.I28CanTot.DataPropertyName = "I28CanTot"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Format = "N0"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.I28CanTot.DefaultCellStyle = DataGridViewCellStyle18
        Me.I28CanTot.HeaderText = "Exi. Mes"
        Me.I28CanTot.Name = "I28CanTot"
        Me.I28CanTot.ReadOnly = True
        Me.I28CanTot.ToolTipText = "Saldo del Mes"
        Me.I28CanTot.Visible = False
        Me.I28CanTot.Width = 50
        '
        'I28ExiFin
        '
        Me.I28ExiFin.DataPropertyName = "I28ExiFin"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N0"
        Me.I28ExiFin.DefaultCellStyle = DataGridViewCellStyle19
        Me.I28ExiFin.HeaderText = "Exi. Final"
        Me.I28ExiFin.Name = "I28ExiFin"
        Me.I28ExiFin.ReadOnly = True
        Me.I28ExiFin.Width = 70
        '
        'I28CosUniB
        '
        Me.I28CosUniB.DataPropertyName = "I28CosUniB"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.I28CosUniB.DefaultCellStyle = DataGridViewCellStyle20
        Me.I28CosUniB.HeaderText = "Bs. Costo Unit."
        Me.I28CosUniB.Name = "I28CosUniB"
        Me.I28CosUniB.ReadOnly = True
        Me.I28CosUniB.ToolTipText = "Bs. Costo Unitario Calculado "
        Me.I28CosUniB.Width = 90
        '
        'I28CosUniD
        '
        Me.I28CosUniD.DataPropertyName = "I28CosUniD"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.I28CosUniD.DefaultCellStyle = DataGridViewCellStyle21
        Me.I28CosUniD.HeaderText = "Us. Costo Unit."
        Me.I28CosUniD.Name = "I28CosUniD"
        Me.I28CosUniD.ReadOnly = True
        Me.I28CosUniD.ToolTipText = "Us. Costo Unitario Calculado "
        Me.I28CosUniD.Visible = False
        Me.I28CosUniD.Width = 90
        '
        'I28CosFinB
        '
        Me.I28CosFinB.DataPropertyName = "I28CosFinB"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.I28CosFinB.DefaultCellStyle = DataGridViewCellStyle22
        Me.I28CosFinB.HeaderText = "Bs. Costo Final"
        Me.I28CosFinB.Name = "I28CosFinB"
        Me.I28CosFinB.ReadOnly = True
        Me.I28CosFinB.ToolTipText = "Bs. Costo a la Fecha"
        Me.I28CosFinB.Width = 130
        '
        'I28CosFinD
        '
        Me.I28CosFinD.DataPropertyName = "I28CosFinD"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.I28CosFinD.DefaultCellStyle = DataGridViewCellStyle23
        Me.I28CosFinD.HeaderText = "Us. Costo Final"
        Me.I28CosFinD.Name = "I28CosFinD"
        Me.I28CosFinD.ReadOnly = True
        Me.I28CosFinD.ToolTipText = "Us. Costo a la Fecha"
        Me.I28CosFinD.Visible = False
        Me.I28CosFinD.Width = 130
        '
        'I28aFeh
        '
        Me.I28aFeh.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I28aFeh.DataPropertyName = "I28aFeh"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28aFeh.DefaultCellStyle = DataGridViewCellStyle24
        Me.I28aFeh.HeaderText = "Ult. Mov."
        Me.I28aFeh.Name = "I28aFeh"
        Me.I28aFeh.ReadOnly = True
        Me.I28aFeh.ToolTipText = "Fecha de Ultimo Mov."
        '
        'IN2809b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1384, 761)
        Me.Controls.Add(Me.TxtI21Cod)
        Me.Controls.Add(Me.LblCanVta)
        Me.Controls.Add(Me.LblMonCpa)
        Me.Controls.Add(Me.LblCanCpa)
        Me.Controls.Add(Me.CBVerExi)
        Me.Controls.Add(Me.TxtLibInv)
        Me.Controls.Add(Me.LblCanFin)
        Me.Controls.Add(Me.TotCosFin)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.LblNroLista)
        Me.Controls.Add(Me.CBVerUsd)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.BtnLinea)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DG21)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtI21Lin)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2809b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2809b"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtLibInv As TextBox
    Friend WithEvents LblCanFin As Label
    Friend WithEvents TotCosFin As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents LblNroLista As Label
    Friend WithEvents CBVerUsd As CheckBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents BtnLinea As Button
    Friend WithEvents LblCanReg As Label
    Public WithEvents DG21 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtI21Lin As TextBox
    Friend WithEvents LblTit As Label
    Friend WithEvents CBVerExi As CheckBox
    Friend WithEvents LblCanCpa As Label
    Friend WithEvents LblMonCpa As Label
    Friend WithEvents LblCanVta As Label
    Friend WithEvents TxtI21Cod As TextBox
    Friend WithEvents I21Tip As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiIni As DataGridViewTextBoxColumn
    Friend WithEvents I28CosIniB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosIniD As DataGridViewTextBoxColumn
    Friend WithEvents I28CanCpa As DataGridViewTextBoxColumn
    Friend WithEvents I28MonCpaB As DataGridViewTextBoxColumn
    Friend WithEvents I28MonCpaD As DataGridViewTextBoxColumn
    Friend WithEvents I28CanMov As DataGridViewTextBoxColumn
    Friend WithEvents I28CanVta As DataGridViewTextBoxColumn
    Friend WithEvents I28CanTot As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiFin As DataGridViewTextBoxColumn
    Friend WithEvents I28CosUniB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosUniD As DataGridViewTextBoxColumn
    Friend WithEvents I28CosFinB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosFinD As DataGridViewTextBoxColumn
    Friend WithEvents I28aFeh As DataGridViewTextBoxColumn
End Class
