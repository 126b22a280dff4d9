<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4601a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4601a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAgeSol = New System.Windows.Forms.TextBox()
        Me.LblAgeSol = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtAgeEnv = New System.Windows.Forms.TextBox()
        Me.LblAgeEnv = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtTx3a = New System.Windows.Forms.TextBox()
        Me.TxtTx3b = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtFab = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCan = New System.Windows.Forms.TextBox()
        Me.BtnPrd = New System.Windows.Forms.Button()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DgInv46 = New System.Windows.Forms.DataGridView()
        Me.I46Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 10)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Nueva Solicitud de Transferencia entre Agencias"
        '
        'LblCia
        '
        Me.LblCia.AutoSize = True
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.Color.Black
        Me.LblCia.Location = New System.Drawing.Point(20, 36)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.TabIndex = 1
        Me.LblCia.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Agencia que Solicita:"
        '
        'TxtAgeSol
        '
        Me.TxtAgeSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeSol.Location = New System.Drawing.Point(200, 65)
        Me.TxtAgeSol.MaxLength = 3
        Me.TxtAgeSol.Name = "TxtAgeSol"
        Me.TxtAgeSol.Size = New System.Drawing.Size(45, 20)
        Me.TxtAgeSol.TabIndex = 3
        Me.TxtAgeSol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeSol
        '
        Me.LblAgeSol.BackColor = System.Drawing.Color.White
        Me.LblAgeSol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeSol.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeSol.ForeColor = System.Drawing.Color.Black
        Me.LblAgeSol.Location = New System.Drawing.Point(255, 65)
        Me.LblAgeSol.Name = "LblAgeSol"
        Me.LblAgeSol.Size = New System.Drawing.Size(250, 22)
        Me.LblAgeSol.TabIndex = 4
        Me.LblAgeSol.Text = " "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Agencia que Envia:"
        '
        'TxtAgeEnv
        '
        Me.TxtAgeEnv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeEnv.Location = New System.Drawing.Point(200, 95)
        Me.TxtAgeEnv.MaxLength = 3
        Me.TxtAgeEnv.Name = "TxtAgeEnv"
        Me.TxtAgeEnv.Size = New System.Drawing.Size(45, 20)
        Me.TxtAgeEnv.TabIndex = 6
        Me.TxtAgeEnv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeEnv
        '
        Me.LblAgeEnv.BackColor = System.Drawing.Color.White
        Me.LblAgeEnv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeEnv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeEnv.ForeColor = System.Drawing.Color.Black
        Me.LblAgeEnv.Location = New System.Drawing.Point(255, 95)
        Me.LblAgeEnv.Name = "LblAgeEnv"
        Me.LblAgeEnv.Size = New System.Drawing.Size(250, 22)
        Me.LblAgeEnv.TabIndex = 7
        Me.LblAgeEnv.Text = " "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Division:"
        '
        'TxtDiv
        '
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(200, 125)
        Me.TxtDiv.MaxLength = 2
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(45, 20)
        Me.TxtDiv.TabIndex = 9
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(270, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Cliente:"
        '
        'TxtClt
        '
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(340, 125)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(80, 20)
        Me.TxtClt.TabIndex = 11
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.White
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.Color.Black
        Me.LblCltNam.Location = New System.Drawing.Point(430, 125)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(300, 22)
        Me.LblCltNam.TabIndex = 12
        Me.LblCltNam.Text = " "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Observaciones:"
        '
        'TxtTx3a
        '
        Me.TxtTx3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTx3a.Location = New System.Drawing.Point(200, 155)
        Me.TxtTx3a.MaxLength = 80
        Me.TxtTx3a.Name = "TxtTx3a"
        Me.TxtTx3a.Size = New System.Drawing.Size(530, 20)
        Me.TxtTx3a.TabIndex = 14
        '
        'TxtTx3b
        '
        Me.TxtTx3b.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTx3b.Location = New System.Drawing.Point(200, 180)
        Me.TxtTx3b.MaxLength = 80
        Me.TxtTx3b.Name = "TxtTx3b"
        Me.TxtTx3b.Size = New System.Drawing.Size(530, 20)
        Me.TxtTx3b.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Tipo:"
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.Location = New System.Drawing.Point(70, 220)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 20)
        Me.TxtTip.TabIndex = 17
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(125, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Cod. Fabrica:"
        '
        'TxtFab
        '
        Me.TxtFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFab.Location = New System.Drawing.Point(240, 220)
        Me.TxtFab.MaxLength = 25
        Me.TxtFab.Name = "TxtFab"
        Me.TxtFab.Size = New System.Drawing.Size(180, 20)
        Me.TxtFab.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(435, 222)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Cantidad:"
        '
        'TxtCan
        '
        Me.TxtCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCan.Location = New System.Drawing.Point(520, 220)
        Me.TxtCan.MaxLength = 4
        Me.TxtCan.Name = "TxtCan"
        Me.TxtCan.Size = New System.Drawing.Size(70, 20)
        Me.TxtCan.TabIndex = 21
        Me.TxtCan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnPrd
        '
        Me.BtnPrd.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnPrd.BackgroundImage = My.Resources.Resources.Search
        Me.BtnPrd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrd.ForeColor = System.Drawing.Color.White
        Me.BtnPrd.Location = New System.Drawing.Point(600, 205)
        Me.BtnPrd.Name = "BtnPrd"
        Me.BtnPrd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrd.Size = New System.Drawing.Size(75, 45)
        Me.BtnPrd.TabIndex = 22
        Me.BtnPrd.Text = "Buscar"
        Me.BtnPrd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrd.UseVisualStyleBackColor = False
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnAgregar.BackgroundImage = My.Resources.Resources.Forward
        Me.BtnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.Color.White
        Me.BtnAgregar.Location = New System.Drawing.Point(680, 205)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(75, 45)
        Me.BtnAgregar.TabIndex = 23
        Me.BtnAgregar.Text = "Agregar"
        Me.BtnAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.Color.White
        Me.BtnGrabar.Location = New System.Drawing.Point(800, 60)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGrabar.Size = New System.Drawing.Size(75, 60)
        Me.BtnGrabar.TabIndex = 24
        Me.BtnGrabar.Text = ""
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(800, 130)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 262)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 26
        Me.LblCanReg.Text = "Items:"
        '
        'DgInv46
        '
        Me.DgInv46.AllowUserToAddRows = False
        Me.DgInv46.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv46.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv46.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv46.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv46.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv46.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I46Tip, Me.I46Fab, Me.I21Nam, Me.I46Cod, Me.I46Prv, Me.I22Ex1, Me.I46Can, Me.BtnEli})
        Me.DgInv46.Location = New System.Drawing.Point(20, 285)
        Me.DgInv46.Name = "DgInv46"
        Me.DgInv46.ReadOnly = True
        Me.DgInv46.RowHeadersWidth = 21
        Me.DgInv46.Size = New System.Drawing.Size(860, 330)
        Me.DgInv46.TabIndex = 27
        '
        'I46Tip
        '
        Me.I46Tip.DataPropertyName = "I46Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.I46Tip.HeaderText = "Tip"
        Me.I46Tip.Name = "I46Tip"
        Me.I46Tip.ReadOnly = True
        Me.I46Tip.Width = 40
        '
        'I46Fab
        '
        Me.I46Fab.DataPropertyName = "I46Fab"
        Me.I46Fab.HeaderText = "Cod. Fabrica"
        Me.I46Fab.Name = "I46Fab"
        Me.I46Fab.ReadOnly = True
        Me.I46Fab.Width = 140
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I46Cod
        '
        Me.I46Cod.DataPropertyName = "I46Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.I46Cod.HeaderText = "Cod."
        Me.I46Cod.Name = "I46Cod"
        Me.I46Cod.ReadOnly = True
        Me.I46Cod.Width = 70
        '
        'I46Prv
        '
        Me.I46Prv.DataPropertyName = "I46Prv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Prv.DefaultCellStyle = DataGridViewCellStyle5
        Me.I46Prv.HeaderText = "Prv."
        Me.I46Prv.Name = "I46Prv"
        Me.I46Prv.ReadOnly = True
        Me.I46Prv.Width = 60
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle6
        Me.I22Ex1.HeaderText = "Exi. Envia"
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.Width = 80
        '
        'I46Can
        '
        Me.I46Can.DataPropertyName = "I46Can"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        Me.I46Can.DefaultCellStyle = DataGridViewCellStyle7
        Me.I46Can.HeaderText = "Solicitado"
        Me.I46Can.Name = "I46Can"
        Me.I46Can.ReadOnly = True
        Me.I46Can.Width = 80
        '
        'BtnEli
        '
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 45
        '
        'In4601a
        '
        Me.AcceptButton = Me.BtnAgregar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(900, 630)
        Me.Controls.Add(Me.DgInv46)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnPrd)
        Me.Controls.Add(Me.TxtCan)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtFab)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtTx3b)
        Me.Controls.Add(Me.TxtTx3a)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblAgeEnv)
        Me.Controls.Add(Me.TxtAgeEnv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblAgeSol)
        Me.Controls.Add(Me.TxtAgeSol)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4601a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4601a"
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAgeSol As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeSol As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtAgeEnv As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeEnv As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtDiv As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtTx3a As System.Windows.Forms.TextBox
    Friend WithEvents TxtTx3b As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtFab As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCan As System.Windows.Forms.TextBox
    Friend WithEvents BtnPrd As System.Windows.Forms.Button
    Friend WithEvents BtnAgregar As System.Windows.Forms.Button
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents DgInv46 As System.Windows.Forms.DataGridView
    Friend WithEvents I46Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
End Class
