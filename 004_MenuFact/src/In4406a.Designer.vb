<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4406a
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
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4406a))
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DGInv44 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TexDet1 = New System.Windows.Forms.RichTextBox()
        Me.TexDet2 = New System.Windows.Forms.RichTextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.LblBru = New System.Windows.Forms.Label()
        Me.LblDct = New System.Windows.Forms.Label()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.LblNet = New System.Windows.Forms.Label()
        Me.CbUsd = New System.Windows.Forms.CheckBox()
        Me.CBPVP = New System.Windows.Forms.CheckBox()
        Me.I44Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Inv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc1P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Pvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Bru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44BruD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44ImvD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44NetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cpe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44ImvP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc2P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGInv44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(929, 47)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(57, 16)
        Me.LblCanReg.TabIndex = 307
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGInv44
        '
        Me.DGInv44.AllowUserToAddRows = False
        Me.DGInv44.AllowUserToDeleteRows = False
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv44.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle27
        Me.DGInv44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv44.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv44.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.DGInv44.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv44.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I44Seq, Me.I44Fab, Me.I21Nam, Me.I44Inv, Me.I44PVPb, Me.I44PVPd, Me.I44Dc1P, Me.I44Pvp, Me.I44PVU, Me.I44Can, Me.I44Bru, Me.I44BruD, Me.I44DctB, Me.I44DctD, Me.I44Imv, Me.I44ImvD, Me.I44Net, Me.I44NetD, Me.I44Tip, Me.I44Cod, Me.I44Prv, Me.I44Cpe, Me.I44ImvP, Me.I44Dc2P})
        Me.DGInv44.Location = New System.Drawing.Point(27, 213)
        Me.DGInv44.Name = "DGInv44"
        Me.DGInv44.ReadOnly = True
        Me.DGInv44.RowHeadersWidth = 21
        Me.DGInv44.Size = New System.Drawing.Size(1196, 463)
        Me.DGInv44.TabIndex = 1
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1139, 27)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(32, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(588, 43)
        Me.Label1.TabIndex = 298
        Me.Label1.Text = "Datos de FACTURA VENTA o DEVOLUCION"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TexDet1
        '
        Me.TexDet1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TexDet1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TexDet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDet1.Location = New System.Drawing.Point(30, 74)
        Me.TexDet1.Name = "TexDet1"
        Me.TexDet1.Size = New System.Drawing.Size(590, 110)
        Me.TexDet1.TabIndex = 318
        Me.TexDet1.Text = ""
        '
        'TexDet2
        '
        Me.TexDet2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TexDet2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TexDet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDet2.Location = New System.Drawing.Point(630, 74)
        Me.TexDet2.Name = "TexDet2"
        Me.TexDet2.Size = New System.Drawing.Size(590, 110)
        Me.TexDet2.TabIndex = 319
        Me.TexDet2.Text = ""
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1035, 27)
        Me.BtnEnter.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(80, 40)
        Me.BtnEnter.TabIndex = 322
        Me.BtnEnter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'LblBru
        '
        Me.LblBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBru.BackColor = System.Drawing.Color.IndianRed
        Me.LblBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblBru.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblBru.Location = New System.Drawing.Point(773, 187)
        Me.LblBru.Name = "LblBru"
        Me.LblBru.Size = New System.Drawing.Size(120, 22)
        Me.LblBru.TabIndex = 324
        Me.LblBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDct
        '
        Me.LblDct.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDct.BackColor = System.Drawing.Color.IndianRed
        Me.LblDct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblDct.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDct.Location = New System.Drawing.Point(895, 187)
        Me.LblDct.Name = "LblDct"
        Me.LblDct.Size = New System.Drawing.Size(100, 22)
        Me.LblDct.TabIndex = 325
        Me.LblDct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblIva
        '
        Me.LblIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIva.BackColor = System.Drawing.Color.IndianRed
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblIva.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIva.Location = New System.Drawing.Point(997, 187)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(100, 22)
        Me.LblIva.TabIndex = 326
        Me.LblIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNet
        '
        Me.LblNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNet.BackColor = System.Drawing.Color.IndianRed
        Me.LblNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblNet.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNet.Location = New System.Drawing.Point(1099, 187)
        Me.LblNet.Name = "LblNet"
        Me.LblNet.Size = New System.Drawing.Size(120, 22)
        Me.LblNet.TabIndex = 327
        Me.LblNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CbUsd
        '
        Me.CbUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CbUsd.AutoSize = True
        Me.CbUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbUsd.Location = New System.Drawing.Point(36, 5)
        Me.CbUsd.Name = "CbUsd"
        Me.CbUsd.Size = New System.Drawing.Size(80, 19)
        Me.CbUsd.TabIndex = 328
        Me.CbUsd.Text = "Ver USD"
        Me.CbUsd.UseVisualStyleBackColor = True
        '
        'CBPVP
        '
        Me.CBPVP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBPVP.AutoSize = True
        Me.CBPVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBPVP.Location = New System.Drawing.Point(130, 5)
        Me.CBPVP.Name = "CBPVP"
        Me.CBPVP.Size = New System.Drawing.Size(112, 19)
        Me.CBPVP.TabIndex = 329
        Me.CBPVP.Text = "Ver PVP Lista"
        Me.CBPVP.UseVisualStyleBackColor = True
        '
        'I44Seq
        '
        Me.I44Seq.DataPropertyName = "I44Seq"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Seq.DefaultCellStyle = DataGridViewCellStyle29
        Me.I44Seq.HeaderText = "Orden"
        Me.I44Seq.Name = "I44Seq"
        Me.I44Seq.ReadOnly = True
        Me.I44Seq.Width = 40
        '
        'I44Fab
        '
        Me.I44Fab.DataPropertyName = "I44Fab"
        Me.I44Fab.HeaderText = "Cod.Fabrica"
        Me.I44Fab.Name = "I44Fab"
        Me.I44Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle30
        Me.I21Nam.HeaderText = "DESCRIPCION"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I44Inv
        '
        Me.I44Inv.DataPropertyName = "I44Inv"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Inv.DefaultCellStyle = DataGridViewCellStyle31
        Me.I44Inv.HeaderText = "*"
        Me.I44Inv.Name = "I44Inv"
        Me.I44Inv.ReadOnly = True
        Me.I44Inv.ToolTipText = "6:PVP Manual"
        Me.I44Inv.Width = 20
        '
        'I44PVPb
        '
        Me.I44PVPb.DataPropertyName = "I44PVPb"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        Me.I44PVPb.DefaultCellStyle = DataGridViewCellStyle32
        Me.I44PVPb.HeaderText = "PVP Lista"
        Me.I44PVPb.Name = "I44PVPb"
        Me.I44PVPb.ReadOnly = True
        Me.I44PVPb.ToolTipText = "Bs. PVP de la Lista"
        Me.I44PVPb.Visible = False
        Me.I44PVPb.Width = 90
        '
        'I44PVPd
        '
        Me.I44PVPd.DataPropertyName = "I44PVPd"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Format = "N2"
        Me.I44PVPd.DefaultCellStyle = DataGridViewCellStyle33
        Me.I44PVPd.HeaderText = "PVP Lista"
        Me.I44PVPd.Name = "I44PVPd"
        Me.I44PVPd.ReadOnly = True
        Me.I44PVPd.ToolTipText = "USD PVP de la Lista"
        Me.I44PVPd.Visible = False
        Me.I44PVPd.Width = 90
        '
        'I44Dc1P
        '
        Me.I44Dc1P.DataPropertyName = "I44Dc1P"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.Format = "N2"
        Me.I44Dc1P.DefaultCellStyle = DataGridViewCellStyle34
        Me.I44Dc1P.HeaderText = "Dc1.%"
        Me.I44Dc1P.Name = "I44Dc1P"
        Me.I44Dc1P.ReadOnly = True
        Me.I44Dc1P.Visible = False
        Me.I44Dc1P.Width = 40
        '
        'I44Pvp
        '
        Me.I44Pvp.DataPropertyName = "I44Pvp"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Format = "N2"
        Me.I44Pvp.DefaultCellStyle = DataGridViewCellStyle35
        Me.I44Pvp.HeaderText = "Bs. Precio "
        Me.I44Pvp.Name = "I44Pvp"
        Me.I44Pvp.ReadOnly = True
        Me.I44Pvp.ToolTipText = "PVP en Bs"
        Me.I44Pvp.Width = 90
        '
        'I44PVU
        '
        Me.I44PVU.DataPropertyName = "I44PVU"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Format = "N2"
        Me.I44PVU.DefaultCellStyle = DataGridViewCellStyle36
        Me.I44PVU.HeaderText = "Us. Precio"
        Me.I44PVU.Name = "I44PVU"
        Me.I44PVU.ReadOnly = True
        Me.I44PVU.ToolTipText = "Precio en UsD"
        Me.I44PVU.Visible = False
        Me.I44PVU.Width = 90
        '
        'I44Can
        '
        Me.I44Can.DataPropertyName = "I44Can"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.I44Can.DefaultCellStyle = DataGridViewCellStyle37
        Me.I44Can.FillWeight = 80.0!
        Me.I44Can.HeaderText = "Cantid."
        Me.I44Can.Name = "I44Can"
        Me.I44Can.ReadOnly = True
        Me.I44Can.ToolTipText = "Unidades Vendidas"
        Me.I44Can.Width = 60
        '
        'I44Bru
        '
        Me.I44Bru.DataPropertyName = "I44Bru"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Format = "N2"
        Me.I44Bru.DefaultCellStyle = DataGridViewCellStyle38
        Me.I44Bru.HeaderText = "Bs. Monto Bruto"
        Me.I44Bru.Name = "I44Bru"
        Me.I44Bru.ReadOnly = True
        Me.I44Bru.Width = 122
        '
        'I44BruD
        '
        Me.I44BruD.DataPropertyName = "I44BruD"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Format = "N2"
        Me.I44BruD.DefaultCellStyle = DataGridViewCellStyle39
        Me.I44BruD.HeaderText = "Us. Monto Bruto"
        Me.I44BruD.Name = "I44BruD"
        Me.I44BruD.ReadOnly = True
        Me.I44BruD.Visible = False
        Me.I44BruD.Width = 122
        '
        'I44DctB
        '
        Me.I44DctB.DataPropertyName = "I44DctB"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Format = "N2"
        Me.I44DctB.DefaultCellStyle = DataGridViewCellStyle40
        Me.I44DctB.HeaderText = "Bs. Descuento"
        Me.I44DctB.Name = "I44DctB"
        Me.I44DctB.ReadOnly = True
        Me.I44DctB.ToolTipText = "Descuento 1 y 2"
        Me.I44DctB.Width = 102
        '
        'I44DctD
        '
        Me.I44DctD.DataPropertyName = "I44DctD"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Format = "N2"
        Me.I44DctD.DefaultCellStyle = DataGridViewCellStyle41
        Me.I44DctD.HeaderText = "Us Descuento"
        Me.I44DctD.Name = "I44DctD"
        Me.I44DctD.ReadOnly = True
        Me.I44DctD.ToolTipText = "Descuento 1 y 2"
        Me.I44DctD.Visible = False
        Me.I44DctD.Width = 102
        '
        'I44Imv
        '
        Me.I44Imv.DataPropertyName = "I44Imv"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Format = "N2"
        Me.I44Imv.DefaultCellStyle = DataGridViewCellStyle42
        Me.I44Imv.HeaderText = "Bs. I.V.A."
        Me.I44Imv.Name = "I44Imv"
        Me.I44Imv.ReadOnly = True
        Me.I44Imv.ToolTipText = "Monto de IVA"
        Me.I44Imv.Width = 102
        '
        'I44ImvD
        '
        Me.I44ImvD.DataPropertyName = "I44ImvD"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Format = "N2"
        Me.I44ImvD.DefaultCellStyle = DataGridViewCellStyle43
        Me.I44ImvD.HeaderText = "Us. I.V.A."
        Me.I44ImvD.Name = "I44ImvD"
        Me.I44ImvD.ReadOnly = True
        Me.I44ImvD.ToolTipText = "Monto de IVA"
        Me.I44ImvD.Visible = False
        Me.I44ImvD.Width = 102
        '
        'I44Net
        '
        Me.I44Net.DataPropertyName = "I44Net"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle44.Format = "N2"
        Me.I44Net.DefaultCellStyle = DataGridViewCellStyle44
        Me.I44Net.HeaderText = "Bs. Monto Neto"
        Me.I44Net.Name = "I44Net"
        Me.I44Net.ReadOnly = True
        Me.I44Net.Width = 122
        '
        'I44NetD
        '
        Me.I44NetD.DataPropertyName = "I44NetD"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Format = "N2"
        Me.I44NetD.DefaultCellStyle = DataGridViewCellStyle45
        Me.I44NetD.HeaderText = "Us. Monto Neto"
        Me.I44NetD.Name = "I44NetD"
        Me.I44NetD.ReadOnly = True
        Me.I44NetD.Visible = False
        Me.I44NetD.Width = 122
        '
        'I44Tip
        '
        Me.I44Tip.DataPropertyName = "I44Tip"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.I44Tip.DefaultCellStyle = DataGridViewCellStyle46
        Me.I44Tip.HeaderText = "Tipo"
        Me.I44Tip.Name = "I44Tip"
        Me.I44Tip.ReadOnly = True
        Me.I44Tip.ToolTipText = "Tipo de Producto"
        Me.I44Tip.Visible = False
        Me.I44Tip.Width = 40
        '
        'I44Cod
        '
        Me.I44Cod.DataPropertyName = "I44Cod"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I44Cod.DefaultCellStyle = DataGridViewCellStyle47
        Me.I44Cod.HeaderText = "Prd.Cod"
        Me.I44Cod.Name = "I44Cod"
        Me.I44Cod.ReadOnly = True
        Me.I44Cod.ToolTipText = "Codigo Interno"
        Me.I44Cod.Visible = False
        Me.I44Cod.Width = 60
        '
        'I44Prv
        '
        Me.I44Prv.DataPropertyName = "I44Prv"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Prv.DefaultCellStyle = DataGridViewCellStyle48
        Me.I44Prv.HeaderText = "Prd.Prv"
        Me.I44Prv.Name = "I44Prv"
        Me.I44Prv.ReadOnly = True
        Me.I44Prv.ToolTipText = "Proveedor"
        Me.I44Prv.Visible = False
        Me.I44Prv.Width = 50
        '
        'I44Cpe
        '
        Me.I44Cpe.DataPropertyName = "I44Cpe"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.Format = "N0"
        Me.I44Cpe.DefaultCellStyle = DataGridViewCellStyle49
        Me.I44Cpe.HeaderText = "Cant.Ped."
        Me.I44Cpe.Name = "I44Cpe"
        Me.I44Cpe.ReadOnly = True
        Me.I44Cpe.ToolTipText = "Cantidad Pedida"
        Me.I44Cpe.Visible = False
        Me.I44Cpe.Width = 80
        '
        'I44ImvP
        '
        Me.I44ImvP.DataPropertyName = "I44ImvP"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.Format = "N2"
        Me.I44ImvP.DefaultCellStyle = DataGridViewCellStyle50
        Me.I44ImvP.HeaderText = "%Iva"
        Me.I44ImvP.Name = "I44ImvP"
        Me.I44ImvP.ReadOnly = True
        Me.I44ImvP.Visible = False
        Me.I44ImvP.Width = 40
        '
        'I44Dc2P
        '
        Me.I44Dc2P.DataPropertyName = "I44Dc2P"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.Format = "N2"
        Me.I44Dc2P.DefaultCellStyle = DataGridViewCellStyle51
        Me.I44Dc2P.HeaderText = "Dc2.%"
        Me.I44Dc2P.Name = "I44Dc2P"
        Me.I44Dc2P.ReadOnly = True
        Me.I44Dc2P.Visible = False
        Me.I44Dc2P.Width = 40
        '
        'In4406a
        '
        Me.AcceptButton = Me.BtnSalir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1254, 701)
        Me.Controls.Add(Me.CBPVP)
        Me.Controls.Add(Me.CbUsd)
        Me.Controls.Add(Me.LblNet)
        Me.Controls.Add(Me.LblIva)
        Me.Controls.Add(Me.LblDct)
        Me.Controls.Add(Me.LblBru)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TexDet2)
        Me.Controls.Add(Me.TexDet1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGInv44)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4406a - (Sagu) "
        CType(Me.DGInv44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblCanReg As Label
    Public WithEvents DGInv44 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TexDet1 As RichTextBox
    Friend WithEvents TexDet2 As RichTextBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents LblBru As Label
    Friend WithEvents LblDct As Label
    Friend WithEvents LblIva As Label
    Friend WithEvents LblNet As Label
    Friend WithEvents CbUsd As CheckBox
    Friend WithEvents CBPVP As CheckBox
    Friend WithEvents I44Seq As DataGridViewTextBoxColumn
    Friend WithEvents I44Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I44Inv As DataGridViewTextBoxColumn
    Friend WithEvents I44PVPb As DataGridViewTextBoxColumn
    Friend WithEvents I44PVPd As DataGridViewTextBoxColumn
    Friend WithEvents I44Dc1P As DataGridViewTextBoxColumn
    Friend WithEvents I44Pvp As DataGridViewTextBoxColumn
    Friend WithEvents I44PVU As DataGridViewTextBoxColumn
    Friend WithEvents I44Can As DataGridViewTextBoxColumn
    Friend WithEvents I44Bru As DataGridViewTextBoxColumn
    Friend WithEvents I44BruD As DataGridViewTextBoxColumn
    Friend WithEvents I44DctB As DataGridViewTextBoxColumn
    Friend WithEvents I44DctD As DataGridViewTextBoxColumn
    Friend WithEvents I44Imv As DataGridViewTextBoxColumn
    Friend WithEvents I44ImvD As DataGridViewTextBoxColumn
    Friend WithEvents I44Net As DataGridViewTextBoxColumn
    Friend WithEvents I44NetD As DataGridViewTextBoxColumn
    Friend WithEvents I44Tip As DataGridViewTextBoxColumn
    Friend WithEvents I44Cod As DataGridViewTextBoxColumn
    Friend WithEvents I44Prv As DataGridViewTextBoxColumn
    Friend WithEvents I44Cpe As DataGridViewTextBoxColumn
    Friend WithEvents I44ImvP As DataGridViewTextBoxColumn
    Friend WithEvents I44Dc2P As DataGridViewTextBoxColumn
End Class
