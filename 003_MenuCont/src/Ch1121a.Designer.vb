<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1121a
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtTotDebe = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtTotHaber = New System.Windows.Forms.TextBox()
        Me.TxtSalActual = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.DgCon11 = New System.Windows.Forms.DataGridView()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tCtal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tNro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tEjr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tPdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tDeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tHab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C1tSaldo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtEjr = New System.Windows.Forms.TextBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BoxNivel = New System.Windows.Forms.ComboBox()
        Me.BoxPdoD = New System.Windows.Forms.ComboBox()
        Me.BoxPdoH = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtCuentaD = New System.Windows.Forms.TextBox()
        Me.TxtC03Top = New System.Windows.Forms.TextBox()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.TxtCuentaH = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnCuenta2 = New System.Windows.Forms.Button()
        Me.BtnCuenta1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        CType(Me.DgCon11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TxtTotDebe)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TxtTotHaber)
        Me.Panel1.Controls.Add(Me.TxtSalActual)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Location = New System.Drawing.Point(842, 43)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 106)
        Me.Panel1.TabIndex = 349
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(10, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(234, 21)
        Me.TextBox1.TabIndex = 356
        Me.TextBox1.Text = "Suma de lo Mostrado"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(10, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 18)
        Me.Label12.TabIndex = 325
        Me.Label12.Text = "Haber:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(10, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 18)
        Me.Label13.TabIndex = 326
        Me.Label13.Text = "Saldo:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTotDebe
        '
        Me.TxtTotDebe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotDebe.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotDebe.Location = New System.Drawing.Point(100, 27)
        Me.TxtTotDebe.Name = "TxtTotDebe"
        Me.TxtTotDebe.ReadOnly = True
        Me.TxtTotDebe.Size = New System.Drawing.Size(143, 20)
        Me.TxtTotDebe.TabIndex = 314
        Me.TxtTotDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(10, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 18)
        Me.Label10.TabIndex = 324
        Me.Label10.Text = "Debe:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTotHaber
        '
        Me.TxtTotHaber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotHaber.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotHaber.Location = New System.Drawing.Point(100, 47)
        Me.TxtTotHaber.Name = "TxtTotHaber"
        Me.TxtTotHaber.ReadOnly = True
        Me.TxtTotHaber.Size = New System.Drawing.Size(143, 20)
        Me.TxtTotHaber.TabIndex = 315
        Me.TxtTotHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSalActual
        '
        Me.TxtSalActual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalActual.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtSalActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalActual.Location = New System.Drawing.Point(100, 67)
        Me.TxtSalActual.Name = "TxtSalActual"
        Me.TxtSalActual.ReadOnly = True
        Me.TxtSalActual.Size = New System.Drawing.Size(143, 20)
        Me.TxtSalActual.TabIndex = 323
        Me.TxtSalActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Brown
        Me.LblCanReg.Location = New System.Drawing.Point(8, 88)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(155, 13)
        Me.LblCanReg.TabIndex = 345
        Me.LblCanReg.Text = "Registros Seleccionados: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(434, 0)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(100, 28)
        Me.BtnExcel.TabIndex = 334
        Me.BtnExcel.Text = "&Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'DgCon11
        '
        Me.DgCon11.AllowUserToAddRows = False
        Me.DgCon11.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCon11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon11.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C03Nom, Me.C1tCtal, Me.C03Top, Me.C1tNro, Me.C1tEjr, Me.C1tPdo, Me.C1tDeb, Me.C1tHab, Me.C1tSaldo, Me.BtnVer})
        Me.DgCon11.Location = New System.Drawing.Point(27, 152)
        Me.DgCon11.Name = "DgCon11"
        Me.DgCon11.ReadOnly = True
        Me.DgCon11.RowHeadersWidth = 21
        Me.DgCon11.Size = New System.Drawing.Size(1082, 508)
        Me.DgCon11.TabIndex = 21
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Width = 120
        '
        'C03Nom
        '
        Me.C03Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre de la Cuenta"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        '
        'C1tCtal
        '
        Me.C1tCtal.DataPropertyName = "C1tCtal"
        Me.C1tCtal.HeaderText = "Cuenta Numerica"
        Me.C1tCtal.Name = "C1tCtal"
        Me.C1tCtal.ReadOnly = True
        Me.C1tCtal.Visible = False
        '
        'C03Top
        '
        Me.C03Top.DataPropertyName = "C03Top"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Top.DefaultCellStyle = DataGridViewCellStyle3
        Me.C03Top.HeaderText = "T/M"
        Me.C03Top.Name = "C03Top"
        Me.C03Top.ReadOnly = True
        Me.C03Top.ToolTipText = "T:Titulo, M:Mov.Contable"
        Me.C03Top.Width = 30
        '
        'C1tNro
        '
        Me.C1tNro.DataPropertyName = "C1tNro"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C1tNro.DefaultCellStyle = DataGridViewCellStyle4
        Me.C1tNro.HeaderText = "Nivel"
        Me.C1tNro.Name = "C1tNro"
        Me.C1tNro.ReadOnly = True
        Me.C1tNro.ToolTipText = "Nivel del Total"
        Me.C1tNro.Width = 40
        '
        'C1tEjr
        '
        Me.C1tEjr.DataPropertyName = "C1tEjr"
        Me.C1tEjr.HeaderText = "Ejercicio"
        Me.C1tEjr.Name = "C1tEjr"
        Me.C1tEjr.ReadOnly = True
        Me.C1tEjr.Visible = False
        '
        'C1tPdo
        '
        Me.C1tPdo.DataPropertyName = "C1tPdo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C1tPdo.DefaultCellStyle = DataGridViewCellStyle5
        Me.C1tPdo.HeaderText = "Periodo"
        Me.C1tPdo.Name = "C1tPdo"
        Me.C1tPdo.ReadOnly = True
        Me.C1tPdo.ToolTipText = "Numero del Periodo Contable"
        Me.C1tPdo.Width = 50
        '
        'C1tDeb
        '
        Me.C1tDeb.DataPropertyName = "C1tDeb"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.Format = "N2"
        Me.C1tDeb.DefaultCellStyle = DataGridViewCellStyle6
        Me.C1tDeb.HeaderText = "Monto DEBE"
        Me.C1tDeb.Name = "C1tDeb"
        Me.C1tDeb.ReadOnly = True
        Me.C1tDeb.Width = 140
        '
        'C1tHab
        '
        Me.C1tHab.DataPropertyName = "C1tHab"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.Format = "N2"
        Me.C1tHab.DefaultCellStyle = DataGridViewCellStyle7
        Me.C1tHab.HeaderText = "Monto HABER"
        Me.C1tHab.Name = "C1tHab"
        Me.C1tHab.ReadOnly = True
        Me.C1tHab.Width = 140
        '
        'C1tSaldo
        '
        Me.C1tSaldo.DataPropertyName = "C1tSaldo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.C1tSaldo.DefaultCellStyle = DataGridViewCellStyle8
        Me.C1tSaldo.HeaderText = "SALDO"
        Me.C1tSaldo.Name = "C1tSaldo"
        Me.C1tSaldo.ReadOnly = True
        Me.C1tSaldo.Width = 140
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Cuentas "
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(736, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 15)
        Me.Label9.TabIndex = 344
        Me.Label9.Text = "Hasta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(566, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(113, 15)
        Me.Label7.TabIndex = 343
        Me.Label7.Text = "Periodo Desde:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(46, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 21)
        Me.Label8.TabIndex = 342
        Me.Label8.Text = "2.Cuenta Desde :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtEjr
        '
        Me.TxtEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEjr.Location = New System.Drawing.Point(786, 77)
        Me.TxtEjr.MaxLength = 4
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.Size = New System.Drawing.Size(50, 21)
        Me.TxtEjr.TabIndex = 4
        Me.TxtEjr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(42, 75)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(359, 21)
        Me.LblCia.TabIndex = 340
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(42, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(794, 30)
        Me.Label3.TabIndex = 348
        Me.Label3.Text = "Saldo de Cuentas a Todos sus Niveles de Totales"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(544, 0)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(100, 28)
        Me.BtnBuscar.TabIndex = 335
        Me.BtnBuscar.Text = "&Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(654, 0)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 28)
        Me.BtnSalir.TabIndex = 338
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BoxNivel
        '
        Me.BoxNivel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxNivel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BoxNivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxNivel.FormattingEnabled = True
        Me.BoxNivel.Items.AddRange(New Object() {"1.                               ", "2.2.                            ", "3.3.33.                       ", "4.4.44.44                   ", "5.5.55.55.555            ", "6.6.66.66.666.66       ", "7.7.77.77.777.77.77"})
        Me.BoxNivel.Location = New System.Drawing.Point(683, 125)
        Me.BoxNivel.Name = "BoxNivel"
        Me.BoxNivel.Size = New System.Drawing.Size(153, 21)
        Me.BoxNivel.TabIndex = 11
        '
        'BoxPdoD
        '
        Me.BoxPdoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxPdoD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxPdoD.FormattingEnabled = True
        Me.BoxPdoD.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.BoxPdoD.Location = New System.Drawing.Point(683, 100)
        Me.BoxPdoD.Margin = New System.Windows.Forms.Padding(2)
        Me.BoxPdoD.Name = "BoxPdoD"
        Me.BoxPdoD.Size = New System.Drawing.Size(50, 21)
        Me.BoxPdoD.TabIndex = 5
        '
        'BoxPdoH
        '
        Me.BoxPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxPdoH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxPdoH.FormattingEnabled = True
        Me.BoxPdoH.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.BoxPdoH.Location = New System.Drawing.Point(786, 100)
        Me.BoxPdoH.Margin = New System.Windows.Forms.Padding(2)
        Me.BoxPdoH.Name = "BoxPdoH"
        Me.BoxPdoH.Size = New System.Drawing.Size(50, 21)
        Me.BoxPdoH.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(46, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(121, 21)
        Me.Label4.TabIndex = 354
        Me.Label4.Text = "3.Cuenta Hasta:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCuentaD
        '
        Me.TxtCuentaD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCuentaD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCuentaD.Location = New System.Drawing.Point(173, 102)
        Me.TxtCuentaD.MaxLength = 13
        Me.TxtCuentaD.Name = "TxtCuentaD"
        Me.TxtCuentaD.Size = New System.Drawing.Size(174, 21)
        Me.TxtCuentaD.TabIndex = 1
        Me.TxtCuentaD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC03Top
        '
        Me.TxtC03Top.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC03Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC03Top.Location = New System.Drawing.Point(627, 125)
        Me.TxtC03Top.MaxLength = 1
        Me.TxtC03Top.Name = "TxtC03Top"
        Me.TxtC03Top.ReadOnly = True
        Me.TxtC03Top.Size = New System.Drawing.Size(50, 21)
        Me.TxtC03Top.TabIndex = 8
        Me.TxtC03Top.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(324, 0)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(100, 28)
        Me.BtnImprimir.TabIndex = 356
        Me.BtnImprimir.Text = "&Imprimir"
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'TxtCuentaH
        '
        Me.TxtCuentaH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCuentaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCuentaH.Location = New System.Drawing.Point(173, 127)
        Me.TxtCuentaH.MaxLength = 13
        Me.TxtCuentaH.Name = "TxtCuentaH"
        Me.TxtCuentaH.Size = New System.Drawing.Size(174, 21)
        Me.TxtCuentaH.TabIndex = 2
        Me.TxtCuentaH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(580, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 358
        Me.Label1.Text = "Nivel:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(704, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(78, 15)
        Me.Label5.TabIndex = 359
        Me.Label5.Text = "Ejercicio:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnCuenta2
        '
        Me.BtnCuenta2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCuenta2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnCuenta2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCuenta2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCuenta2.Location = New System.Drawing.Point(352, 126)
        Me.BtnCuenta2.Name = "BtnCuenta2"
        Me.BtnCuenta2.Size = New System.Drawing.Size(50, 24)
        Me.BtnCuenta2.TabIndex = 360
        Me.BtnCuenta2.Text = "Ver"
        Me.BtnCuenta2.UseVisualStyleBackColor = False
        '
        'BtnCuenta1
        '
        Me.BtnCuenta1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCuenta1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnCuenta1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCuenta1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCuenta1.Location = New System.Drawing.Point(353, 101)
        Me.BtnCuenta1.Name = "BtnCuenta1"
        Me.BtnCuenta1.Size = New System.Drawing.Size(50, 24)
        Me.BtnCuenta1.TabIndex = 361
        Me.BtnCuenta1.Text = "Ver"
        Me.BtnCuenta1.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BtnSalir)
        Me.Panel2.Controls.Add(Me.BtnBuscar)
        Me.Panel2.Controls.Add(Me.BtnExcel)
        Me.Panel2.Controls.Add(Me.BtnImprimir)
        Me.Panel2.Location = New System.Drawing.Point(42, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1053, 33)
        Me.Panel2.TabIndex = 362
        '
        'Ch1121a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1135, 681)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BtnCuenta1)
        Me.Controls.Add(Me.BtnCuenta2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtCuentaH)
        Me.Controls.Add(Me.TxtC03Top)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtCuentaD)
        Me.Controls.Add(Me.BoxPdoH)
        Me.Controls.Add(Me.BoxPdoD)
        Me.Controls.Add(Me.BoxNivel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgCon11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtEjr)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label3)
        Me.Name = "Ch1121a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1121a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgCon11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtTotDebe As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtTotHaber As System.Windows.Forms.TextBox
    Friend WithEvents TxtSalActual As System.Windows.Forms.TextBox
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents DgCon11 As System.Windows.Forms.DataGridView
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtEjr As System.Windows.Forms.TextBox
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BoxNivel As System.Windows.Forms.ComboBox
    Friend WithEvents BoxPdoD As System.Windows.Forms.ComboBox
    Friend WithEvents BoxPdoH As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtCuentaD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC03Top As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents TxtCuentaH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnCuenta2 As System.Windows.Forms.Button
    Friend WithEvents BtnCuenta1 As System.Windows.Forms.Button
    Friend WithEvents C03CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tCtal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Top As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tNro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tEjr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tPdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tDeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tHab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C1tSaldo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
