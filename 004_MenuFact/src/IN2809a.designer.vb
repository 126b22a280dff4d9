<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2809a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2809a))
        Me.TxtLibInv = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.LblNroLista = New System.Windows.Forms.Label()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.B28aTip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28ExiIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CosIniB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CosIniD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CanCpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28MonCpaB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28MonCpaD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CanMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28ExiFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CosFinB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28CosFinD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B28aFeh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtMeses = New System.Windows.Forms.TextBox()
        Me.LblCosFin = New System.Windows.Forms.Label()
        Me.CBDiv99 = New System.Windows.Forms.CheckBox()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtLibInv
        '
        Me.TxtLibInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibInv.ForeColor = System.Drawing.Color.Navy
        Me.TxtLibInv.Location = New System.Drawing.Point(371, 20)
        Me.TxtLibInv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLibInv.MaxLength = 11
        Me.TxtLibInv.Name = "TxtLibInv"
        Me.TxtLibInv.Size = New System.Drawing.Size(132, 22)
        Me.TxtLibInv.TabIndex = 178
        Me.TxtLibInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(822, 71)
        Me.DateHasta.MaxDate = New Date(2051, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 175
        '
        'LblNroLista
        '
        Me.LblNroLista.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNroLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNroLista.Location = New System.Drawing.Point(822, 47)
        Me.LblNroLista.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNroLista.Name = "LblNroLista"
        Me.LblNroLista.Size = New System.Drawing.Size(111, 22)
        Me.LblNroLista.TabIndex = 174
        Me.LblNroLista.Text = "FECHA"
        Me.LblNroLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBUsd
        '
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBUsd.Location = New System.Drawing.Point(53, 24)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(75, 17)
        Me.CBUsd.TabIndex = 168
        Me.CBUsd.Text = "Ver USD"
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(47, 93)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(30, 22)
        Me.TxtTip.TabIndex = 165
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1028, 24)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 21)
        Me.LblCanReg.TabIndex = 173
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.B28aTip, Me.I10Nam, Me.B28ExiIni, Me.B28CosIniB, Me.B28CosIniD, Me.B28CanCpa, Me.B28MonCpaB, Me.B28MonCpaD, Me.B28CanMov, Me.B28CanVta, Me.B28CanTot, Me.B28ExiFin, Me.B28CosFinB, Me.B28CosFinD, Me.B28aFeh, Me.BtnVer})
        Me.DG21.Location = New System.Drawing.Point(27, 117)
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
        Me.DG21.Size = New System.Drawing.Size(1158, 624)
        Me.DG21.TabIndex = 167
        '
        'B28aTip
        '
        Me.B28aTip.DataPropertyName = "B28aTip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.B28aTip.DefaultCellStyle = DataGridViewCellStyle4
        Me.B28aTip.HeaderText = "Div."
        Me.B28aTip.Name = "B28aTip"
        Me.B28aTip.ReadOnly = True
        Me.B28aTip.ToolTipText = "Tipo de Producto"
        Me.B28aTip.Width = 30
        '
        'I10Nam
        '
        Me.I10Nam.DataPropertyName = "I10Nam"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I10Nam.DefaultCellStyle = DataGridViewCellStyle5
        Me.I10Nam.HeaderText = "D e s c r i p c i o n "
        Me.I10Nam.Name = "I10Nam"
        Me.I10Nam.ReadOnly = True
        Me.I10Nam.ToolTipText = "Descripcion del Producto"
        Me.I10Nam.Width = 260
        '
        'B28ExiIni
        '
        Me.B28ExiIni.DataPropertyName = "B28ExiIni"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.B28ExiIni.DefaultCellStyle = DataGridViewCellStyle6
        Me.B28ExiIni.HeaderText = "Exi.Inicial"
        Me.B28ExiIni.Name = "B28ExiIni"
        Me.B28ExiIni.ReadOnly = True
        Me.B28ExiIni.ToolTipText = "Existencia Inicial"
        Me.B28ExiIni.Width = 70
        '
        'B28CosIniB
        '
        Me.B28CosIniB.DataPropertyName = "B28CosIniB"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N2"
        Me.B28CosIniB.DefaultCellStyle = DataGridViewCellStyle7
        Me.B28CosIniB.HeaderText = "Bs. Costo Inicial"
        Me.B28CosIniB.Name = "B28CosIniB"
        Me.B28CosIniB.ReadOnly = True
        Me.B28CosIniB.ToolTipText = "Bs. Costo Inicial"
        Me.B28CosIniB.Width = 120
        '
        'B28CosIniD
        '
        Me.B28CosIniD.DataPropertyName = "B28CosIniD"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.B28CosIniD.DefaultCellStyle = DataGridViewCellStyle8
        Me.B28CosIniD.HeaderText = "Us. Costo Inicial"
        Me.B28CosIniD.Name = "B28CosIniD"
        Me.B28CosIniD.ReadOnly = True
        Me.B28CosIniD.ToolTipText = "Us. Costo Inicial"
        Me.B28CosIniD.Visible = False
        Me.B28CosIniD.Width = 120
        '
        'B28CanCpa
        '
        Me.B28CanCpa.DataPropertyName = "B28CanCpa"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        Me.B28CanCpa.DefaultCellStyle = DataGridViewCellStyle9
        Me.B28CanCpa.HeaderText = "Compras"
        Me.B28CanCpa.Name = "B28CanCpa"
        Me.B28CanCpa.ReadOnly = True
        Me.B28CanCpa.ToolTipText = "Unidades Compradas"
        Me.B28CanCpa.Width = 70
        '
        'B28MonCpaB
        '
        Me.B28MonCpaB.DataPropertyName = "B28MonCpaB"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.B28MonCpaB.DefaultCellStyle = DataGridViewCellStyle10
        Me.B28MonCpaB.HeaderText = "Bs. Compra"
        Me.B28MonCpaB.Name = "B28MonCpaB"
        Me.B28MonCpaB.ReadOnly = True
        Me.B28MonCpaB.ToolTipText = "Bs. Monto Compra"
        Me.B28MonCpaB.Width = 120
        '
        'B28MonCpaD
        '
        Me.B28MonCpaD.DataPropertyName = "B28MonCpaD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.B28MonCpaD.DefaultCellStyle = DataGridViewCellStyle11
        Me.B28MonCpaD.HeaderText = "Us. Compra"
        Me.B28MonCpaD.Name = "B28MonCpaD"
        Me.B28MonCpaD.ReadOnly = True
        Me.B28MonCpaD.ToolTipText = "Us. Monto Compra"
        Me.B28MonCpaD.Visible = False
        Me.B28MonCpaD.Width = 120
        '
        'B28CanMov
        '
        Me.B28CanMov.DataPropertyName = "B28CanMov"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        Me.B28CanMov.DefaultCellStyle = DataGridViewCellStyle12
        Me.B28CanMov.HeaderText = "Mov/Inv"
        Me.B28CanMov.Name = "B28CanMov"
        Me.B28CanMov.ReadOnly = True
        Me.B28CanMov.ToolTipText = "Mov. Interno"
        Me.B28CanMov.Width = 70
        '
        'B28CanVta
        '
        Me.B28CanVta.DataPropertyName = "B28CanVta"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.Format = "N0"
        Me.B28CanVta.DefaultCellStyle = DataGridViewCellStyle13
        Me.B28CanVta.HeaderText = "Ventas"
        Me.B28CanVta.Name = "B28CanVta"
        Me.B28CanVta.ReadOnly = True
        Me.B28CanVta.ToolTipText = "Unidades Vendidas"
        Me.B28CanVta.Width = 70
        '
        'B28CanTot
        '
        Me.B28CanTot.DataPropertyName = "B28CanTot"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Format = "N0"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.B28CanTot.DefaultCellStyle = DataGridViewCellStyle14
        Me.B28CanTot.HeaderText = "EXIST."
        Me.B28CanTot.Name = "B28CanTot"
        Me.B28CanTot.ReadOnly = True
        Me.B28CanTot.ToolTipText = "Existencia a la Fecha"
        Me.B28CanTot.Visible = False
        Me.B28CanTot.Width = 70
        '
        'B28ExiFin
        '
        Me.B28ExiFin.DataPropertyName = "B28ExiFin"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        Me.B28ExiFin.DefaultCellStyle = DataGridViewCellStyle15
        Me.B28ExiFin.HeaderText = "Exi. Final"
        Me.B28ExiFin.Name = "B28ExiFin"
        Me.B28ExiFin.ReadOnly = True
        Me.B28ExiFin.Width = 70
        '
        'B28CosFinB
        '
        Me.B28CosFinB.DataPropertyName = "B28CosFinB"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.B28CosFinB.DefaultCellStyle = DataGridViewCellStyle16
        Me.B28CosFinB.HeaderText = "Bs. Costo Final"
        Me.B28CosFinB.Name = "B28CosFinB"
        Me.B28CosFinB.ReadOnly = True
        Me.B28CosFinB.ToolTipText = "Bs. Costo a la Fecha"
        Me.B28CosFinB.Width = 120
        '
        'B28CosFinD
        '
        Me.B28CosFinD.DataPropertyName = "B28CosFinD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.B28CosFinD.DefaultCellStyle = DataGridViewCellStyle17
        Me.B28CosFinD.HeaderText = "Us. Costo Final"
        Me.B28CosFinD.Name = "B28CosFinD"
        Me.B28CosFinD.ReadOnly = True
        Me.B28CosFinD.ToolTipText = "Us. Costo a la Fecha"
        Me.B28CosFinD.Visible = False
        Me.B28CosFinD.Width = 120
        '
        'B28aFeh
        '
        Me.B28aFeh.DataPropertyName = "B28aFeh"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.B28aFeh.DefaultCellStyle = DataGridViewCellStyle18
        Me.B28aFeh.HeaderText = "Ult. Mov."
        Me.B28aFeh.Name = "B28aFeh"
        Me.B28aFeh.ReadOnly = True
        Me.B28aFeh.ToolTipText = "Fecha de Ultimo Mov."
        Me.B28aFeh.Width = 80
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Detalle"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1028, 49)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(72, 39)
        Me.BtnBuscar.TabIndex = 170
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1107, 49)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(72, 39)
        Me.BtnSalir.TabIndex = 171
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(51, 47)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(766, 39)
        Me.LblTit.TabIndex = 172
        Me.LblTit.Text = "Valorizada"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMeses
        '
        Me.TxtMeses.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMeses.ForeColor = System.Drawing.Color.Navy
        Me.TxtMeses.Location = New System.Drawing.Point(938, 70)
        Me.TxtMeses.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtMeses.MaxLength = 2
        Me.TxtMeses.Name = "TxtMeses"
        Me.TxtMeses.Size = New System.Drawing.Size(27, 22)
        Me.TxtMeses.TabIndex = 181
        Me.TxtMeses.Text = "0"
        Me.TxtMeses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCosFin
        '
        Me.LblCosFin.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCosFin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosFin.Location = New System.Drawing.Point(923, 94)
        Me.LblCosFin.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCosFin.Name = "LblCosFin"
        Me.LblCosFin.Size = New System.Drawing.Size(127, 22)
        Me.LblCosFin.TabIndex = 182
        Me.LblCosFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBDiv99
        '
        Me.CBDiv99.AutoSize = True
        Me.CBDiv99.Checked = True
        Me.CBDiv99.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBDiv99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBDiv99.Location = New System.Drawing.Point(150, 24)
        Me.CBDiv99.Name = "CBDiv99"
        Me.CBDiv99.Size = New System.Drawing.Size(136, 17)
        Me.CBDiv99.TabIndex = 183
        Me.CBDiv99.Text = "Omitir Division > 90"
        Me.CBDiv99.UseVisualStyleBackColor = True
        '
        'IN2809a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1219, 761)
        Me.Controls.Add(Me.CBDiv99)
        Me.Controls.Add(Me.LblCosFin)
        Me.Controls.Add(Me.TxtMeses)
        Me.Controls.Add(Me.TxtLibInv)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.LblNroLista)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DG21)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2809a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2809a"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtLibInv As TextBox
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents LblNroLista As Label
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents LblCanReg As Label
    Public WithEvents DG21 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtMeses As TextBox
    Friend WithEvents LblCosFin As Label
    Friend WithEvents CBDiv99 As CheckBox
    Friend WithEvents B28aTip As DataGridViewTextBoxColumn
    Friend WithEvents I10Nam As DataGridViewTextBoxColumn
    Friend WithEvents B28ExiIni As DataGridViewTextBoxColumn
    Friend WithEvents B28CosIniB As DataGridViewTextBoxColumn
    Friend WithEvents B28CosIniD As DataGridViewTextBoxColumn
    Friend WithEvents B28CanCpa As DataGridViewTextBoxColumn
    Friend WithEvents B28MonCpaB As DataGridViewTextBoxColumn
    Friend WithEvents B28MonCpaD As DataGridViewTextBoxColumn
    Friend WithEvents B28CanMov As DataGridViewTextBoxColumn
    Friend WithEvents B28CanVta As DataGridViewTextBoxColumn
    Friend WithEvents B28CanTot As DataGridViewTextBoxColumn
    Friend WithEvents B28ExiFin As DataGridViewTextBoxColumn
    Friend WithEvents B28CosFinB As DataGridViewTextBoxColumn
    Friend WithEvents B28CosFinD As DataGridViewTextBoxColumn
    Friend WithEvents B28aFeh As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
