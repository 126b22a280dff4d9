<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1308a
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
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.DgCon13 = New System.Windows.Forms.DataGridView()
        Me.C13IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Eyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13FehR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13DoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnCpb = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtSalActual = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtSalAnter = New System.Windows.Forms.TextBox()
        Me.LblC13AUX = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC13Ide = New System.Windows.Forms.TextBox()
        Me.TxtC13AUX = New System.Windows.Forms.TextBox()
        Me.TxtTotHaber = New System.Windows.Forms.TextBox()
        Me.TxtTotDebe = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtPdoH = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPdoD = New System.Windows.Forms.TextBox()
        Me.TxtEjr = New System.Windows.Forms.TextBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(744, 634)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(132, 30)
        Me.BtnImprimir.TabIndex = 21
        Me.BtnImprimir.Text = "&Imprimir"
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'DgCon13
        '
        Me.DgCon13.AllowUserToAddRows = False
        Me.DgCon13.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCon13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon13.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgCon13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C13IdeCpb, Me.C13IdeMov, Me.C03CtaE, Me.C13CdcL, Me.C13Eyp, Me.C13Mon, Me.C13MonD, Me.C13MonH, Me.C13Ref, Me.C13FehR, Me.C07Nom, Me.C13Sys, Me.C13DoH, Me.C03Nom, Me.C13Ejr, Me.C13Pdo, Me.C13Tip, Me.C13Cpb, Me.C13Nro, Me.BtnCpb, Me.BtnVer})
        Me.DgCon13.Location = New System.Drawing.Point(21, 136)
        Me.DgCon13.Name = "DgCon13"
        Me.DgCon13.ReadOnly = True
        Me.DgCon13.RowHeadersWidth = 21
        Me.DgCon13.Size = New System.Drawing.Size(1123, 491)
        Me.DgCon13.TabIndex = 11
        '
        'C13IdeCpb
        '
        Me.C13IdeCpb.DataPropertyName = "C13IdeCpb"
        Me.C13IdeCpb.HeaderText = "Ide.Cpb."
        Me.C13IdeCpb.Name = "C13IdeCpb"
        Me.C13IdeCpb.ReadOnly = True
        Me.C13IdeCpb.Visible = False
        '
        'C13IdeMov
        '
        Me.C13IdeMov.DataPropertyName = "C13IdeMov"
        Me.C13IdeMov.HeaderText = "Ide.Mov"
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
        '
        'C13CdcL
        '
        Me.C13CdcL.DataPropertyName = "C13CdcL"
        Me.C13CdcL.HeaderText = "C./Costo"
        Me.C13CdcL.Name = "C13CdcL"
        Me.C13CdcL.ReadOnly = True
        Me.C13CdcL.Width = 90
        '
        'C13Eyp
        '
        Me.C13Eyp.DataPropertyName = "C13Eyp"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = Nothing
        Me.C13Eyp.DefaultCellStyle = DataGridViewCellStyle3
        Me.C13Eyp.HeaderText = "Ejr-Pdo"
        Me.C13Eyp.Name = "C13Eyp"
        Me.C13Eyp.ReadOnly = True
        Me.C13Eyp.Width = 60
        '
        'C13Mon
        '
        Me.C13Mon.DataPropertyName = "C13Mon"
        Me.C13Mon.HeaderText = "Monto"
        Me.C13Mon.Name = "C13Mon"
        Me.C13Mon.ReadOnly = True
        Me.C13Mon.Visible = False
        '
        'C13MonD
        '
        Me.C13MonD.DataPropertyName = "C13MonD"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N2"
        Me.C13MonD.DefaultCellStyle = DataGridViewCellStyle4
        Me.C13MonD.HeaderText = "Monto DEBE"
        Me.C13MonD.Name = "C13MonD"
        Me.C13MonD.ReadOnly = True
        Me.C13MonD.Width = 120
        '
        'C13MonH
        '
        Me.C13MonH.DataPropertyName = "C13MonH"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.Format = "N2"
        Me.C13MonH.DefaultCellStyle = DataGridViewCellStyle5
        Me.C13MonH.HeaderText = "Monto HABER"
        Me.C13MonH.Name = "C13MonH"
        Me.C13MonH.ReadOnly = True
        Me.C13MonH.Width = 120
        '
        'C13Ref
        '
        Me.C13Ref.DataPropertyName = "C13Ref"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.C13Ref.DefaultCellStyle = DataGridViewCellStyle6
        Me.C13Ref.HeaderText = "Documento"
        Me.C13Ref.Name = "C13Ref"
        Me.C13Ref.ReadOnly = True
        Me.C13Ref.Visible = False
        Me.C13Ref.Width = 70
        '
        'C13FehR
        '
        Me.C13FehR.DataPropertyName = "C13FehR"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13FehR.DefaultCellStyle = DataGridViewCellStyle7
        Me.C13FehR.HeaderText = "Fecha Ref."
        Me.C13FehR.Name = "C13FehR"
        Me.C13FehR.ReadOnly = True
        Me.C13FehR.Visible = False
        Me.C13FehR.Width = 90
        '
        'C07Nom
        '
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "Memo"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        Me.C07Nom.Width = 250
        '
        'C13Sys
        '
        Me.C13Sys.DataPropertyName = "C13Sys"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13Sys.DefaultCellStyle = DataGridViewCellStyle8
        Me.C13Sys.HeaderText = "Sist."
        Me.C13Sys.Name = "C13Sys"
        Me.C13Sys.ReadOnly = True
        Me.C13Sys.Width = 50
        '
        'C13DoH
        '
        Me.C13DoH.DataPropertyName = "C13DoH"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13DoH.DefaultCellStyle = DataGridViewCellStyle9
        Me.C13DoH.HeaderText = "D/H"
        Me.C13DoH.Name = "C13DoH"
        Me.C13DoH.ReadOnly = True
        Me.C13DoH.Visible = False
        Me.C13DoH.Width = 40
        '
        'C03Nom
        '
        Me.C03Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre de la Cuenta"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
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
        Me.C13Cpb.HeaderText = "Comprobante"
        Me.C13Cpb.Name = "C13Cpb"
        Me.C13Cpb.ReadOnly = True
        Me.C13Cpb.Visible = False
        '
        'C13Nro
        '
        Me.C13Nro.DataPropertyName = "C13Nro"
        Me.C13Nro.HeaderText = "Numero"
        Me.C13Nro.Name = "C13Nro"
        Me.C13Nro.ReadOnly = True
        Me.C13Nro.Visible = False
        '
        'BtnCpb
        '
        Me.BtnCpb.DataPropertyName = "BtnCpb"
        Me.BtnCpb.HeaderText = ""
        Me.BtnCpb.Name = "BtnCpb"
        Me.BtnCpb.ReadOnly = True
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
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.Color.Gray
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(7, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 18)
        Me.Label13.TabIndex = 326
        Me.Label13.Text = "Saldo Actual:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.Gray
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(7, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 18)
        Me.Label12.TabIndex = 325
        Me.Label12.Text = "Haber:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.Color.Gray
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(7, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 18)
        Me.Label10.TabIndex = 324
        Me.Label10.Text = "Debe:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSalActual
        '
        Me.TxtSalActual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalActual.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtSalActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalActual.Location = New System.Drawing.Point(115, 81)
        Me.TxtSalActual.Name = "TxtSalActual"
        Me.TxtSalActual.ReadOnly = True
        Me.TxtSalActual.Size = New System.Drawing.Size(128, 20)
        Me.TxtSalActual.TabIndex = 323
        Me.TxtSalActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Gray
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(7, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 18)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Saldo Anterior:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSalAnter
        '
        Me.TxtSalAnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalAnter.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtSalAnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalAnter.Location = New System.Drawing.Point(115, 9)
        Me.TxtSalAnter.Name = "TxtSalAnter"
        Me.TxtSalAnter.ReadOnly = True
        Me.TxtSalAnter.Size = New System.Drawing.Size(128, 20)
        Me.TxtSalAnter.TabIndex = 321
        Me.TxtSalAnter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblC13AUX
        '
        Me.LblC13AUX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC13AUX.AutoSize = True
        Me.LblC13AUX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC13AUX.ForeColor = System.Drawing.Color.Brown
        Me.LblC13AUX.Location = New System.Drawing.Point(312, 106)
        Me.LblC13AUX.Name = "LblC13AUX"
        Me.LblC13AUX.Size = New System.Drawing.Size(118, 15)
        Me.LblC13AUX.TabIndex = 319
        Me.LblC13AUX.Text = "Nombre del Auxiliar"
        Me.LblC13AUX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(59, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 21)
        Me.Label11.TabIndex = 318
        Me.Label11.Text = "3.Auxiliar:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC13Ide
        '
        Me.TxtC13Ide.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13Ide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13Ide.Location = New System.Drawing.Point(186, 102)
        Me.TxtC13Ide.Name = "TxtC13Ide"
        Me.TxtC13Ide.Size = New System.Drawing.Size(50, 21)
        Me.TxtC13Ide.TabIndex = 1
        Me.TxtC13Ide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13AUX
        '
        Me.TxtC13AUX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13AUX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13AUX.Location = New System.Drawing.Point(241, 102)
        Me.TxtC13AUX.Name = "TxtC13AUX"
        Me.TxtC13AUX.Size = New System.Drawing.Size(67, 21)
        Me.TxtC13AUX.TabIndex = 2
        Me.TxtC13AUX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTotHaber
        '
        Me.TxtTotHaber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotHaber.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotHaber.Location = New System.Drawing.Point(115, 57)
        Me.TxtTotHaber.Name = "TxtTotHaber"
        Me.TxtTotHaber.ReadOnly = True
        Me.TxtTotHaber.Size = New System.Drawing.Size(128, 20)
        Me.TxtTotHaber.TabIndex = 315
        Me.TxtTotHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTotDebe
        '
        Me.TxtTotDebe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotDebe.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotDebe.Location = New System.Drawing.Point(115, 33)
        Me.TxtTotDebe.Name = "TxtTotDebe"
        Me.TxtTotDebe.ReadOnly = True
        Me.TxtTotDebe.Size = New System.Drawing.Size(128, 20)
        Me.TxtTotDebe.TabIndex = 314
        Me.TxtTotDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Brown
        Me.LblCanReg.Location = New System.Drawing.Point(52, 641)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(174, 15)
        Me.LblCanReg.TabIndex = 313
        Me.LblCanReg.Text = "Registros Seleccionados: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPdoH
        '
        Me.TxtPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoH.Location = New System.Drawing.Point(443, 77)
        Me.TxtPdoH.Name = "TxtPdoH"
        Me.TxtPdoH.Size = New System.Drawing.Size(37, 21)
        Me.TxtPdoH.TabIndex = 5
        Me.TxtPdoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(394, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 15)
        Me.Label9.TabIndex = 311
        Me.Label9.Text = "Hasta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(241, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 15)
        Me.Label7.TabIndex = 310
        Me.Label7.Text = "Período Desde:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(59, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 21)
        Me.Label8.TabIndex = 309
        Me.Label8.Text = "2.Ejercicio :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPdoD
        '
        Me.TxtPdoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoD.Location = New System.Drawing.Point(348, 77)
        Me.TxtPdoD.Name = "TxtPdoD"
        Me.TxtPdoD.Size = New System.Drawing.Size(39, 21)
        Me.TxtPdoD.TabIndex = 4
        Me.TxtPdoD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtEjr
        '
        Me.TxtEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEjr.Location = New System.Drawing.Point(186, 77)
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.Size = New System.Drawing.Size(50, 21)
        Me.TxtEjr.TabIndex = 3
        Me.TxtEjr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(59, 47)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(794, 21)
        Me.LblCia.TabIndex = 306
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Courier New", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(59, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(794, 30)
        Me.Label3.TabIndex = 320
        Me.Label3.Text = "Corte de Cuenta por  AUXILIAR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(892, 634)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(100, 30)
        Me.BtnBuscar.TabIndex = 22
        Me.BtnBuscar.Text = "ENTER"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1008, 634)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TxtSalAnter)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TxtTotDebe)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TxtTotHaber)
        Me.Panel1.Controls.Add(Me.TxtSalActual)
        Me.Panel1.Location = New System.Drawing.Point(855, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(252, 113)
        Me.Panel1.TabIndex = 327
        '
        'CH1308a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1163, 681)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.DgCon13)
        Me.Controls.Add(Me.LblC13AUX)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC13Ide)
        Me.Controls.Add(Me.TxtC13AUX)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtPdoH)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtPdoD)
        Me.Controls.Add(Me.TxtEjr)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "CH1308a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1308a - (Sagu-Contabilidad)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents DgCon13 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtSalActual As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtSalAnter As System.Windows.Forms.TextBox
    Friend WithEvents LblC13AUX As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC13Ide As System.Windows.Forms.TextBox
    Friend WithEvents TxtC13AUX As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotHaber As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotDebe As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents TxtPdoH As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtPdoD As System.Windows.Forms.TextBox
    Friend WithEvents TxtEjr As System.Windows.Forms.TextBox
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents C13IdeCpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13IdeMov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03CtaE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13CdcL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Eyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13MonD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13MonH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Ref As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13FehR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13DoH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Ejr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Cpb As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C13Nro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnCpb As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
End Class
