<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4501c1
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4501c1))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCltBus = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboSt1 = New System.Windows.Forms.ComboBox()
        Me.LblCanOrd = New System.Windows.Forms.Label()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DgInv45a = New System.Windows.Forms.DataGridView()
        Me.I45aIde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45aFeh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45aClt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45aOdc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Nam2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bItems = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45aSt1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSep = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnDev = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtAg2 = New System.Windows.Forms.TextBox()
        Me.LblAg2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboTrn = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtVen = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtOdc = New System.Windows.Forms.TextBox()
        Me.BtnNueva = New System.Windows.Forms.Button()
        Me.LblOrden = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtFab = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtCan = New System.Windows.Forms.TextBox()
        Me.BtnPrd = New System.Windows.Forms.Button()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.LblCanLin = New System.Windows.Forms.Label()
        Me.DgInv45b = New System.Windows.Forms.DataGridView()
        Me.I45bSeq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bTip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bCan1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bCan2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bCan3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bCan4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45bNETb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEliB = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv45a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgInv45b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 8)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Separar Mercancia para Clientes Especiales"
        '
        'LblCia
        '
        Me.LblCia.AutoSize = True
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.Color.Black
        Me.LblCia.Location = New System.Drawing.Point(20, 34)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.TabIndex = 1
        Me.LblCia.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cliente:"
        '
        'TxtCltBus
        '
        Me.TxtCltBus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCltBus.Location = New System.Drawing.Point(90, 62)
        Me.TxtCltBus.MaxLength = 7
        Me.TxtCltBus.Name = "TxtCltBus"
        Me.TxtCltBus.Size = New System.Drawing.Size(80, 20)
        Me.TxtCltBus.TabIndex = 3
        Me.TxtCltBus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(190, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Ordenes:"
        '
        'ComboSt1
        '
        Me.ComboSt1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSt1.FormattingEnabled = True
        Me.ComboSt1.Items.AddRange(New Object() {"A-Por Separar", "P-Separadas en Parte", "C-Separadas", "D-Devueltas", "N-Sin Productos"})
        Me.ComboSt1.Location = New System.Drawing.Point(270, 62)
        Me.ComboSt1.Name = "ComboSt1"
        Me.ComboSt1.Size = New System.Drawing.Size(200, 21)
        Me.ComboSt1.TabIndex = 5
        '
        'LblCanOrd
        '
        Me.LblCanOrd.AutoSize = True
        Me.LblCanOrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanOrd.ForeColor = System.Drawing.Color.Black
        Me.LblCanOrd.Location = New System.Drawing.Point(490, 64)
        Me.LblCanOrd.Name = "LblCanOrd"
        Me.LblCanOrd.TabIndex = 6
        Me.LblCanOrd.Text = "Ordenes:"
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(900, 10)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 7
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(985, 10)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 8
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DgInv45a
        '
        Me.DgInv45a.AllowUserToAddRows = False
        Me.DgInv45a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv45a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv45a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv45a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv45a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv45a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45aIde, Me.I45aFeh, Me.I45aClt, Me.C01Nam, Me.I45aOdc, Me.I02Nam2, Me.I05Nom, Me.I45bItems, Me.I45aSt1, Me.BtnVer, Me.BtnSep, Me.BtnDev, Me.BtnEli})
        Me.DgInv45a.Location = New System.Drawing.Point(20, 92)
        Me.DgInv45a.Name = "DgInv45a"
        Me.DgInv45a.ReadOnly = True
        Me.DgInv45a.RowHeadersWidth = 21
        Me.DgInv45a.Size = New System.Drawing.Size(1040, 220)
        Me.DgInv45a.TabIndex = 9
        '
        'I45aIde
        '
        Me.I45aIde.DataPropertyName = "I45aIde"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45aIde.DefaultCellStyle = DataGridViewCellStyle3
        Me.I45aIde.HeaderText = "Orden"
        Me.I45aIde.Name = "I45aIde"
        Me.I45aIde.ReadOnly = True
        Me.I45aIde.Width = 60
        '
        'I45aFeh
        '
        Me.I45aFeh.DataPropertyName = "I45aFeh"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45aFeh.DefaultCellStyle = DataGridViewCellStyle4
        Me.I45aFeh.HeaderText = "Fecha"
        Me.I45aFeh.Name = "I45aFeh"
        Me.I45aFeh.ReadOnly = True
        Me.I45aFeh.Width = 85
        '
        'I45aClt
        '
        Me.I45aClt.DataPropertyName = "I45aClt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45aClt.DefaultCellStyle = DataGridViewCellStyle5
        Me.I45aClt.HeaderText = "Cliente"
        Me.I45aClt.Name = "I45aClt"
        Me.I45aClt.ReadOnly = True
        Me.I45aClt.Width = 60
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I45aOdc
        '
        Me.I45aOdc.DataPropertyName = "I45aOdc"
        Me.I45aOdc.HeaderText = "O.Compra"
        Me.I45aOdc.Name = "I45aOdc"
        Me.I45aOdc.ReadOnly = True
        Me.I45aOdc.Width = 90
        '
        'I02Nam2
        '
        Me.I02Nam2.DataPropertyName = "I02Nam2"
        Me.I02Nam2.HeaderText = "Agencia Cliente"
        Me.I02Nam2.Name = "I02Nam2"
        Me.I02Nam2.ReadOnly = True
        Me.I02Nam2.Width = 120
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.Width = 120
        '
        'I45bItems
        '
        Me.I45bItems.DataPropertyName = "I45bItems"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.I45bItems.DefaultCellStyle = DataGridViewCellStyle6
        Me.I45bItems.HeaderText = "Items"
        Me.I45bItems.Name = "I45bItems"
        Me.I45bItems.ReadOnly = True
        Me.I45bItems.Width = 45
        '
        'I45aSt1
        '
        Me.I45aSt1.DataPropertyName = "I45aSt1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45aSt1.DefaultCellStyle = DataGridViewCellStyle7
        Me.I45aSt1.HeaderText = "St"
        Me.I45aSt1.Name = "I45aSt1"
        Me.I45aSt1.ReadOnly = True
        Me.I45aSt1.Width = 30
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSep
        '
        Me.BtnSep.HeaderText = ""
        Me.BtnSep.Name = "BtnSep"
        Me.BtnSep.ReadOnly = True
        Me.BtnSep.Text = "Separar"
        Me.BtnSep.UseColumnTextForButtonValue = True
        Me.BtnSep.Width = 55
        '
        'BtnDev
        '
        Me.BtnDev.HeaderText = ""
        Me.BtnDev.Name = "BtnDev"
        Me.BtnDev.ReadOnly = True
        Me.BtnDev.Text = "Devolver"
        Me.BtnDev.UseColumnTextForButtonValue = True
        Me.BtnDev.Width = 60
        '
        'BtnEli
        '
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 327)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Nueva Orden - Cliente:"
        '
        'TxtClt
        '
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(190, 325)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(70, 20)
        Me.TxtClt.TabIndex = 11
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnClt
        '
        Me.BtnClt.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClt.ForeColor = System.Drawing.Color.White
        Me.BtnClt.Location = New System.Drawing.Point(265, 322)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClt.Size = New System.Drawing.Size(30, 26)
        Me.BtnClt.TabIndex = 12
        Me.BtnClt.Text = "..."
        Me.BtnClt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnClt.UseVisualStyleBackColor = False
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.White
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.Color.Black
        Me.LblCltNam.Location = New System.Drawing.Point(300, 325)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(260, 22)
        Me.LblCltNam.TabIndex = 13
        Me.LblCltNam.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(570, 327)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Agencia Cliente:"
        '
        'TxtAg2
        '
        Me.TxtAg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAg2.Location = New System.Drawing.Point(690, 325)
        Me.TxtAg2.MaxLength = 3
        Me.TxtAg2.Name = "TxtAg2"
        Me.TxtAg2.Size = New System.Drawing.Size(45, 20)
        Me.TxtAg2.TabIndex = 15
        Me.TxtAg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAg2
        '
        Me.LblAg2.BackColor = System.Drawing.Color.White
        Me.LblAg2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAg2.ForeColor = System.Drawing.Color.Black
        Me.LblAg2.Location = New System.Drawing.Point(740, 325)
        Me.LblAg2.Name = "LblAg2"
        Me.LblAg2.Size = New System.Drawing.Size(160, 22)
        Me.LblAg2.TabIndex = 16
        Me.LblAg2.Text = " "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 357)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Transaccion:"
        '
        'ComboTrn
        '
        Me.ComboTrn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn.FormattingEnabled = True
        Me.ComboTrn.Location = New System.Drawing.Point(120, 355)
        Me.ComboTrn.Name = "ComboTrn"
        Me.ComboTrn.Size = New System.Drawing.Size(260, 21)
        Me.ComboTrn.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(390, 357)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Vend.:"
        '
        'TxtVen
        '
        Me.TxtVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVen.Location = New System.Drawing.Point(440, 355)
        Me.TxtVen.MaxLength = 3
        Me.TxtVen.Name = "TxtVen"
        Me.TxtVen.Size = New System.Drawing.Size(45, 20)
        Me.TxtVen.TabIndex = 20
        Me.TxtVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(495, 357)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Div.:"
        '
        'TxtDiv
        '
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(540, 355)
        Me.TxtDiv.MaxLength = 2
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(40, 20)
        Me.TxtDiv.TabIndex = 22
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(590, 357)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "O.Compra:"
        '
        'TxtOdc
        '
        Me.TxtOdc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOdc.Location = New System.Drawing.Point(670, 355)
        Me.TxtOdc.MaxLength = 15
        Me.TxtOdc.Name = "TxtOdc"
        Me.TxtOdc.Size = New System.Drawing.Size(140, 20)
        Me.TxtOdc.TabIndex = 24
        '
        'BtnNueva
        '
        Me.BtnNueva.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnNueva.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnNueva.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNueva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNueva.ForeColor = System.Drawing.Color.White
        Me.BtnNueva.Location = New System.Drawing.Point(920, 320)
        Me.BtnNueva.Name = "BtnNueva"
        Me.BtnNueva.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNueva.Size = New System.Drawing.Size(75, 60)
        Me.BtnNueva.TabIndex = 25
        Me.BtnNueva.Text = "Nueva"
        Me.BtnNueva.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnNueva.UseVisualStyleBackColor = False
        '
        'LblOrden
        '
        Me.LblOrden.AutoSize = True
        Me.LblOrden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOrden.ForeColor = System.Drawing.Color.Black
        Me.LblOrden.Location = New System.Drawing.Point(20, 392)
        Me.LblOrden.Name = "LblOrden"
        Me.LblOrden.TabIndex = 26
        Me.LblOrden.Text = "Orden:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(150, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 27
        Me.Label9.Text = "Tipo:"
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.Location = New System.Drawing.Point(195, 390)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 20)
        Me.TxtTip.TabIndex = 28
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(245, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "Cod. Fabrica:"
        '
        'TxtFab
        '
        Me.TxtFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFab.Location = New System.Drawing.Point(350, 390)
        Me.TxtFab.MaxLength = 25
        Me.TxtFab.Name = "TxtFab"
        Me.TxtFab.Size = New System.Drawing.Size(180, 20)
        Me.TxtFab.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(540, 392)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Cantidad:"
        '
        'TxtCan
        '
        Me.TxtCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCan.Location = New System.Drawing.Point(620, 390)
        Me.TxtCan.MaxLength = 5
        Me.TxtCan.Name = "TxtCan"
        Me.TxtCan.Size = New System.Drawing.Size(70, 20)
        Me.TxtCan.TabIndex = 32
        Me.TxtCan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnPrd
        '
        Me.BtnPrd.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrd.ForeColor = System.Drawing.Color.White
        Me.BtnPrd.Location = New System.Drawing.Point(700, 385)
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrd.Size = New System.Drawing.Size(75, 30)
        Me.BtnPrd.TabIndex = 33
        Me.BtnPrd.Text = "Buscar"
        Me.BtnPrd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrd.UseVisualStyleBackColor = False
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.Color.White
        Me.BtnAgregar.Location = New System.Drawing.Point(780, 385)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(75, 30)
        Me.BtnAgregar.TabIndex = 34
        Me.BtnAgregar.Text = "Agregar"
        Me.BtnAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'LblCanLin
        '
        Me.LblCanLin.AutoSize = True
        Me.LblCanLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanLin.ForeColor = System.Drawing.Color.Black
        Me.LblCanLin.Location = New System.Drawing.Point(20, 420)
        Me.LblCanLin.Name = "LblCanLin"
        Me.LblCanLin.TabIndex = 35
        Me.LblCanLin.Text = "Items:"
        '
        'DgInv45b
        '
        Me.DgInv45b.AllowUserToAddRows = False
        Me.DgInv45b.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv45b.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DgInv45b.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv45b.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DgInv45b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv45b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45bSeq, Me.I45bTip, Me.I21Fab, Me.I21Nam, Me.I45bCan1, Me.I45bCan2, Me.I45bCan3, Me.I45bCan4, Me.I22Ex1, Me.I45bNETb, Me.BtnEliB})
        Me.DgInv45b.Location = New System.Drawing.Point(20, 440)
        Me.DgInv45b.Name = "DgInv45b"
        Me.DgInv45b.ReadOnly = True
        Me.DgInv45b.RowHeadersWidth = 21
        Me.DgInv45b.Size = New System.Drawing.Size(1040, 230)
        Me.DgInv45b.TabIndex = 36
        '
        'I45bSeq
        '
        Me.I45bSeq.DataPropertyName = "I45bSeq"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45bSeq.DefaultCellStyle = DataGridViewCellStyle10
        Me.I45bSeq.HeaderText = "Seq"
        Me.I45bSeq.Name = "I45bSeq"
        Me.I45bSeq.ReadOnly = True
        Me.I45bSeq.Width = 40
        '
        'I45bTip
        '
        Me.I45bTip.DataPropertyName = "I45bTip"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45bTip.DefaultCellStyle = DataGridViewCellStyle11
        Me.I45bTip.HeaderText = "Tip"
        Me.I45bTip.Name = "I45bTip"
        Me.I45bTip.ReadOnly = True
        Me.I45bTip.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.Width = 140
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I45bCan1
        '
        Me.I45bCan1.DataPropertyName = "I45bCan1"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        Me.I45bCan1.DefaultCellStyle = DataGridViewCellStyle12
        Me.I45bCan1.HeaderText = "Pedido"
        Me.I45bCan1.Name = "I45bCan1"
        Me.I45bCan1.ReadOnly = True
        Me.I45bCan1.Width = 70
        '
        'I45bCan2
        '
        Me.I45bCan2.DataPropertyName = "I45bCan2"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "N0"
        Me.I45bCan2.DefaultCellStyle = DataGridViewCellStyle13
        Me.I45bCan2.HeaderText = "Separado"
        Me.I45bCan2.Name = "I45bCan2"
        Me.I45bCan2.ReadOnly = True
        Me.I45bCan2.Width = 70
        '
        'I45bCan3
        '
        Me.I45bCan3.DataPropertyName = "I45bCan3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N0"
        Me.I45bCan3.DefaultCellStyle = DataGridViewCellStyle14
        Me.I45bCan3.HeaderText = "Devuelto"
        Me.I45bCan3.Name = "I45bCan3"
        Me.I45bCan3.ReadOnly = True
        Me.I45bCan3.Width = 70
        '
        'I45bCan4
        '
        Me.I45bCan4.DataPropertyName = "I45bCan4"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Format = "N0"
        Me.I45bCan4.DefaultCellStyle = DataGridViewCellStyle15
        Me.I45bCan4.HeaderText = "Neto"
        Me.I45bCan4.Name = "I45bCan4"
        Me.I45bCan4.ReadOnly = True
        Me.I45bCan4.Width = 70
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "N0"
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle16
        Me.I22Ex1.HeaderText = "Existencia"
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.Width = 75
        '
        'I45bNETb
        '
        Me.I45bNETb.DataPropertyName = "I45bNETb"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I45bNETb.DefaultCellStyle = DataGridViewCellStyle17
        Me.I45bNETb.HeaderText = "Monto Bs."
        Me.I45bNETb.Name = "I45bNETb"
        Me.I45bNETb.ReadOnly = True
        Me.I45bNETb.Width = 100
        '
        'BtnEliB
        '
        Me.BtnEliB.HeaderText = ""
        Me.BtnEliB.Name = "BtnEliB"
        Me.BtnEliB.ReadOnly = True
        Me.BtnEliB.Text = "Eli."
        Me.BtnEliB.UseColumnTextForButtonValue = True
        Me.BtnEliB.Width = 40
        '
        'In4501c1
        '
        Me.AcceptButton = Me.BtnAgregar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1080, 690)
        Me.Controls.Add(Me.DgInv45b)
        Me.Controls.Add(Me.LblCanLin)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnPrd)
        Me.Controls.Add(Me.TxtCan)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtFab)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblOrden)
        Me.Controls.Add(Me.BtnNueva)
        Me.Controls.Add(Me.TxtOdc)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtVen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboTrn)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblAg2)
        Me.Controls.Add(Me.TxtAg2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DgInv45a)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.LblCanOrd)
        Me.Controls.Add(Me.ComboSt1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCltBus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4501c1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4501c1"
        CType(Me.DgInv45a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgInv45b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCltBus As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboSt1 As System.Windows.Forms.ComboBox
    Friend WithEvents LblCanOrd As System.Windows.Forms.Label
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DgInv45a As System.Windows.Forms.DataGridView
    Friend WithEvents I45aIde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45aFeh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45aClt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45aOdc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Nam2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bItems As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45aSt1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSep As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnDev As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents BtnClt As System.Windows.Forms.Button
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtAg2 As System.Windows.Forms.TextBox
    Friend WithEvents LblAg2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboTrn As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtVen As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtDiv As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtOdc As System.Windows.Forms.TextBox
    Friend WithEvents BtnNueva As System.Windows.Forms.Button
    Friend WithEvents LblOrden As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtFab As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtCan As System.Windows.Forms.TextBox
    Friend WithEvents BtnPrd As System.Windows.Forms.Button
    Friend WithEvents BtnAgregar As System.Windows.Forms.Button
    Friend WithEvents LblCanLin As System.Windows.Forms.Label
    Friend WithEvents DgInv45b As System.Windows.Forms.DataGridView
    Friend WithEvents I45bSeq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bCan1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bCan2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bCan3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bCan4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I45bNETb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEliB As System.Windows.Forms.DataGridViewButtonColumn
End Class
