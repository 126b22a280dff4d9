<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1307a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CH1307a))
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.DgCon13 = New System.Windows.Forms.DataGridView()
        Me.TxtC03CdC = New System.Windows.Forms.TextBox()
        Me.TxtSalActual = New System.Windows.Forms.TextBox()
        Me.TxtSalAnter = New System.Windows.Forms.TextBox()
        Me.TxtC13NV4 = New System.Windows.Forms.TextBox()
        Me.TxtC13NV3 = New System.Windows.Forms.TextBox()
        Me.LblC13AUX = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC03Aux = New System.Windows.Forms.TextBox()
        Me.TxtC13AUX = New System.Windows.Forms.TextBox()
        Me.LblC13CDC = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC13NV1 = New System.Windows.Forms.TextBox()
        Me.TxtC13NV2 = New System.Windows.Forms.TextBox()
        Me.TxtTotHaber = New System.Windows.Forms.TextBox()
        Me.TxtTotDebe = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblCtaNam = New System.Windows.Forms.Label()
        Me.TxtPdoH = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPdoD = New System.Windows.Forms.TextBox()
        Me.TxtEjr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnCon03 = New System.Windows.Forms.Button()
        Me.BtnCon06 = New System.Windows.Forms.Button()
        Me.BtnCon05 = New System.Windows.Forms.Button()
        Me.BoxCtaNro = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCuenta = New System.Windows.Forms.TextBox()
        Me.C13Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13AuxL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Eyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CpbX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonDeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonHab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13FehR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnCpb = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(919, 25)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(80, 35)
        Me.BtnImprimir.TabIndex = 31
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'DgCon13
        '
        Me.DgCon13.AllowUserToAddRows = False
        Me.DgCon13.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCon13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon13.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C13Sys, Me.C13IdeCpb, Me.C13IdeMov, Me.C03CtaE, Me.C13AuxL, Me.C13CdcL, Me.C13Ejr, Me.C13Pdo, Me.C13Eyp, Me.C13Tip, Me.C13Cpb, Me.C13CpbX, Me.C13Mon, Me.C13MonDeb, Me.C13MonHab, Me.C13Ref, Me.C13MonD, Me.C13FehR, Me.C07Nom, Me.C13Cod, Me.C13DoH, Me.BtnCpb, Me.BtnVer})
        Me.DgCon13.Location = New System.Drawing.Point(31, 181)
        Me.DgCon13.Name = "DgCon13"
        Me.DgCon13.ReadOnly = True
        Me.DgCon13.RowHeadersWidth = 21
        Me.DgCon13.Size = New System.Drawing.Size(1220, 510)
        Me.DgCon13.TabIndex = 21
        '
        'TxtC03CdC
        '
        Me.TxtC03CdC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC03CdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC03CdC.Location = New System.Drawing.Point(273, 156)
        Me.TxtC03CdC.Name = "TxtC03CdC"
        Me.TxtC03CdC.ReadOnly = True
        Me.TxtC03CdC.Size = New System.Drawing.Size(54, 21)
        Me.TxtC03CdC.TabIndex = 289
        Me.TxtC03CdC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSalActual
        '
        Me.TxtSalActual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalActual.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtSalActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalActual.Location = New System.Drawing.Point(116, 69)
        Me.TxtSalActual.Name = "TxtSalActual"
        Me.TxtSalActual.ReadOnly = True
        Me.TxtSalActual.Size = New System.Drawing.Size(164, 20)
        Me.TxtSalActual.TabIndex = 285
        Me.TxtSalActual.TabStop = False
        Me.TxtSalActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSalAnter
        '
        Me.TxtSalAnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalAnter.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtSalAnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalAnter.Location = New System.Drawing.Point(116, 9)
        Me.TxtSalAnter.Name = "TxtSalAnter"
        Me.TxtSalAnter.ReadOnly = True
        Me.TxtSalAnter.Size = New System.Drawing.Size(164, 20)
        Me.TxtSalAnter.TabIndex = 283
        Me.TxtSalAnter.TabStop = False
        Me.TxtSalAnter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC13NV4
        '
        Me.TxtC13NV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV4.Location = New System.Drawing.Point(430, 156)
        Me.TxtC13NV4.MaxLength = 2
        Me.TxtC13NV4.Name = "TxtC13NV4"
        Me.TxtC13NV4.Size = New System.Drawing.Size(32, 21)
        Me.TxtC13NV4.TabIndex = 14
        Me.TxtC13NV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13NV3
        '
        Me.TxtC13NV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV3.Location = New System.Drawing.Point(398, 156)
        Me.TxtC13NV3.MaxLength = 2
        Me.TxtC13NV3.Name = "TxtC13NV3"
        Me.TxtC13NV3.Size = New System.Drawing.Size(32, 21)
        Me.TxtC13NV3.TabIndex = 13
        Me.TxtC13NV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC13AUX
        '
        Me.LblC13AUX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC13AUX.BackColor = System.Drawing.SystemColors.Window
        Me.LblC13AUX.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC13AUX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC13AUX.Location = New System.Drawing.Point(467, 133)
        Me.LblC13AUX.Name = "LblC13AUX"
        Me.LblC13AUX.Size = New System.Drawing.Size(430, 20)
        Me.LblC13AUX.TabIndex = 281
        Me.LblC13AUX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(93, 133)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(132, 18)
        Me.Label11.TabIndex = 280
        Me.Label11.Text = "Auxiliar:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC03Aux
        '
        Me.TxtC03Aux.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC03Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC03Aux.Location = New System.Drawing.Point(273, 133)
        Me.TxtC03Aux.Name = "TxtC03Aux"
        Me.TxtC03Aux.ReadOnly = True
        Me.TxtC03Aux.Size = New System.Drawing.Size(54, 21)
        Me.TxtC03Aux.TabIndex = 258
        Me.TxtC03Aux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13AUX
        '
        Me.TxtC13AUX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13AUX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13AUX.Location = New System.Drawing.Point(334, 133)
        Me.TxtC13AUX.MaxLength = 7
        Me.TxtC13AUX.Name = "TxtC13AUX"
        Me.TxtC13AUX.Size = New System.Drawing.Size(128, 21)
        Me.TxtC13AUX.TabIndex = 7
        Me.TxtC13AUX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC13CDC
        '
        Me.LblC13CDC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC13CDC.BackColor = System.Drawing.SystemColors.Window
        Me.LblC13CDC.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC13CDC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC13CDC.Location = New System.Drawing.Point(467, 156)
        Me.LblC13CDC.Name = "LblC13CDC"
        Me.LblC13CDC.Size = New System.Drawing.Size(430, 20)
        Me.LblC13CDC.TabIndex = 279
        Me.LblC13CDC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(93, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 18)
        Me.Label4.TabIndex = 278
        Me.Label4.Text = "Centro de Costo:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC13NV1
        '
        Me.TxtC13NV1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV1.Location = New System.Drawing.Point(334, 156)
        Me.TxtC13NV1.MaxLength = 2
        Me.TxtC13NV1.Name = "TxtC13NV1"
        Me.TxtC13NV1.Size = New System.Drawing.Size(32, 21)
        Me.TxtC13NV1.TabIndex = 11
        Me.TxtC13NV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13NV2
        '
        Me.TxtC13NV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV2.Location = New System.Drawing.Point(366, 156)
        Me.TxtC13NV2.MaxLength = 2
        Me.TxtC13NV2.Name = "TxtC13NV2"
        Me.TxtC13NV2.Size = New System.Drawing.Size(32, 21)
        Me.TxtC13NV2.TabIndex = 12
        Me.TxtC13NV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotHaber
        '
        Me.TxtTotHaber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotHaber.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtTotHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotHaber.Location = New System.Drawing.Point(116, 49)
        Me.TxtTotHaber.Name = "TxtTotHaber"
        Me.TxtTotHaber.ReadOnly = True
        Me.TxtTotHaber.Size = New System.Drawing.Size(164, 20)
        Me.TxtTotHaber.TabIndex = 277
        Me.TxtTotHaber.TabStop = False
        Me.TxtTotHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTotDebe
        '
        Me.TxtTotDebe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotDebe.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TxtTotDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotDebe.Location = New System.Drawing.Point(116, 29)
        Me.TxtTotDebe.Name = "TxtTotDebe"
        Me.TxtTotDebe.ReadOnly = True
        Me.TxtTotDebe.Size = New System.Drawing.Size(164, 20)
        Me.TxtTotDebe.TabIndex = 276
        Me.TxtTotDebe.TabStop = False
        Me.TxtTotDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCanReg.Location = New System.Drawing.Point(36, 91)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(80, 15)
        Me.LblCanReg.TabIndex = 275
        Me.LblCanReg.Text = "Registros:  "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCtaNam
        '
        Me.LblCtaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCtaNam.BackColor = System.Drawing.SystemColors.Window
        Me.LblCtaNam.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCtaNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCtaNam.Location = New System.Drawing.Point(467, 87)
        Me.LblCtaNam.Name = "LblCtaNam"
        Me.LblCtaNam.Size = New System.Drawing.Size(430, 20)
        Me.LblCtaNam.TabIndex = 274
        Me.LblCtaNam.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TxtPdoH
        '
        Me.TxtPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoH.Location = New System.Drawing.Point(513, 110)
        Me.TxtPdoH.MaxLength = 2
        Me.TxtPdoH.Name = "TxtPdoH"
        Me.TxtPdoH.Size = New System.Drawing.Size(29, 21)
        Me.TxtPdoH.TabIndex = 5
        Me.TxtPdoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(466, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 13)
        Me.Label9.TabIndex = 273
        Me.Label9.Text = "Hasta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(332, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 272
        Me.Label7.Text = "Período Desde:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(93, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(174, 18)
        Me.Label8.TabIndex = 271
        Me.Label8.Text = "Ejercicio :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPdoD
        '
        Me.TxtPdoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoD.Location = New System.Drawing.Point(432, 110)
        Me.TxtPdoD.MaxLength = 2
        Me.TxtPdoD.Name = "TxtPdoD"
        Me.TxtPdoD.Size = New System.Drawing.Size(29, 21)
        Me.TxtPdoD.TabIndex = 4
        Me.TxtPdoD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtEjr
        '
        Me.TxtEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEjr.Location = New System.Drawing.Point(273, 110)
        Me.TxtEjr.MaxLength = 4
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.Size = New System.Drawing.Size(54, 21)
        Me.TxtEjr.TabIndex = 3
        Me.TxtEjr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(93, 87)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(132, 18)
        Me.Label5.TabIndex = 270
        Me.Label5.Text = "Cuenta:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCia.Location = New System.Drawing.Point(473, 27)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(424, 30)
        Me.LblCia.TabIndex = 268
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(93, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(374, 30)
        Me.Label3.TabIndex = 282
        Me.Label3.Text = "CONTABILIDAD:  ESTADO DE CUENTA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1022, 25)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 35)
        Me.BtnBuscar.TabIndex = 33
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1123, 25)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 35)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(5, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 15)
        Me.Label6.TabIndex = 322
        Me.Label6.Text = "Saldo Anterior:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(61, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 15)
        Me.Label14.TabIndex = 324
        Me.Label14.Text = "Debe:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(16, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 15)
        Me.Label15.TabIndex = 326
        Me.Label15.Text = "Saldo Actual:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(57, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 15)
        Me.Label16.TabIndex = 325
        Me.Label16.Text = "Haber:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtSalAnter)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.TxtTotDebe)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.TxtTotHaber)
        Me.Panel1.Controls.Add(Me.TxtSalActual)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Location = New System.Drawing.Point(917, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(291, 114)
        Me.Panel1.TabIndex = 327
        '
        'BtnCon03
        '
        Me.BtnCon03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCon03.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCon03.BackgroundImage = My.Resources.Resources.Search
        Me.BtnCon03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCon03.Location = New System.Drawing.Point(228, 83)
        Me.BtnCon03.Name = "BtnCon03"
        Me.BtnCon03.Size = New System.Drawing.Size(39, 24)
        Me.BtnCon03.TabIndex = 329
        Me.BtnCon03.UseVisualStyleBackColor = False
        '
        'BtnCon06
        '
        Me.BtnCon06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCon06.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCon06.BackgroundImage = My.Resources.Resources.Search
        Me.BtnCon06.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCon06.Location = New System.Drawing.Point(228, 131)
        Me.BtnCon06.Name = "BtnCon06"
        Me.BtnCon06.Size = New System.Drawing.Size(39, 24)
        Me.BtnCon06.TabIndex = 330
        Me.BtnCon06.UseVisualStyleBackColor = False
        '
        'BtnCon05
        '
        Me.BtnCon05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCon05.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCon05.BackgroundImage = My.Resources.Resources.Search
        Me.BtnCon05.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCon05.Location = New System.Drawing.Point(228, 155)
        Me.BtnCon05.Name = "BtnCon05"
        Me.BtnCon05.Size = New System.Drawing.Size(39, 24)
        Me.BtnCon05.TabIndex = 331
        Me.BtnCon05.UseVisualStyleBackColor = False
        '
        'BoxCtaNro
        '
        Me.BoxCtaNro.AllowDrop = True
        Me.BoxCtaNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxCtaNro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxCtaNro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxCtaNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCtaNro.FormattingEnabled = True
        Me.BoxCtaNro.Location = New System.Drawing.Point(273, 59)
        Me.BoxCtaNro.Name = "BoxCtaNro"
        Me.BoxCtaNro.Size = New System.Drawing.Size(624, 23)
        Me.BoxCtaNro.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(93, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 22)
        Me.Label1.TabIndex = 333
        Me.Label1.Text = "Cuenta Auto:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCuenta
        '
        Me.TxtCuenta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCuenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCuenta.Location = New System.Drawing.Point(273, 85)
        Me.TxtCuenta.MaxLength = 20
        Me.TxtCuenta.Name = "TxtCuenta"
        Me.TxtCuenta.Size = New System.Drawing.Size(188, 21)
        Me.TxtCuenta.TabIndex = 2
        Me.TxtCuenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'C13Sys
        '
        Me.C13Sys.DataPropertyName = "C13Sys"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13Sys.DefaultCellStyle = DataGridViewCellStyle3
        Me.C13Sys.HeaderText = "Sist."
        Me.C13Sys.Name = "C13Sys"
        Me.C13Sys.ReadOnly = True
        Me.C13Sys.ToolTipText = "Sistema que genero el Comprobante"
        Me.C13Sys.Visible = False
        Me.C13Sys.Width = 40
        '
        'C13IdeCpb
        '
        Me.C13IdeCpb.DataPropertyName = "C13IdeCpb"
        Me.C13IdeCpb.HeaderText = "I.D. CPB."
        Me.C13IdeCpb.Name = "C13IdeCpb"
        Me.C13IdeCpb.ReadOnly = True
        Me.C13IdeCpb.Visible = False
        '
        'C13IdeMov
        '
        Me.C13IdeMov.DataPropertyName = "C13IdeMov"
        Me.C13IdeMov.HeaderText = "I.D. Mov."
        Me.C13IdeMov.Name = "C13IdeMov"
        Me.C13IdeMov.ReadOnly = True
        Me.C13IdeMov.Visible = False
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Visible = False
        Me.C03CtaE.Width = 110
        '
        'C13AuxL
        '
        Me.C13AuxL.DataPropertyName = "C13AuxL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13AuxL.DefaultCellStyle = DataGridViewCellStyle4
        Me.C13AuxL.HeaderText = "Auxiliar"
        Me.C13AuxL.Name = "C13AuxL"
        Me.C13AuxL.ReadOnly = True
        Me.C13AuxL.Width = 80
        '
        'C13CdcL
        '
        Me.C13CdcL.DataPropertyName = "C13CdcL"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13CdcL.DefaultCellStyle = DataGridViewCellStyle5
        Me.C13CdcL.HeaderText = "C./Costo"
        Me.C13CdcL.Name = "C13CdcL"
        Me.C13CdcL.ReadOnly = True
        '
        'C13Ejr
        '
        Me.C13Ejr.DataPropertyName = "C13Ejr"
        Me.C13Ejr.HeaderText = "Ejercicio"
        Me.C13Ejr.Name = "C13Ejr"
        Me.C13Ejr.ReadOnly = True
        Me.C13Ejr.Visible = False
        '
        'C13Pdo
        '
        Me.C13Pdo.DataPropertyName = "C13Pdo"
        Me.C13Pdo.HeaderText = "Periodo"
        Me.C13Pdo.Name = "C13Pdo"
        Me.C13Pdo.ReadOnly = True
        Me.C13Pdo.Visible = False
        '
        'C13Eyp
        '
        Me.C13Eyp.DataPropertyName = "C13Eyp"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "####-##"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.C13Eyp.DefaultCellStyle = DataGridViewCellStyle6
        Me.C13Eyp.HeaderText = "Ejr-Pdo"
        Me.C13Eyp.Name = "C13Eyp"
        Me.C13Eyp.ReadOnly = True
        Me.C13Eyp.Width = 60
        '
        'C13Tip
        '
        Me.C13Tip.DataPropertyName = "C13Tip"
        Me.C13Tip.HeaderText = "Tipo"
        Me.C13Tip.Name = "C13Tip"
        Me.C13Tip.ReadOnly = True
        Me.C13Tip.Visible = False
        '
        'C13Cpb
        '
        Me.C13Cpb.DataPropertyName = "C13Cpb"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13Cpb.DefaultCellStyle = DataGridViewCellStyle7
        Me.C13Cpb.HeaderText = "Comprobante"
        Me.C13Cpb.Name = "C13Cpb"
        Me.C13Cpb.ReadOnly = True
        Me.C13Cpb.Visible = False
        '
        'C13CpbX
        '
        Me.C13CpbX.DataPropertyName = "C13CpbX"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "##-#######"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.C13CpbX.DefaultCellStyle = DataGridViewCellStyle8
        Me.C13CpbX.HeaderText = "Comprobante"
        Me.C13CpbX.Name = "C13CpbX"
        Me.C13CpbX.ReadOnly = True
        Me.C13CpbX.Width = 90
        '
        'C13Mon
        '
        Me.C13Mon.DataPropertyName = "C13Mon"
        Me.C13Mon.HeaderText = "Monto"
        Me.C13Mon.Name = "C13Mon"
        Me.C13Mon.ReadOnly = True
        Me.C13Mon.Visible = False
        '
        'C13MonDeb
        '
        Me.C13MonDeb.DataPropertyName = "C13MonDeb"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N2"
        Me.C13MonDeb.DefaultCellStyle = DataGridViewCellStyle9
        Me.C13MonDeb.HeaderText = "Monto DEBE"
        Me.C13MonDeb.Name = "C13MonDeb"
        Me.C13MonDeb.ReadOnly = True
        Me.C13MonDeb.Width = 140
        '
        'C13MonHab
        '
        Me.C13MonHab.DataPropertyName = "C13MonHab"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        Me.C13MonHab.DefaultCellStyle = DataGridViewCellStyle10
        Me.C13MonHab.HeaderText = "Monto Haber"
        Me.C13MonHab.Name = "C13MonHab"
        Me.C13MonHab.ReadOnly = True
        Me.C13MonHab.Width = 140
        '
        'C13Ref
        '
        Me.C13Ref.DataPropertyName = "C13Ref"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        Me.C13Ref.DefaultCellStyle = DataGridViewCellStyle11
        Me.C13Ref.HeaderText = "Documento"
        Me.C13Ref.Name = "C13Ref"
        Me.C13Ref.ReadOnly = True
        Me.C13Ref.Width = 70
        '
        'C13MonD
        '
        Me.C13MonD.DataPropertyName = "C13MonD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.C13MonD.DefaultCellStyle = DataGridViewCellStyle12
        Me.C13MonD.HeaderText = "Monto en US$"
        Me.C13MonD.Name = "C13MonD"
        Me.C13MonD.ReadOnly = True
        Me.C13MonD.ToolTipText = "Monto en Dolares"
        Me.C13MonD.Width = 110
        '
        'C13FehR
        '
        Me.C13FehR.DataPropertyName = "C13FehR"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13FehR.DefaultCellStyle = DataGridViewCellStyle13
        Me.C13FehR.HeaderText = "F.Refere."
        Me.C13FehR.Name = "C13FehR"
        Me.C13FehR.ReadOnly = True
        Me.C13FehR.ToolTipText = "Fecha de Referencia del Soporte"
        Me.C13FehR.Visible = False
        Me.C13FehR.Width = 80
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "Memo"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C13Cod
        '
        Me.C13Cod.DataPropertyName = "C13Cod"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.C13Cod.DefaultCellStyle = DataGridViewCellStyle14
        Me.C13Cod.HeaderText = "Nro.Memo"
        Me.C13Cod.Name = "C13Cod"
        Me.C13Cod.ReadOnly = True
        Me.C13Cod.Visible = False
        Me.C13Cod.Width = 70
        '
        'C13DoH
        '
        Me.C13DoH.DataPropertyName = "C13DoH"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13DoH.DefaultCellStyle = DataGridViewCellStyle15
        Me.C13DoH.HeaderText = "D/H"
        Me.C13DoH.Name = "C13DoH"
        Me.C13DoH.ReadOnly = True
        Me.C13DoH.Visible = False
        Me.C13DoH.Width = 40
        '
        'BtnCpb
        '
        Me.BtnCpb.DataPropertyName = "BtnCpb"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCpb.DefaultCellStyle = DataGridViewCellStyle16
        Me.BtnCpb.HeaderText = ""
        Me.BtnCpb.Name = "BtnCpb"
        Me.BtnCpb.ReadOnly = True
        Me.BtnCpb.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnCpb.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnCpb.Text = "Cpb."
        Me.BtnCpb.ToolTipText = "Ver Comprobante"
        Me.BtnCpb.UseColumnTextForButtonValue = True
        Me.BtnCpb.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.ToolTipText = "Ver Mov. en Detalle"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'CH1307a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 711)
        Me.Controls.Add(Me.TxtCuenta)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BoxCtaNro)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCon05)
        Me.Controls.Add(Me.BtnCon06)
        Me.Controls.Add(Me.BtnCon03)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DgCon13)
        Me.Controls.Add(Me.TxtC03CdC)
        Me.Controls.Add(Me.TxtC13NV4)
        Me.Controls.Add(Me.TxtC13NV3)
        Me.Controls.Add(Me.LblC13AUX)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC03Aux)
        Me.Controls.Add(Me.TxtC13AUX)
        Me.Controls.Add(Me.LblC13CDC)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC13NV1)
        Me.Controls.Add(Me.TxtC13NV2)
        Me.Controls.Add(Me.LblCtaNam)
        Me.Controls.Add(Me.TxtPdoH)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtPdoD)
        Me.Controls.Add(Me.TxtEjr)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CH1307a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1307a - (Sagu-Contabilidad)"
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents DgCon13 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtC03CdC As System.Windows.Forms.TextBox
    Friend WithEvents TxtSalActual As System.Windows.Forms.TextBox
    Friend WithEvents TxtSalAnter As System.Windows.Forms.TextBox
    Friend WithEvents TxtC13NV4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC13NV3 As System.Windows.Forms.TextBox
    Friend WithEvents LblC13AUX As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC03Aux As System.Windows.Forms.TextBox
    Friend WithEvents TxtC13AUX As System.Windows.Forms.TextBox
    Friend WithEvents LblC13CDC As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtC13NV1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC13NV2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotHaber As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotDebe As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblCtaNam As System.Windows.Forms.Label
    Friend WithEvents TxtPdoH As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtPdoD As System.Windows.Forms.TextBox
    Friend WithEvents TxtEjr As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnCon03 As System.Windows.Forms.Button
    Friend WithEvents BtnCon06 As System.Windows.Forms.Button
    Friend WithEvents BtnCon05 As System.Windows.Forms.Button
    Friend WithEvents BoxCtaNro As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCuenta As System.Windows.Forms.TextBox
    Friend WithEvents C13Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13IdeCpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13IdeMov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13AuxL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13CdcL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Ejr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Eyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Cpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13CpbX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13MonDeb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13MonHab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13FehR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13DoH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnCpb As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
