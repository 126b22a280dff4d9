<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CC1119a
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1119a))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CBAges = New System.Windows.Forms.ComboBox()
        Me.LblC11IvaR = New System.Windows.Forms.Label()
        Me.LblC11Neto = New System.Windows.Forms.Label()
        Me.LblC11IsrC = New System.Windows.Forms.Label()
        Me.LblC11Base = New System.Windows.Forms.Label()
        Me.LblC11NoGr = New System.Windows.Forms.Label()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.DgC11a = New System.Windows.Forms.DataGridView()
        Me.C11IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Secu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Femi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Rif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11QFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Rojo1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Debi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cred = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11TipTrn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Afec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Neto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11NoGr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Base = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11IsrP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11ISR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11IvaR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCodAge = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.Panel1.SuspendLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CBAges)
        Me.Panel1.Controls.Add(Me.LblC11IvaR)
        Me.Panel1.Controls.Add(Me.LblC11Neto)
        Me.Panel1.Controls.Add(Me.LblC11IsrC)
        Me.Panel1.Controls.Add(Me.LblC11Base)
        Me.Panel1.Controls.Add(Me.LblC11NoGr)
        Me.Panel1.Controls.Add(Me.LblFechaHoy)
        Me.Panel1.Controls.Add(Me.DgC11a)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtCodAge)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(5, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1592, 760)
        Me.Panel1.TabIndex = 3
        '
        'CBAges
        '
        Me.CBAges.DisplayMember = "I02Ini"
        Me.CBAges.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBAges.FormattingEnabled = True
        Me.CBAges.Location = New System.Drawing.Point(604, 58)
        Me.CBAges.Name = "CBAges"
        Me.CBAges.Size = New System.Drawing.Size(290, 24)
        Me.CBAges.TabIndex = 633
        '
        'LblC11IvaR
        '
        Me.LblC11IvaR.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11IvaR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11IvaR.Location = New System.Drawing.Point(1418, 60)
        Me.LblC11IvaR.Name = "LblC11IvaR"
        Me.LblC11IvaR.Size = New System.Drawing.Size(115, 20)
        Me.LblC11IvaR.TabIndex = 632
        Me.LblC11IvaR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11Neto
        '
        Me.LblC11Neto.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Neto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Neto.Location = New System.Drawing.Point(919, 60)
        Me.LblC11Neto.Name = "LblC11Neto"
        Me.LblC11Neto.Size = New System.Drawing.Size(116, 20)
        Me.LblC11Neto.TabIndex = 597
        Me.LblC11Neto.Text = " "
        Me.LblC11Neto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11IsrC
        '
        Me.LblC11IsrC.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11IsrC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11IsrC.Location = New System.Drawing.Point(1302, 60)
        Me.LblC11IsrC.Name = "LblC11IsrC"
        Me.LblC11IsrC.Size = New System.Drawing.Size(115, 20)
        Me.LblC11IsrC.TabIndex = 624
        Me.LblC11IsrC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11Base
        '
        Me.LblC11Base.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Base.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Base.Location = New System.Drawing.Point(1153, 60)
        Me.LblC11Base.Name = "LblC11Base"
        Me.LblC11Base.Size = New System.Drawing.Size(116, 20)
        Me.LblC11Base.TabIndex = 623
        Me.LblC11Base.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11NoGr
        '
        Me.LblC11NoGr.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11NoGr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11NoGr.Location = New System.Drawing.Point(1036, 60)
        Me.LblC11NoGr.Name = "LblC11NoGr"
        Me.LblC11NoGr.Size = New System.Drawing.Size(116, 20)
        Me.LblC11NoGr.TabIndex = 622
        Me.LblC11NoGr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(737, 5)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(157, 50)
        Me.LblFechaHoy.TabIndex = 599
        Me.LblFechaHoy.Text = "Fecha de Hoy: "
        Me.LblFechaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgC11a
        '
        Me.DgC11a.AllowUserToAddRows = False
        Me.DgC11a.AllowUserToDeleteRows = False
        Me.DgC11a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgC11a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC11a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC11a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgC11a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11IdeR, Me.C11Seq, Me.C11Secu, Me.C11Femi, Me.C01Rif, Me.C01Nam, Me.C11QFac, Me.C11Rojo1, Me.C11Debi, Me.C11Cred, Me.C11TipTrn, Me.C11Afec, Me.C11Neto, Me.C11NoGr, Me.C11Base, Me.C11IsrP, Me.C11ISR, Me.C11IvaR, Me.BtnVer})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC11a.DefaultCellStyle = DataGridViewCellStyle11
        Me.DgC11a.Location = New System.Drawing.Point(6, 86)
        Me.DgC11a.Name = "DgC11a"
        Me.DgC11a.ReadOnly = True
        Me.DgC11a.RowHeadersWidth = 20
        Me.DgC11a.Size = New System.Drawing.Size(1575, 665)
        Me.DgC11a.TabIndex = 590
        '
        'C11IdeR
        '
        Me.C11IdeR.DataPropertyName = "C11IdeR"
        Me.C11IdeR.HeaderText = "IDE"
        Me.C11IdeR.Name = "C11IdeR"
        Me.C11IdeR.ReadOnly = True
        Me.C11IdeR.ToolTipText = "I.D. Unico"
        Me.C11IdeR.Visible = False
        '
        'C11Seq
        '
        Me.C11Seq.DataPropertyName = "C11Seq"
        Me.C11Seq.HeaderText = "Cuota"
        Me.C11Seq.Name = "C11Seq"
        Me.C11Seq.ReadOnly = True
        Me.C11Seq.ToolTipText = "Numero de Cuota"
        Me.C11Seq.Visible = False
        '
        'C11Secu
        '
        Me.C11Secu.DataPropertyName = "C11Secu"
        Me.C11Secu.HeaderText = "Oper. Nro."
        Me.C11Secu.Name = "C11Secu"
        Me.C11Secu.ReadOnly = True
        Me.C11Secu.Width = 50
        '
        'C11Femi
        '
        Me.C11Femi.DataPropertyName = "C11Femi"
        Me.C11Femi.HeaderText = "Fecha del Documento"
        Me.C11Femi.Name = "C11Femi"
        Me.C11Femi.ReadOnly = True
        Me.C11Femi.Width = 80
        '
        'C01Rif
        '
        Me.C01Rif.DataPropertyName = "C01Rif"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Rif.DefaultCellStyle = DataGridViewCellStyle3
        Me.C01Rif.HeaderText = "Cedula o R.I.F."
        Me.C01Rif.Name = "C01Rif"
        Me.C01Rif.ReadOnly = True
        Me.C01Rif.ToolTipText = "Service Receptor"
        Me.C01Rif.Width = 80
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C01Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.C01Nam.HeaderText = "Nombre o Razon Social"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.Width = 270
        '
        'C11QFac
        '
        Me.C11QFac.DataPropertyName = "C11QFac"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.NullValue = Nothing
        Me.C11QFac.DefaultCellStyle = DataGridViewCellStyle5
        Me.C11QFac.HeaderText = "Nro. de Documento"
        Me.C11QFac.Name = "C11QFac"
        Me.C11QFac.ReadOnly = True
        Me.C11QFac.ToolTipText = "Factura"
        Me.C11QFac.Width = 75
        '
        'C11Rojo1
        '
        Me.C11Rojo1.DataPropertyName = "C11Rojo1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.C11Rojo1.DefaultCellStyle = DataGridViewCellStyle6
        Me.C11Rojo1.HeaderText = "Nro. de Control"
        Me.C11Rojo1.Name = "C11Rojo1"
        Me.C11Rojo1.ReadOnly = True
        Me.C11Rojo1.ToolTipText = "Numero ROJO"
        Me.C11Rojo1.Width = 68
        '
        'C11Debi
        '
        Me.C11Debi.DataPropertyName = "C11Debi"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Debi.DefaultCellStyle = DataGridViewCellStyle7
        Me.C11Debi.HeaderText = "Numero N/Debito"
        Me.C11Debi.Name = "C11Debi"
        Me.C11Debi.ReadOnly = True
        Me.C11Debi.Width = 75
        '
        'C11Cred
        '
        Me.C11Cred.DataPropertyName = "C11Cred"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Cred.DefaultCellStyle = DataGridViewCellStyle8
        Me.C11Cred.HeaderText = "Numero N/Credito"
        Me.C11Cred.Name = "C11Cred"
        Me.C11Cred.ReadOnly = True
        Me.C11Cred.Width = 75
        '
        'C11TipTrn
        '
        Me.C11TipTrn.DataPropertyName = "C11TipTrn"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11TipTrn.DefaultCellStyle = DataGridViewCellStyle9
        Me.C11TipTrn.HeaderText = "Tipo Trn."
        Me.C11TipTrn.Name = "C11TipTrn"
        Me.C11TipTrn.ReadOnly = True
        Me.C11TipTrn.Width = 40
        '
        'C11Afec
        '
        Me.C11Afec.DataPropertyName = "C11Afec"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Afec.DefaultCellStyle = DataGridViewCellStyle10
        Me.C11Afec.HeaderText = "Factura Afectada"
        Me.C11Afec.Name = "C11Afec"
        Me.C11Afec.ReadOnly = True
        Me.C11Afec.Width = 80
        '
        'C11Neto
        '
        Me.C11Neto.DataPropertyName = "C11Net"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.C11Neto.DefaultCellStyle = DataGridViewCellStyle12
        Me.C11Neto.HeaderText = "Total Ventas Incluyendo IVA"
        Me.C11Neto.Name = "C11Neto"
        Me.C11Neto.ReadOnly = True
        Me.C11Neto.ToolTipText = "Previus ammount"
        Me.C11Neto.Width = 115
        '
        'C11NoGr
        '
        Me.C11NoGr.DataPropertyName = "C11NoGr"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        Me.C11NoGr.DefaultCellStyle = DataGridViewCellStyle1
        Me.C11NoGr.HeaderText = "Total Ventas NO Gravadas"
        Me.C11NoGr.Name = "C11NoGr"
        Me.C11NoGr.ReadOnly = True
        Me.C11NoGr.ToolTipText = "New Documents"
        Me.C11NoGr.Width = 115
        '
        'C11Base
        '
        Me.C11Base.DataPropertyName = "C11Base"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.C11Base.DefaultCellStyle = DataGridViewCellStyle13
        Me.C11Base.HeaderText = "Base Imponible"
        Me.C11Base.Name = "C11Base"
        Me.C11Base.ReadOnly = True
        Me.C11Base.Width = 115
        '
        'C11IsrP
        '
        Me.C11IsrP.DataPropertyName = "C11IsrP"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Format = "N2"
        Me.C11IsrP.DefaultCellStyle = DataGridViewCellStyle14
        Me.C11IsrP.HeaderText = "% Alic."
        Me.C11IsrP.Name = "C11IsrP"
        Me.C11IsrP.ReadOnly = True
        Me.C11IsrP.Width = 40
        '
        'C11ISR
        '
        Me.C11ISR.DataPropertyName = "C11ISR"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.C11ISR.DefaultCellStyle = DataGridViewCellStyle15
        Me.C11ISR.HeaderText = "Impuesto I.V.A."
        Me.C11ISR.Name = "C11ISR"
        Me.C11ISR.ReadOnly = True
        Me.C11ISR.Width = 110
        '
        'C11IvaR
        '
        Me.C11IvaR.DataPropertyName = "C11IvaR"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.C11IvaR.DefaultCellStyle = DataGridViewCellStyle16
        Me.C11IvaR.HeaderText = "I.V.A. Retenido"
        Me.C11IvaR.Name = "C11IvaR"
        Me.C11IvaR.ReadOnly = True
        Me.C11IvaR.Width = 110
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(919, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 24)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "Desde :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(977, 29)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(136, 21)
        Me.DTPHasta.TabIndex = 3
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(919, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 24)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "Hasta :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(560, 5)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(80, 50)
        Me.BtnRefresh.TabIndex = 1
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(646, 5)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 50)
        Me.BtnSalir.TabIndex = 592
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCodAge
        '
        Me.TxtCodAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAge.Location = New System.Drawing.Point(562, 59)
        Me.TxtCodAge.MaxLength = 7
        Me.TxtCodAge.Name = "TxtCodAge"
        Me.TxtCodAge.ReadOnly = True
        Me.TxtCodAge.Size = New System.Drawing.Size(39, 22)
        Me.TxtCodAge.TabIndex = 21
        Me.TxtCodAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo.Location = New System.Drawing.Point(9, 5)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(536, 76)
        Me.LblTitulo.TabIndex = 593
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(977, 7)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(136, 21)
        Me.DTPDesde.TabIndex = 2
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'CC1119a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1604, 781)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1119a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1119a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblC11Neto As System.Windows.Forms.Label
    Friend WithEvents LblC11IsrC As System.Windows.Forms.Label
    Friend WithEvents LblC11Base As System.Windows.Forms.Label
    Friend WithEvents LblC11NoGr As System.Windows.Forms.Label
    Friend WithEvents LblFechaHoy As System.Windows.Forms.Label
    Friend WithEvents DgC11a As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCodAge As System.Windows.Forms.TextBox
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents DTPDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblC11IvaR As Label
    Friend WithEvents CBAges As ComboBox
    Friend WithEvents C11IdeR As DataGridViewTextBoxColumn
    Friend WithEvents C11Seq As DataGridViewTextBoxColumn
    Friend WithEvents C11Secu As DataGridViewTextBoxColumn
    Friend WithEvents C11Femi As DataGridViewTextBoxColumn
    Friend WithEvents C01Rif As DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As DataGridViewTextBoxColumn
    Friend WithEvents C11QFac As DataGridViewTextBoxColumn
    Friend WithEvents C11Rojo1 As DataGridViewTextBoxColumn
    Friend WithEvents C11Debi As DataGridViewTextBoxColumn
    Friend WithEvents C11Cred As DataGridViewTextBoxColumn
    Friend WithEvents C11TipTrn As DataGridViewTextBoxColumn
    Friend WithEvents C11Afec As DataGridViewTextBoxColumn
    Friend WithEvents C11Neto As DataGridViewTextBoxColumn
    Friend WithEvents C11NoGr As DataGridViewTextBoxColumn
    Friend WithEvents C11Base As DataGridViewTextBoxColumn
    Friend WithEvents C11IsrP As DataGridViewTextBoxColumn
    Friend WithEvents C11ISR As DataGridViewTextBoxColumn
    Friend WithEvents C11IvaR As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
