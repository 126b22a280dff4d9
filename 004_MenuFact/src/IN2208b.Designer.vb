<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IN2208b
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2208b))
        Me.LblNroLista = New System.Windows.Forms.Label()
        Me.CBTasa = New System.Windows.Forms.CheckBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.BtnLinea = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanCpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CosB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CosD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsCosUni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsCosUni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotExi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsCosTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsCosTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BsCosPro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsCosPro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52FehC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtI21Lin = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.TotCosReal = New System.Windows.Forms.Label()
        Me.TotCosProm = New System.Windows.Forms.Label()
        Me.TxtLibInv = New System.Windows.Forms.TextBox()
        Me.LblCanCpa = New System.Windows.Forms.Label()
        Me.LblTotCpa = New System.Windows.Forms.Label()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblNroLista
        '
        Me.LblNroLista.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNroLista.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNroLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNroLista.Location = New System.Drawing.Point(821, 44)
        Me.LblNroLista.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNroLista.Name = "LblNroLista"
        Me.LblNroLista.Size = New System.Drawing.Size(111, 22)
        Me.LblNroLista.TabIndex = 142
        Me.LblNroLista.Text = "FECHA"
        Me.LblNroLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBTasa
        '
        Me.CBTasa.AutoSize = True
        Me.CBTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBTasa.Location = New System.Drawing.Point(52, 19)
        Me.CBTasa.Name = "CBTasa"
        Me.CBTasa.Size = New System.Drawing.Size(75, 17)
        Me.CBTasa.TabIndex = 131
        Me.CBTasa.Text = "Ver USD"
        Me.CBTasa.UseVisualStyleBackColor = True
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(49, 88)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 1
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(24, 22)
        Me.TxtTip.TabIndex = 123
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLinea
        '
        Me.BtnLinea.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnLinea.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnLinea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnLinea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLinea.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnLinea.Location = New System.Drawing.Point(1135, 44)
        Me.BtnLinea.Name = "BtnLinea"
        Me.BtnLinea.Size = New System.Drawing.Size(72, 39)
        Me.BtnLinea.TabIndex = 133
        Me.BtnLinea.Text = "Ver Lineas"
        Me.BtnLinea.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1217, 19)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 21)
        Me.LblCanReg.TabIndex = 139
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Lin, Me.I21Fab, Me.I21Nam, Me.CanCpa, Me.I32CosB, Me.I32CosD, Me.BsCosUni, Me.UsCosUni, Me.I21Cop, Me.I21CopD, Me.CanMov, Me.CanVta, Me.TotExi, Me.BsCosTot, Me.UsCosTot, Me.BsCosPro, Me.UsCosPro, Me.I52FehC, Me.I21Cpa, Me.I21Cod, Me.I21Prv})
        Me.DG21.Location = New System.Drawing.Point(26, 112)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1360, 624)
        Me.DG21.TabIndex = 129
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.ToolTipText = "Tipo de Producto"
        Me.I21Tip.Width = 30
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        Me.I21Lin.ToolTipText = "Linea de Productos"
        Me.I21Lin.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle5
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 110
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.ToolTipText = "Descripcion del Producto"
        Me.I21Nam.Width = 250
        '
        'CanCpa
        '
        Me.CanCpa.DataPropertyName = "CanCpa"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        Me.CanCpa.DefaultCellStyle = DataGridViewCellStyle7
        Me.CanCpa.HeaderText = "Compras"
        Me.CanCpa.Name = "CanCpa"
        Me.CanCpa.ReadOnly = True
        Me.CanCpa.ToolTipText = "Unidades Compradas"
        Me.CanCpa.Width = 60
        '
        'I32CosB
        '
        Me.I32CosB.DataPropertyName = "I32CosB"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        Me.I32CosB.DefaultCellStyle = DataGridViewCellStyle8
        Me.I32CosB.HeaderText = "Bs. Compra Total"
        Me.I32CosB.Name = "I32CosB"
        Me.I32CosB.ReadOnly = True
        Me.I32CosB.ToolTipText = "Bs. Costo Total Compras"
        '
        'I32CosD
        '
        Me.I32CosD.DataPropertyName = "I32CosD"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I32CosD.DefaultCellStyle = DataGridViewCellStyle9
        Me.I32CosD.HeaderText = "Us. Compra Total"
        Me.I32CosD.Name = "I32CosD"
        Me.I32CosD.ReadOnly = True
        Me.I32CosD.ToolTipText = "Us. Costo Total Compras"
        Me.I32CosD.Visible = False
        '
        'BsCosUni
        '
        Me.BsCosUni.DataPropertyName = "BsCosUni"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.BsCosUni.DefaultCellStyle = DataGridViewCellStyle10
        Me.BsCosUni.HeaderText = "Bs. Costo Unit."
        Me.BsCosUni.Name = "BsCosUni"
        Me.BsCosUni.ReadOnly = True
        Me.BsCosUni.ToolTipText = "Bs. Costo Unitario Calculado "
        '
        'UsCosUni
        '
        Me.UsCosUni.DataPropertyName = "UsCosUni"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.UsCosUni.DefaultCellStyle = DataGridViewCellStyle11
        Me.UsCosUni.HeaderText = "Us. Costo Unit."
        Me.UsCosUni.Name = "UsCosUni"
        Me.UsCosUni.ReadOnly = True
        Me.UsCosUni.ToolTipText = "Us. Costo Unitario Calculado "
        Me.UsCosUni.Visible = False
        '
        'I21Cop
        '
        Me.I21Cop.DataPropertyName = "I21Cop"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I21Cop.DefaultCellStyle = DataGridViewCellStyle12
        Me.I21Cop.HeaderText = "Bs. Costo Prom."
        Me.I21Cop.Name = "I21Cop"
        Me.I21Cop.ReadOnly = True
        Me.I21Cop.ToolTipText = "Costo Promedio Bs."
        Me.I21Cop.Width = 90
        '
        'I21CopD
        '
        Me.I21CopD.DataPropertyName = "I21CopD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21CopD.HeaderText = "Us. Costo Prom."
        Me.I21CopD.Name = "I21CopD"
        Me.I21CopD.ReadOnly = True
        Me.I21CopD.ToolTipText = "Costo Promedio USD"
        Me.I21CopD.Visible = False
        Me.I21CopD.Width = 90
        '
        'CanMov
        '
        Me.CanMov.DataPropertyName = "CanMov"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.CanMov.DefaultCellStyle = DataGridViewCellStyle14
        Me.CanMov.HeaderText = "Mov/Inv"
        Me.CanMov.Name = "CanMov"
        Me.CanMov.ReadOnly = True
        Me.CanMov.ToolTipText = "Mov. Interno"
        Me.CanMov.Width = 60
        '
        'CanVta
        '
        Me.CanVta.DataPropertyName = "CanVta"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.Format = "N0"
        Me.CanVta.DefaultCellStyle = DataGridViewCellStyle15
        Me.CanVta.HeaderText = "Ventas"
        Me.CanVta.Name = "CanVta"
        Me.CanVta.ReadOnly = True
        Me.CanVta.ToolTipText = "Unidades Vendidas"
        Me.CanVta.Width = 60
        '
        'TotExi
        '
        Me.TotExi.DataPropertyName = "TotExi"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.Format = "N0"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.TotExi.DefaultCellStyle = DataGridViewCellStyle16
        Me.TotExi.HeaderText = "EXIST."
        Me.TotExi.Name = "TotExi"
        Me.TotExi.ReadOnly = True
        Me.TotExi.ToolTipText = "Existencia a la Fecha"
        Me.TotExi.Width = 60
        '
        'BsCosTot
        '
        Me.BsCosTot.DataPropertyName = "BsCosTot"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.BsCosTot.DefaultCellStyle = DataGridViewCellStyle17
        Me.BsCosTot.HeaderText = "Bs. Costo Real"
        Me.BsCosTot.Name = "BsCosTot"
        Me.BsCosTot.ReadOnly = True
        Me.BsCosTot.ToolTipText = "Bs. Costo a la Fecha"
        Me.BsCosTot.Width = 120
        '
        'UsCosTot
        '
        Me.UsCosTot.DataPropertyName = "UsCosTot"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.UsCosTot.DefaultCellStyle = DataGridViewCellStyle18
        Me.UsCosTot.HeaderText = "Us. Costo Real"
        Me.UsCosTot.Name = "UsCosTot"
        Me.UsCosTot.ReadOnly = True
        Me.UsCosTot.ToolTipText = "Us. Costo a la Fecha"
        Me.UsCosTot.Visible = False
        Me.UsCosTot.Width = 120
        '
        'BsCosPro
        '
        Me.BsCosPro.DataPropertyName = "BsCosPro"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.BsCosPro.DefaultCellStyle = DataGridViewCellStyle19
        Me.BsCosPro.HeaderText = "Bs. Costo Prom."
        Me.BsCosPro.Name = "BsCosPro"
        Me.BsCosPro.ReadOnly = True
        Me.BsCosPro.ToolTipText = "Valor a Costo Promedio"
        Me.BsCosPro.Width = 120
        '
        'UsCosPro
        '
        Me.UsCosPro.DataPropertyName = "UsCosPro"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.UsCosPro.DefaultCellStyle = DataGridViewCellStyle21
        Me.UsCosPro.HeaderText = "Us. Costo Prom."
        Me.UsCosPro.Name = "UsCosPro"
        Me.UsCosPro.ReadOnly = True
        Me.UsCosPro.ToolTipText = "Valor a Costo Promedio"
        Me.UsCosPro.Visible = False
        Me.UsCosPro.Width = 120
        '
        'I52FehC
        '
        Me.I52FehC.DataPropertyName = "I52FehC"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I52FehC.DefaultCellStyle = DataGridViewCellStyle22
        Me.I52FehC.HeaderText = "Ult.Calculo"
        Me.I52FehC.Name = "I52FehC"
        Me.I52FehC.ReadOnly = True
        Me.I52FehC.ToolTipText = "Ultimo Calculo del PVP en Bs."
        Me.I52FehC.Visible = False
        Me.I52FehC.Width = 80
        '
        'I21Cpa
        '
        Me.I21Cpa.DataPropertyName = "I21Cpa"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Cpa.DefaultCellStyle = DataGridViewCellStyle23
        Me.I21Cpa.HeaderText = "Ult.Compra"
        Me.I21Cpa.Name = "I21Cpa"
        Me.I21Cpa.ReadOnly = True
        Me.I21Cpa.ToolTipText = "Fecha de Ultima Compra"
        Me.I21Cpa.Visible = False
        Me.I21Cpa.Width = 80
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N0"
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle24
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Width = 60
        '
        'I21Prv
        '
        Me.I21Prv.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Format = "N0"
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle25
        Me.I21Prv.HeaderText = "Prv."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.ToolTipText = "Proveedor"
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1217, 44)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(72, 39)
        Me.BtnBuscar.TabIndex = 136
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
        Me.BtnSalir.Location = New System.Drawing.Point(1296, 44)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(72, 39)
        Me.BtnSalir.TabIndex = 137
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtI21Lin
        '
        Me.TxtI21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Lin.Location = New System.Drawing.Point(79, 88)
        Me.TxtI21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Lin.MaxLength = 3
        Me.TxtI21Lin.Name = "TxtI21Lin"
        Me.TxtI21Lin.Size = New System.Drawing.Size(36, 22)
        Me.TxtI21Lin.TabIndex = 124
        Me.TxtI21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(50, 44)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(766, 39)
        Me.LblTit.TabIndex = 138
        Me.LblTit.Text = "Valorizada"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(821, 68)
        Me.DateHasta.MaxDate = New Date(2051, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 143
        '
        'TotCosReal
        '
        Me.TotCosReal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotCosReal.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TotCosReal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCosReal.Location = New System.Drawing.Point(1004, 88)
        Me.TotCosReal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotCosReal.Name = "TotCosReal"
        Me.TotCosReal.Size = New System.Drawing.Size(131, 22)
        Me.TotCosReal.TabIndex = 144
        Me.TotCosReal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotCosProm
        '
        Me.TotCosProm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotCosProm.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TotCosProm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCosProm.Location = New System.Drawing.Point(1137, 88)
        Me.TotCosProm.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotCosProm.Name = "TotCosProm"
        Me.TotCosProm.Size = New System.Drawing.Size(131, 22)
        Me.TotCosProm.TabIndex = 145
        Me.TotCosProm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtLibInv
        '
        Me.TxtLibInv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLibInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibInv.ForeColor = System.Drawing.Color.Navy
        Me.TxtLibInv.Location = New System.Drawing.Point(162, 15)
        Me.TxtLibInv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLibInv.MaxLength = 11
        Me.TxtLibInv.Name = "TxtLibInv"
        Me.TxtLibInv.Size = New System.Drawing.Size(132, 22)
        Me.TxtLibInv.TabIndex = 146
        Me.TxtLibInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanCpa
        '
        Me.LblCanCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanCpa.Location = New System.Drawing.Point(422, 88)
        Me.LblCanCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanCpa.Name = "LblCanCpa"
        Me.LblCanCpa.Size = New System.Drawing.Size(113, 22)
        Me.LblCanCpa.TabIndex = 147
        Me.LblCanCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotCpa
        '
        Me.LblTotCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblTotCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotCpa.Location = New System.Drawing.Point(538, 88)
        Me.LblTotCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTotCpa.Name = "LblTotCpa"
        Me.LblTotCpa.Size = New System.Drawing.Size(121, 22)
        Me.LblTotCpa.TabIndex = 148
        Me.LblTotCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IN2208b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1414, 761)
        Me.Controls.Add(Me.LblTotCpa)
        Me.Controls.Add(Me.LblCanCpa)
        Me.Controls.Add(Me.TxtLibInv)
        Me.Controls.Add(Me.TotCosProm)
        Me.Controls.Add(Me.TotCosReal)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.LblNroLista)
        Me.Controls.Add(Me.CBTasa)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.BtnLinea)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DG21)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtI21Lin)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2208b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2208b"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblNroLista As Label
    Friend WithEvents CBTasa As CheckBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents BtnLinea As Button
    Friend WithEvents LblCanReg As Label
    Public WithEvents DG21 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtI21Lin As TextBox
    Friend WithEvents LblTit As Label
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents TotCosReal As Label
    Friend WithEvents TotCosProm As Label
    Friend WithEvents TxtLibInv As TextBox
    Friend WithEvents I21Tip As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents CanCpa As DataGridViewTextBoxColumn
    Friend WithEvents I32CosB As DataGridViewTextBoxColumn
    Friend WithEvents I32CosD As DataGridViewTextBoxColumn
    Friend WithEvents BsCosUni As DataGridViewTextBoxColumn
    Friend WithEvents UsCosUni As DataGridViewTextBoxColumn
    Friend WithEvents I21Cop As DataGridViewTextBoxColumn
    Friend WithEvents I21CopD As DataGridViewTextBoxColumn
    Friend WithEvents CanMov As DataGridViewTextBoxColumn
    Friend WithEvents CanVta As DataGridViewTextBoxColumn
    Friend WithEvents TotExi As DataGridViewTextBoxColumn
    Friend WithEvents BsCosTot As DataGridViewTextBoxColumn
    Friend WithEvents UsCosTot As DataGridViewTextBoxColumn
    Friend WithEvents BsCosPro As DataGridViewTextBoxColumn
    Friend WithEvents UsCosPro As DataGridViewTextBoxColumn
    Friend WithEvents I52FehC As DataGridViewTextBoxColumn
    Friend WithEvents I21Cpa As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents LblCanCpa As Label
    Friend WithEvents LblTotCpa As Label
End Class
