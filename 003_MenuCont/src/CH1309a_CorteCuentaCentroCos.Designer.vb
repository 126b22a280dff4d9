<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1309a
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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtSalAnter = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtTotDebe = New System.Windows.Forms.TextBox()
        Me.TxtSalActual = New System.Windows.Forms.TextBox()
        Me.TxtTotHaber = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.DgCon13 = New System.Windows.Forms.DataGridView()
        Me.C13IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13IdeMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CdcL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Eyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13MonH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13CpbX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Ref = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC13Cdc = New System.Windows.Forms.TextBox()
        Me.TxtC13Nv1 = New System.Windows.Forms.TextBox()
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
        Me.TxtC13NV4 = New System.Windows.Forms.TextBox()
        Me.TxtC13NV3 = New System.Windows.Forms.TextBox()
        Me.LblC13CDC = New System.Windows.Forms.Label()
        Me.TxtC13NV2 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtSalAnter
        '
        Me.TxtSalAnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalAnter.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtSalAnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalAnter.Location = New System.Drawing.Point(117, 11)
        Me.TxtSalAnter.Name = "TxtSalAnter"
        Me.TxtSalAnter.ReadOnly = True
        Me.TxtSalAnter.Size = New System.Drawing.Size(128, 20)
        Me.TxtSalAnter.TabIndex = 321
        Me.TxtSalAnter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 21)
        Me.Label1.TabIndex = 322
        Me.Label1.Text = "Saldo Anterior:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtTotDebe
        '
        Me.TxtTotDebe.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotDebe.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotDebe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotDebe.Location = New System.Drawing.Point(117, 34)
        Me.TxtTotDebe.Name = "TxtTotDebe"
        Me.TxtTotDebe.ReadOnly = True
        Me.TxtTotDebe.Size = New System.Drawing.Size(128, 20)
        Me.TxtTotDebe.TabIndex = 314
        Me.TxtTotDebe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSalActual
        '
        Me.TxtSalActual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSalActual.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtSalActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSalActual.Location = New System.Drawing.Point(117, 80)
        Me.TxtSalActual.Name = "TxtSalActual"
        Me.TxtSalActual.ReadOnly = True
        Me.TxtSalActual.Size = New System.Drawing.Size(128, 20)
        Me.TxtSalActual.TabIndex = 323
        Me.TxtSalActual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtTotHaber
        '
        Me.TxtTotHaber.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotHaber.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.TxtTotHaber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotHaber.Location = New System.Drawing.Point(117, 57)
        Me.TxtTotHaber.Name = "TxtTotHaber"
        Me.TxtTotHaber.ReadOnly = True
        Me.TxtTotHaber.Size = New System.Drawing.Size(128, 20)
        Me.TxtTotHaber.TabIndex = 315
        Me.TxtTotHaber.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(8, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 20)
        Me.Label10.TabIndex = 324
        Me.Label10.Text = "Debe:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(8, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 20)
        Me.Label13.TabIndex = 326
        Me.Label13.Text = "Saldo Actual:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(8, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 20)
        Me.Label12.TabIndex = 325
        Me.Label12.Text = "Haber:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(737, 637)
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
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgCon13.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DgCon13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon13.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon13.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DgCon13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C13IdeCpb, Me.C13IdeMov, Me.C13CdcL, Me.C03CtaE, Me.C13Eyp, Me.C13MonD, Me.C13MonH, Me.C13CpbX, Me.C13Ref, Me.C07Nom, Me.C13Cod, Me.C13Sys, Me.C13DoH, Me.C03Nom, Me.C13Ejr, Me.C13Pdo, Me.C13Tip, Me.C13Cpb, Me.C13Nro, Me.BtnCpb, Me.BtnVer})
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
        'C13CdcL
        '
        Me.C13CdcL.DataPropertyName = "C13CdcL"
        Me.C13CdcL.HeaderText = "C./Costo"
        Me.C13CdcL.Name = "C13CdcL"
        Me.C13CdcL.ReadOnly = True
        Me.C13CdcL.Width = 80
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        '
        'C13Eyp
        '
        Me.C13Eyp.DataPropertyName = "C13Eyp"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.NullValue = Nothing
        Me.C13Eyp.DefaultCellStyle = DataGridViewCellStyle24
        Me.C13Eyp.HeaderText = "Ejr-Pdo"
        Me.C13Eyp.Name = "C13Eyp"
        Me.C13Eyp.ReadOnly = True
        Me.C13Eyp.Width = 60
        '
        'C13MonD
        '
        Me.C13MonD.DataPropertyName = "C13MonD"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.Format = "N2"
        Me.C13MonD.DefaultCellStyle = DataGridViewCellStyle25
        Me.C13MonD.HeaderText = "Monto DEBE"
        Me.C13MonD.Name = "C13MonD"
        Me.C13MonD.ReadOnly = True
        Me.C13MonD.Width = 110
        '
        'C13MonH
        '
        Me.C13MonH.DataPropertyName = "C13MonH"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.Format = "N2"
        Me.C13MonH.DefaultCellStyle = DataGridViewCellStyle26
        Me.C13MonH.HeaderText = "Monto HABER"
        Me.C13MonH.Name = "C13MonH"
        Me.C13MonH.ReadOnly = True
        Me.C13MonH.Width = 110
        '
        'C13CpbX
        '
        Me.C13CpbX.DataPropertyName = "C13CpbX"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13CpbX.DefaultCellStyle = DataGridViewCellStyle27
        Me.C13CpbX.HeaderText = "Comprobante"
        Me.C13CpbX.Name = "C13CpbX"
        Me.C13CpbX.ReadOnly = True
        Me.C13CpbX.Width = 80
        '
        'C13Ref
        '
        Me.C13Ref.DataPropertyName = "C13Ref"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N0"
        Me.C13Ref.DefaultCellStyle = DataGridViewCellStyle28
        Me.C13Ref.HeaderText = "Documento"
        Me.C13Ref.Name = "C13Ref"
        Me.C13Ref.ReadOnly = True
        Me.C13Ref.Visible = False
        Me.C13Ref.Width = 70
        '
        'C07Nom
        '
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "Memo"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        Me.C07Nom.Width = 230
        '
        'C13Cod
        '
        Me.C13Cod.DataPropertyName = "C13Cod"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N0"
        Me.C13Cod.DefaultCellStyle = DataGridViewCellStyle29
        Me.C13Cod.HeaderText = "Nro.Memo"
        Me.C13Cod.Name = "C13Cod"
        Me.C13Cod.ReadOnly = True
        Me.C13Cod.Visible = False
        Me.C13Cod.Width = 70
        '
        'C13Sys
        '
        Me.C13Sys.DataPropertyName = "C13Sys"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13Sys.DefaultCellStyle = DataGridViewCellStyle30
        Me.C13Sys.HeaderText = "Sist."
        Me.C13Sys.Name = "C13Sys"
        Me.C13Sys.ReadOnly = True
        Me.C13Sys.Width = 40
        '
        'C13DoH
        '
        Me.C13DoH.DataPropertyName = "C13DoH"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C13DoH.DefaultCellStyle = DataGridViewCellStyle31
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
        Me.BtnCpb.ToolTipText = "Ver Comprobante donde aparece el Asiento"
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
        Me.BtnVer.ToolTipText = "Ver Detalle del Asiento"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(60, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 21)
        Me.Label11.TabIndex = 346
        Me.Label11.Text = "3.C./Costo:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC13Cdc
        '
        Me.TxtC13Cdc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13Cdc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13Cdc.Location = New System.Drawing.Point(187, 103)
        Me.TxtC13Cdc.MaxLength = 2
        Me.TxtC13Cdc.Name = "TxtC13Cdc"
        Me.TxtC13Cdc.Size = New System.Drawing.Size(50, 24)
        Me.TxtC13Cdc.TabIndex = 1
        Me.TxtC13Cdc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13Nv1
        '
        Me.TxtC13Nv1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13Nv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13Nv1.Location = New System.Drawing.Point(245, 103)
        Me.TxtC13Nv1.MaxLength = 2
        Me.TxtC13Nv1.Name = "TxtC13Nv1"
        Me.TxtC13Nv1.Size = New System.Drawing.Size(32, 24)
        Me.TxtC13Nv1.TabIndex = 2
        Me.TxtC13Nv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Brown
        Me.LblCanReg.Location = New System.Drawing.Point(53, 648)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(174, 15)
        Me.LblCanReg.TabIndex = 345
        Me.LblCanReg.Text = "Registros Seleccionados: "
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPdoH
        '
        Me.TxtPdoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoH.Location = New System.Drawing.Point(493, 77)
        Me.TxtPdoH.MaxLength = 2
        Me.TxtPdoH.Name = "TxtPdoH"
        Me.TxtPdoH.Size = New System.Drawing.Size(37, 22)
        Me.TxtPdoH.TabIndex = 9
        Me.TxtPdoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(433, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 18)
        Me.Label9.TabIndex = 344
        Me.Label9.Text = "Hasta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(247, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 18)
        Me.Label7.TabIndex = 343
        Me.Label7.Text = "Período Desde:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(59, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 21)
        Me.Label8.TabIndex = 342
        Me.Label8.Text = "2.Ejercicio :"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtPdoD
        '
        Me.TxtPdoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPdoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdoD.Location = New System.Drawing.Point(377, 77)
        Me.TxtPdoD.MaxLength = 2
        Me.TxtPdoD.Name = "TxtPdoD"
        Me.TxtPdoD.Size = New System.Drawing.Size(39, 22)
        Me.TxtPdoD.TabIndex = 8
        Me.TxtPdoD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtEjr
        '
        Me.TxtEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEjr.Location = New System.Drawing.Point(187, 77)
        Me.TxtEjr.MaxLength = 4
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.Size = New System.Drawing.Size(50, 22)
        Me.TxtEjr.TabIndex = 7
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
        Me.LblCia.TabIndex = 340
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
        Me.Label3.TabIndex = 348
        Me.Label3.Text = "Corte de Cuenta por:  CENTRO  DE  COSTO"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(889, 637)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(100, 30)
        Me.BtnBuscar.TabIndex = 22
        Me.BtnBuscar.Text = "Enter"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1008, 637)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 30)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtC13NV4
        '
        Me.TxtC13NV4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV4.Location = New System.Drawing.Point(350, 103)
        Me.TxtC13NV4.MaxLength = 2
        Me.TxtC13NV4.Name = "TxtC13NV4"
        Me.TxtC13NV4.Size = New System.Drawing.Size(32, 24)
        Me.TxtC13NV4.TabIndex = 5
        Me.TxtC13NV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC13NV3
        '
        Me.TxtC13NV3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV3.Location = New System.Drawing.Point(315, 103)
        Me.TxtC13NV3.MaxLength = 2
        Me.TxtC13NV3.Name = "TxtC13NV3"
        Me.TxtC13NV3.Size = New System.Drawing.Size(32, 24)
        Me.TxtC13NV3.TabIndex = 4
        Me.TxtC13NV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC13CDC
        '
        Me.LblC13CDC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC13CDC.AutoSize = True
        Me.LblC13CDC.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC13CDC.ForeColor = System.Drawing.Color.Brown
        Me.LblC13CDC.Location = New System.Drawing.Point(388, 103)
        Me.LblC13CDC.Name = "LblC13CDC"
        Me.LblC13CDC.Size = New System.Drawing.Size(19, 20)
        Me.LblC13CDC.TabIndex = 355
        Me.LblC13CDC.Text = "-  "
        Me.LblC13CDC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC13NV2
        '
        Me.TxtC13NV2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC13NV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC13NV2.Location = New System.Drawing.Point(280, 103)
        Me.TxtC13NV2.MaxLength = 2
        Me.TxtC13NV2.Name = "TxtC13NV2"
        Me.TxtC13NV2.Size = New System.Drawing.Size(32, 24)
        Me.TxtC13NV2.TabIndex = 3
        Me.TxtC13NV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TxtSalAnter)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TxtTotDebe)
        Me.Panel1.Controls.Add(Me.TxtTotHaber)
        Me.Panel1.Controls.Add(Me.TxtSalActual)
        Me.Panel1.Location = New System.Drawing.Point(855, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(253, 110)
        Me.Panel1.TabIndex = 356
        '
        'CH1309a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1163, 681)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtC13NV4)
        Me.Controls.Add(Me.TxtC13NV3)
        Me.Controls.Add(Me.LblC13CDC)
        Me.Controls.Add(Me.TxtC13NV2)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.DgCon13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC13Cdc)
        Me.Controls.Add(Me.TxtC13Nv1)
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
        Me.Name = "CH1309a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1309a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgCon13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtSalAnter As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtTotDebe As TextBox
    Friend WithEvents TxtSalActual As TextBox
    Friend WithEvents TxtTotHaber As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents BtnImprimir As Button
    Friend WithEvents DgCon13 As DataGridView
    Friend WithEvents Label11 As Label
    Friend WithEvents TxtC13Cdc As TextBox
    Friend WithEvents TxtC13Nv1 As TextBox
    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtPdoH As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtPdoD As TextBox
    Friend WithEvents TxtEjr As TextBox
    Friend WithEvents LblCia As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtC13NV4 As TextBox
    Friend WithEvents TxtC13NV3 As TextBox
    Friend WithEvents LblC13CDC As Label
    Friend WithEvents TxtC13NV2 As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents C13IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C13IdeMov As DataGridViewTextBoxColumn
    Friend WithEvents C13CdcL As DataGridViewTextBoxColumn
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C13Eyp As DataGridViewTextBoxColumn
    Friend WithEvents C13MonD As DataGridViewTextBoxColumn
    Friend WithEvents C13MonH As DataGridViewTextBoxColumn
    Friend WithEvents C13CpbX As DataGridViewTextBoxColumn
    Friend WithEvents C13Ref As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C13Cod As DataGridViewTextBoxColumn
    Friend WithEvents C13Sys As DataGridViewTextBoxColumn
    Friend WithEvents C13DoH As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C13Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C13Pdo As DataGridViewTextBoxColumn
    Friend WithEvents C13Tip As DataGridViewTextBoxColumn
    Friend WithEvents C13Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C13Nro As DataGridViewTextBoxColumn
    Friend WithEvents BtnCpb As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
