<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN4806a
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4806a))
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DGInv48 = New System.Windows.Forms.DataGridView()
        Me.I48Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Pvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I48Inp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.CheckUs = New System.Windows.Forms.CheckBox()
        Me.LblTotNet = New System.Windows.Forms.Label()
        Me.LblTotIva = New System.Windows.Forms.Label()
        Me.LblTotBru = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblVen = New System.Windows.Forms.Label()
        Me.LblVta = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblFehVcm = New System.Windows.Forms.Label()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.LblFehEmi = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblCtt = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblNota = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.DGInv48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(1107, 662)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(57, 16)
        Me.LblCanReg.TabIndex = 333
        Me.LblCanReg.Text = "Registros: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGInv48
        '
        Me.DGInv48.AllowUserToAddRows = False
        Me.DGInv48.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGInv48.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGInv48.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DGInv48.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv48.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv48.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv48.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I48Fab, Me.I48Nam, Me.I48Pvp, Me.I48Can, Me.I48Sub, Me.I48Imv, Me.I48Net, Me.I48Tip, Me.I48Cod, Me.I48Prv, Me.I48Inp})
        Me.DGInv48.Location = New System.Drawing.Point(40, 220)
        Me.DGInv48.Name = "DGInv48"
        Me.DGInv48.ReadOnly = True
        Me.DGInv48.RowHeadersWidth = 21
        Me.DGInv48.Size = New System.Drawing.Size(1150, 438)
        Me.DGInv48.TabIndex = 318
        '
        'I48Fab
        '
        Me.I48Fab.DataPropertyName = "I48Fab"
        Me.I48Fab.HeaderText = "Cod.Fabrica"
        Me.I48Fab.Name = "I48Fab"
        Me.I48Fab.ReadOnly = True
        '
        'I48Nam
        '
        Me.I48Nam.DataPropertyName = "I48Nam"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I48Nam.DefaultCellStyle = DataGridViewCellStyle3
        Me.I48Nam.HeaderText = "DESCRIPCION"
        Me.I48Nam.Name = "I48Nam"
        Me.I48Nam.ReadOnly = True
        Me.I48Nam.ToolTipText = "Descripcion del Producto"
        Me.I48Nam.Width = 420
        '
        'I48Pvp
        '
        Me.I48Pvp.DataPropertyName = "I48Pvp"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.I48Pvp.DefaultCellStyle = DataGridViewCellStyle4
        Me.I48Pvp.HeaderText = "Precio"
        Me.I48Pvp.Name = "I48Pvp"
        Me.I48Pvp.ReadOnly = True
        '
        'I48Can
        '
        Me.I48Can.DataPropertyName = "I48Can"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.I48Can.DefaultCellStyle = DataGridViewCellStyle5
        Me.I48Can.HeaderText = "Cantidad"
        Me.I48Can.Name = "I48Can"
        Me.I48Can.ReadOnly = True
        Me.I48Can.Width = 60
        '
        'I48Sub
        '
        Me.I48Sub.DataPropertyName = "I48Sub"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.I48Sub.DefaultCellStyle = DataGridViewCellStyle6
        Me.I48Sub.HeaderText = "Monto Bruto"
        Me.I48Sub.Name = "I48Sub"
        Me.I48Sub.ReadOnly = True
        Me.I48Sub.Width = 130
        '
        'I48Imv
        '
        Me.I48Imv.DataPropertyName = "I48Imv"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I48Imv.DefaultCellStyle = DataGridViewCellStyle7
        Me.I48Imv.HeaderText = "I.V.A."
        Me.I48Imv.Name = "I48Imv"
        Me.I48Imv.ReadOnly = True
        Me.I48Imv.Width = 110
        '
        'I48Net
        '
        Me.I48Net.DataPropertyName = "I48Net"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.Format = "N2"
        Me.I48Net.DefaultCellStyle = DataGridViewCellStyle8
        Me.I48Net.HeaderText = "Monto Neto"
        Me.I48Net.Name = "I48Net"
        Me.I48Net.ReadOnly = True
        Me.I48Net.Width = 140
        '
        'I48Tip
        '
        Me.I48Tip.DataPropertyName = "I48Tip"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.I48Tip.DefaultCellStyle = DataGridViewCellStyle9
        Me.I48Tip.HeaderText = "Tipo"
        Me.I48Tip.Name = "I48Tip"
        Me.I48Tip.ReadOnly = True
        Me.I48Tip.Visible = False
        Me.I48Tip.Width = 40
        '
        'I48Cod
        '
        Me.I48Cod.DataPropertyName = "I48Cod"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I48Cod.DefaultCellStyle = DataGridViewCellStyle10
        Me.I48Cod.HeaderText = "Prd.Cod"
        Me.I48Cod.Name = "I48Cod"
        Me.I48Cod.ReadOnly = True
        Me.I48Cod.Visible = False
        Me.I48Cod.Width = 60
        '
        'I48Prv
        '
        Me.I48Prv.DataPropertyName = "I48Prv"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I48Prv.DefaultCellStyle = DataGridViewCellStyle11
        Me.I48Prv.HeaderText = "Prd.Prv"
        Me.I48Prv.Name = "I48Prv"
        Me.I48Prv.ReadOnly = True
        Me.I48Prv.Visible = False
        Me.I48Prv.Width = 50
        '
        'I48Inp
        '
        Me.I48Inp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I48Inp.DataPropertyName = "I48Inp"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I48Inp.DefaultCellStyle = DataGridViewCellStyle12
        Me.I48Inp.HeaderText = "Orden"
        Me.I48Inp.Name = "I48Inp"
        Me.I48Inp.ReadOnly = True
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1072, 28)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 50)
        Me.BtnSalir.TabIndex = 320
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(45, 28)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(809, 50)
        Me.LblTit.TabIndex = 326
        Me.LblTit.Text = "COTIZACION PARA LA VENTA DE PRODUCTOS Y/O SERVICIOS"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnPrint.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(873, 28)
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(90, 50)
        Me.BtnPrint.TabIndex = 347
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'CheckUs
        '
        Me.CheckUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckUs.AutoSize = True
        Me.CheckUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckUs.Location = New System.Drawing.Point(63, 197)
        Me.CheckUs.Name = "CheckUs"
        Me.CheckUs.Size = New System.Drawing.Size(76, 19)
        Me.CheckUs.TabIndex = 348
        Me.CheckUs.Text = "Ver Us$"
        Me.CheckUs.UseVisualStyleBackColor = True
        '
        'LblTotNet
        '
        Me.LblTotNet.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotNet.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTotNet.Location = New System.Drawing.Point(982, 197)
        Me.LblTotNet.Name = "LblTotNet"
        Me.LblTotNet.Size = New System.Drawing.Size(140, 20)
        Me.LblTotNet.TabIndex = 349
        Me.LblTotNet.Text = "Neto"
        Me.LblTotNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotIva
        '
        Me.LblTotIva.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotIva.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTotIva.Location = New System.Drawing.Point(871, 197)
        Me.LblTotIva.Name = "LblTotIva"
        Me.LblTotIva.Size = New System.Drawing.Size(109, 20)
        Me.LblTotIva.TabIndex = 350
        Me.LblTotIva.Text = "IVA"
        Me.LblTotIva.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTotBru
        '
        Me.LblTotBru.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotBru.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTotBru.Location = New System.Drawing.Point(739, 197)
        Me.LblTotBru.Name = "LblTotBru"
        Me.LblTotBru.Size = New System.Drawing.Size(130, 20)
        Me.LblTotBru.TabIndex = 351
        Me.LblTotBru.Text = "Bruto"
        Me.LblTotBru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEnter.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(974, 28)
        Me.BtnEnter.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(90, 50)
        Me.BtnEnter.TabIndex = 352
        Me.BtnEnter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblVen)
        Me.Panel1.Controls.Add(Me.LblVta)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.LblFehVcm)
        Me.Panel1.Controls.Add(Me.LblDiv)
        Me.Panel1.Controls.Add(Me.LblFehEmi)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.LblDoc)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblAge)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(45, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(570, 110)
        Me.Panel1.TabIndex = 353
        '
        'LblVen
        '
        Me.LblVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVen.Location = New System.Drawing.Point(108, 84)
        Me.LblVen.Name = "LblVen"
        Me.LblVen.Size = New System.Drawing.Size(400, 22)
        Me.LblVen.TabIndex = 5
        Me.LblVen.Text = "Nombre del Vendedor"
        Me.LblVen.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblVta
        '
        Me.LblVta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVta.Location = New System.Drawing.Point(373, 33)
        Me.LblVta.Name = "LblVta"
        Me.LblVta.Size = New System.Drawing.Size(165, 22)
        Me.LblVta.TabIndex = 354
        Me.LblVta.Text = "Operacion"
        Me.LblVta.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Vendedor"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFehVcm
        '
        Me.LblFehVcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehVcm.Location = New System.Drawing.Point(372, 59)
        Me.LblFehVcm.Name = "LblFehVcm"
        Me.LblFehVcm.Size = New System.Drawing.Size(165, 22)
        Me.LblFehVcm.TabIndex = 7
        Me.LblFehVcm.Text = "Validez: "
        Me.LblFehVcm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDiv
        '
        Me.LblDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.Location = New System.Drawing.Point(373, 7)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(165, 22)
        Me.LblDiv.TabIndex = 6
        Me.LblDiv.Text = "Division: "
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFehEmi
        '
        Me.LblFehEmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehEmi.Location = New System.Drawing.Point(108, 59)
        Me.LblFehEmi.Name = "LblFehEmi"
        Me.LblFehEmi.Size = New System.Drawing.Size(230, 22)
        Me.LblFehEmi.TabIndex = 5
        Me.LblFehEmi.Text = "DD-MMM-AAAA"
        Me.LblFehEmi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 22)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Fecha: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDoc
        '
        Me.LblDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.Location = New System.Drawing.Point(108, 33)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(230, 22)
        Me.LblDoc.TabIndex = 3
        Me.LblDoc.Text = "Numero del Documento"
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 22)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Documento: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAge
        '
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.Location = New System.Drawing.Point(108, 7)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(230, 22)
        Me.LblAge.TabIndex = 1
        Me.LblAge.Text = "Nombre de la Agencia"
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Agencia: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.LblCtt)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.LblNota)
        Me.Panel2.Controls.Add(Me.LblClt)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(619, 81)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(570, 110)
        Me.Panel2.TabIndex = 354
        '
        'LblCtt
        '
        Me.LblCtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCtt.Location = New System.Drawing.Point(115, 33)
        Me.LblCtt.Name = "LblCtt"
        Me.LblCtt.Size = New System.Drawing.Size(420, 22)
        Me.LblCtt.TabIndex = 8
        Me.LblCtt.Text = "Nombre del Cliente"
        Me.LblCtt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 22)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Nota:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNota
        '
        Me.LblNota.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNota.Location = New System.Drawing.Point(115, 62)
        Me.LblNota.Name = "LblNota"
        Me.LblNota.Size = New System.Drawing.Size(420, 40)
        Me.LblNota.TabIndex = 6
        Me.LblNota.Text = "Nota"
        '
        'LblClt
        '
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.Location = New System.Drawing.Point(115, 7)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(420, 22)
        Me.LblClt.TabIndex = 3
        Me.LblClt.Text = "Nombre del Cliente"
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Cliente: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IN4806a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1224, 691)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.LblTotBru)
        Me.Controls.Add(Me.LblTotIva)
        Me.Controls.Add(Me.LblTotNet)
        Me.Controls.Add(Me.CheckUs)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGInv48)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4806a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4806a"
        CType(Me.DGInv48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblCanReg As Label
    Public WithEvents DGInv48 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnPrint As Button
    Friend WithEvents CheckUs As CheckBox
    Friend WithEvents LblTotNet As Label
    Friend WithEvents LblTotIva As Label
    Friend WithEvents LblTotBru As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents LblAge As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblDiv As Label
    Friend WithEvents LblFehEmi As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents LblDoc As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblFehVcm As Label
    Friend WithEvents LblVta As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblVen As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents LblClt As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LblNota As Label
    Friend WithEvents LblCtt As Label
    Friend WithEvents I48Fab As DataGridViewTextBoxColumn
    Friend WithEvents I48Nam As DataGridViewTextBoxColumn
    Friend WithEvents I48Pvp As DataGridViewTextBoxColumn
    Friend WithEvents I48Can As DataGridViewTextBoxColumn
    Friend WithEvents I48Sub As DataGridViewTextBoxColumn
    Friend WithEvents I48Imv As DataGridViewTextBoxColumn
    Friend WithEvents I48Net As DataGridViewTextBoxColumn
    Friend WithEvents I48Tip As DataGridViewTextBoxColumn
    Friend WithEvents I48Cod As DataGridViewTextBoxColumn
    Friend WithEvents I48Prv As DataGridViewTextBoxColumn
    Friend WithEvents I48Inp As DataGridViewTextBoxColumn
End Class
