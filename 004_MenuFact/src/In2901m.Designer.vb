Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class In2901m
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2901m))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblReg34 = New System.Windows.Forms.Label()
        Me.DG34 = New System.Windows.Forms.DataGridView()
        Me.LblReg32 = New System.Windows.Forms.Label()
        Me.DG32 = New System.Windows.Forms.DataGridView()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblCosProUs = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblCosProBs = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblCosUniUs = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblCosUniBs = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTip = New System.Windows.Forms.Label()
        Me.LblCod = New System.Windows.Forms.Label()
        Me.LblPrv = New System.Windows.Forms.Label()
        Me.LblFab = New System.Windows.Forms.Label()
        Me.LblNam = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnExistencia = New System.Windows.Forms.Button()
        Me.LblReg29 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DG29 = New System.Windows.Forms.DataGridView()
        Me.I29Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Ex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DG34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.LblReg34)
        Me.Panel1.Controls.Add(Me.DG34)
        Me.Panel1.Controls.Add(Me.LblReg32)
        Me.Panel1.Controls.Add(Me.DG32)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.LblCosProUs)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.LblCosProBs)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.LblCosUniUs)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.LblCosUniBs)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.LblTip)
        Me.Panel1.Controls.Add(Me.LblCod)
        Me.Panel1.Controls.Add(Me.LblPrv)
        Me.Panel1.Controls.Add(Me.LblFab)
        Me.Panel1.Controls.Add(Me.LblNam)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnExistencia)
        Me.Panel1.Controls.Add(Me.LblReg29)
        Me.Panel1.Controls.Add(Me.BtnBuscar)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.LblTit)
        Me.Panel1.Controls.Add(Me.DG29)
        Me.Panel1.Location = New System.Drawing.Point(15, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1178, 581)
        Me.Panel1.TabIndex = 99
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Teal
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(884, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 22)
        Me.Label14.TabIndex = 151
        Me.Label14.Text = "COSTO PROMEDIO"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Teal
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(790, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(370, 22)
        Me.Label12.TabIndex = 150
        Me.Label12.Text = "UNIDADES VENDIDAS Y/O DEVUELTAS"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Teal
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(400, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(370, 22)
        Me.Label10.TabIndex = 149
        Me.Label10.Text = "UNIDADES COMPRADAS O MOVILIZADAS INTERNAMENTE"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Teal
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(10, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(370, 22)
        Me.Label7.TabIndex = 148
        Me.Label7.Text = "COSTOS POR CAPAS (Con o sin Existencia)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblReg34
        '
        Me.LblReg34.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblReg34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReg34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblReg34.Location = New System.Drawing.Point(790, 549)
        Me.LblReg34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblReg34.Name = "LblReg34"
        Me.LblReg34.Size = New System.Drawing.Size(370, 21)
        Me.LblReg34.TabIndex = 147
        Me.LblReg34.Text = "Registros:"
        Me.LblReg34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DG34
        '
        Me.DG34.AllowUserToAddRows = False
        Me.DG34.AllowUserToDeleteRows = False
        Me.DG34.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG34.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34Cos, Me.I34CosD, Me.I34Can})
        Me.DG34.Location = New System.Drawing.Point(790, 147)
        Me.DG34.Margin = New System.Windows.Forms.Padding(2)
        Me.DG34.Name = "DG34"
        Me.DG34.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG34.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG34.RowHeadersWidth = 21
        Me.DG34.RowTemplate.Height = 24
        Me.DG34.Size = New System.Drawing.Size(370, 400)
        Me.DG34.TabIndex = 146
        '
        'LblReg32
        '
        Me.LblReg32.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblReg32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReg32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblReg32.Location = New System.Drawing.Point(400, 549)
        Me.LblReg32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblReg32.Name = "LblReg32"
        Me.LblReg32.Size = New System.Drawing.Size(370, 21)
        Me.LblReg32.TabIndex = 145
        Me.LblReg32.Text = "Registros:"
        Me.LblReg32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DG32
        '
        Me.DG32.AllowUserToAddRows = False
        Me.DG32.AllowUserToDeleteRows = False
        Me.DG32.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DG32.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DG32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I32Cos, Me.I32Cus, Me.I32Can})
        Me.DG32.Location = New System.Drawing.Point(400, 147)
        Me.DG32.Margin = New System.Windows.Forms.Padding(2)
        Me.DG32.Name = "DG32"
        Me.DG32.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG32.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DG32.RowHeadersWidth = 21
        Me.DG32.RowTemplate.Height = 24
        Me.DG32.Size = New System.Drawing.Size(370, 400)
        Me.DG32.TabIndex = 144
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Teal
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(884, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 22)
        Me.Label11.TabIndex = 143
        Me.Label11.Text = "Usd: "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCosProUs
        '
        Me.LblCosProUs.BackColor = System.Drawing.Color.Teal
        Me.LblCosProUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosProUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosProUs.Location = New System.Drawing.Point(919, 93)
        Me.LblCosProUs.Name = "LblCosProUs"
        Me.LblCosProUs.Size = New System.Drawing.Size(125, 22)
        Me.LblCosProUs.TabIndex = 142
        Me.LblCosProUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Teal
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(884, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(36, 22)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "Bs.: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCosProBs
        '
        Me.LblCosProBs.BackColor = System.Drawing.Color.Teal
        Me.LblCosProBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosProBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosProBs.Location = New System.Drawing.Point(918, 70)
        Me.LblCosProBs.Name = "LblCosProBs"
        Me.LblCosProBs.Size = New System.Drawing.Size(125, 22)
        Me.LblCosProBs.TabIndex = 140
        Me.LblCosProBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Teal
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(723, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(322, 24)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "COSTO UNITARIO "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Teal
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(723, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 22)
        Me.Label9.TabIndex = 138
        Me.Label9.Text = "Usd: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCosUniUs
        '
        Me.LblCosUniUs.BackColor = System.Drawing.Color.Teal
        Me.LblCosUniUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosUniUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosUniUs.Location = New System.Drawing.Point(758, 93)
        Me.LblCosUniUs.Name = "LblCosUniUs"
        Me.LblCosUniUs.Size = New System.Drawing.Size(125, 22)
        Me.LblCosUniUs.TabIndex = 137
        Me.LblCosUniUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Teal
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(723, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 22)
        Me.Label8.TabIndex = 136
        Me.Label8.Text = "Bs.: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCosUniBs
        '
        Me.LblCosUniBs.BackColor = System.Drawing.Color.Teal
        Me.LblCosUniBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCosUniBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosUniBs.Location = New System.Drawing.Point(758, 70)
        Me.LblCosUniBs.Name = "LblCosUniBs"
        Me.LblCosUniBs.Size = New System.Drawing.Size(125, 22)
        Me.LblCosUniBs.TabIndex = 135
        Me.LblCosUniBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Teal
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(723, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 22)
        Me.Label6.TabIndex = 134
        Me.Label6.Text = "COSTO ULTIMO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTip
        '
        Me.LblTip.BackColor = System.Drawing.Color.Teal
        Me.LblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTip.Location = New System.Drawing.Point(15, 93)
        Me.LblTip.Name = "LblTip"
        Me.LblTip.Size = New System.Drawing.Size(38, 22)
        Me.LblTip.TabIndex = 133
        Me.LblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCod
        '
        Me.LblCod.BackColor = System.Drawing.Color.Teal
        Me.LblCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCod.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCod.Location = New System.Drawing.Point(55, 93)
        Me.LblCod.Name = "LblCod"
        Me.LblCod.Size = New System.Drawing.Size(70, 22)
        Me.LblCod.TabIndex = 132
        Me.LblCod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrv
        '
        Me.LblPrv.BackColor = System.Drawing.Color.Teal
        Me.LblPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblPrv.Location = New System.Drawing.Point(127, 93)
        Me.LblPrv.Name = "LblPrv"
        Me.LblPrv.Size = New System.Drawing.Size(60, 22)
        Me.LblPrv.TabIndex = 131
        Me.LblPrv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFab
        '
        Me.LblFab.BackColor = System.Drawing.Color.Teal
        Me.LblFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFab.Location = New System.Drawing.Point(189, 93)
        Me.LblFab.Name = "LblFab"
        Me.LblFab.Size = New System.Drawing.Size(110, 22)
        Me.LblFab.TabIndex = 130
        Me.LblFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNam
        '
        Me.LblNam.BackColor = System.Drawing.Color.Teal
        Me.LblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNam.Location = New System.Drawing.Point(301, 93)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(420, 22)
        Me.LblNam.TabIndex = 129
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Teal
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(301, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(420, 22)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "DESCRIPCION DEL PRODUCTO"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(189, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 22)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "FABRICA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(127, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 22)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "PROVEE."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(55, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 22)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "CODIGO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(15, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 22)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "TIPO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExistencia
        '
        Me.BtnExistencia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnExistencia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExistencia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExistencia.Location = New System.Drawing.Point(1058, 93)
        Me.BtnExistencia.Name = "BtnExistencia"
        Me.BtnExistencia.Size = New System.Drawing.Size(102, 25)
        Me.BtnExistencia.TabIndex = 117
        Me.BtnExistencia.Text = "Ver Existencia"
        Me.BtnExistencia.UseVisualStyleBackColor = False
        '
        'LblReg29
        '
        Me.LblReg29.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblReg29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReg29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblReg29.Location = New System.Drawing.Point(10, 549)
        Me.LblReg29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblReg29.Name = "LblReg29"
        Me.LblReg29.Size = New System.Drawing.Size(370, 21)
        Me.LblReg29.TabIndex = 115
        Me.LblReg29.Text = "Registros:"
        Me.LblReg29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1085, 52)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 30)
        Me.BtnBuscar.TabIndex = 108
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1085, 19)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 30)
        Me.BtnSalir.TabIndex = 109
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(15, 19)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(706, 46)
        Me.LblTit.TabIndex = 110
        Me.LblTit.Text = "RESUMEN"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG29
        '
        Me.DG29.AllowUserToAddRows = False
        Me.DG29.AllowUserToDeleteRows = False
        Me.DG29.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DG29.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DG29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I29Cos, Me.I29Cus, Me.I29Ex2})
        Me.DG29.Location = New System.Drawing.Point(10, 147)
        Me.DG29.Margin = New System.Windows.Forms.Padding(2)
        Me.DG29.Name = "DG29"
        Me.DG29.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DG29.RowHeadersWidth = 21
        Me.DG29.RowTemplate.Height = 24
        Me.DG29.Size = New System.Drawing.Size(370, 400)
        Me.DG29.TabIndex = 107
        '
        'I29Cos
        '
        Me.I29Cos.DataPropertyName = "I29Cos"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        Me.I29Cos.DefaultCellStyle = DataGridViewCellStyle10
        Me.I29Cos.HeaderText = "Costo Unit. Bs."
        Me.I29Cos.Name = "I29Cos"
        Me.I29Cos.ReadOnly = True
        Me.I29Cos.ToolTipText = "P.V.P. En esta Lista de Precio"
        Me.I29Cos.Width = 130
        '
        'I29Cus
        '
        Me.I29Cus.DataPropertyName = "I29Cus"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N2"
        Me.I29Cus.DefaultCellStyle = DataGridViewCellStyle11
        Me.I29Cus.HeaderText = "Costo Unit. US$"
        Me.I29Cus.Name = "I29Cus"
        Me.I29Cus.ReadOnly = True
        Me.I29Cus.Width = 110
        '
        'I29Ex2
        '
        Me.I29Ex2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I29Ex2.DataPropertyName = "I29Ex2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle12.Format = "N0"
        Me.I29Ex2.DefaultCellStyle = DataGridViewCellStyle12
        Me.I29Ex2.HeaderText = "Existencia"
        Me.I29Ex2.Name = "I29Ex2"
        Me.I29Ex2.ReadOnly = True
        Me.I29Ex2.ToolTipText = "Existencia Actual"
        '
        'I32Cos
        '
        Me.I32Cos.DataPropertyName = "I32Cos"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.Format = "N2"
        Me.I32Cos.DefaultCellStyle = DataGridViewCellStyle13
        Me.I32Cos.HeaderText = "Costo Unit. Bs."
        Me.I32Cos.Name = "I32Cos"
        Me.I32Cos.ReadOnly = True
        Me.I32Cos.ToolTipText = "P.V.P. En esta Lista de Precio"
        Me.I32Cos.Width = 130
        '
        'I32Cus
        '
        Me.I32Cus.DataPropertyName = "I32Cus"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.Format = "N2"
        Me.I32Cus.DefaultCellStyle = DataGridViewCellStyle14
        Me.I32Cus.HeaderText = "Costo Unit. US$"
        Me.I32Cus.Name = "I32Cus"
        Me.I32Cus.ReadOnly = True
        Me.I32Cus.ToolTipText = "Costo Unitario en USD"
        Me.I32Cus.Width = 110
        '
        'I32Can
        '
        Me.I32Can.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I32Can.DataPropertyName = "I32Can"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle15.Format = "N0"
        Me.I32Can.DefaultCellStyle = DataGridViewCellStyle15
        Me.I32Can.HeaderText = "Unidades"
        Me.I32Can.Name = "I32Can"
        Me.I32Can.ReadOnly = True
        Me.I32Can.ToolTipText = "Cantidad Movilizada"
        '
        'I34Cos
        '
        Me.I34Cos.DataPropertyName = "I34Cos"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.Format = "N2"
        Me.I34Cos.DefaultCellStyle = DataGridViewCellStyle16
        Me.I34Cos.HeaderText = "Costo Unit. Bs."
        Me.I34Cos.Name = "I34Cos"
        Me.I34Cos.ReadOnly = True
        Me.I34Cos.ToolTipText = "P.V.P. En esta Lista de Precio"
        Me.I34Cos.Width = 130
        '
        'I34CosD
        '
        Me.I34CosD.DataPropertyName = "I34CosD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.Format = "N2"
        Me.I34CosD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I34CosD.HeaderText = "Costo Unit. US$"
        Me.I34CosD.Name = "I34CosD"
        Me.I34CosD.ReadOnly = True
        Me.I34CosD.ToolTipText = "Costo Unitario en USD"
        Me.I34CosD.Width = 110
        '
        'I34Can
        '
        Me.I34Can.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle18.Format = "N0"
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle18
        Me.I34Can.HeaderText = "Unidades"
        Me.I34Can.Name = "I34Can"
        Me.I34Can.ReadOnly = True
        Me.I34Can.ToolTipText = "Cantidad Movilizada"
        '
        'In2901m
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1211, 611)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2901m"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2901m"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DG34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnExistencia As Button
    Friend WithEvents LblReg29 As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Public WithEvents DG29 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents LblTip As Label
    Friend WithEvents LblCod As Label
    Friend WithEvents LblPrv As Label
    Friend WithEvents LblFab As Label
    Friend WithEvents LblNam As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents LblCosUniUs As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LblCosUniBs As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents LblCosProUs As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LblCosProBs As Label
    Friend WithEvents Label15 As Label
    Public WithEvents DG32 As DataGridView
    Friend WithEvents LblReg32 As Label
    Friend WithEvents LblReg34 As Label
    Public WithEvents DG34 As DataGridView
    Friend WithEvents Label12 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents I32Cos As DataGridViewTextBoxColumn
    Friend WithEvents I32Cus As DataGridViewTextBoxColumn
    Friend WithEvents I32Can As DataGridViewTextBoxColumn
    Friend WithEvents I29Cos As DataGridViewTextBoxColumn
    Friend WithEvents I29Cus As DataGridViewTextBoxColumn
    Friend WithEvents I29Ex2 As DataGridViewTextBoxColumn
    Friend WithEvents I34Cos As DataGridViewTextBoxColumn
    Friend WithEvents I34CosD As DataGridViewTextBoxColumn
    Friend WithEvents I34Can As DataGridViewTextBoxColumn
End Class
