<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3406m
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTot04 = New System.Windows.Forms.Label()
        Me.LblTot03 = New System.Windows.Forms.Label()
        Me.LblTot02 = New System.Windows.Forms.Label()
        Me.LblTot01 = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.LblTot00 = New System.Windows.Forms.Label()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DgInv34 = New System.Windows.Forms.DataGridView()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblTot05 = New System.Windows.Forms.Label()
        Me.LblMoneda = New System.Windows.Forms.Label()
        Me.LblTot11 = New System.Windows.Forms.Label()
        Me.LblTot10 = New System.Windows.Forms.Label()
        Me.LblTot09 = New System.Windows.Forms.Label()
        Me.LblTot08 = New System.Windows.Forms.Label()
        Me.LblTot07 = New System.Windows.Forms.Label()
        Me.LblTot06 = New System.Windows.Forms.Label()
        Me.LblTot12 = New System.Windows.Forms.Label()
        Me.I02NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes00 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaMes11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtaTotal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTot04
        '
        Me.LblTot04.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot04.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot04.Location = New System.Drawing.Point(566, 95)
        Me.LblTot04.Name = "LblTot04"
        Me.LblTot04.Size = New System.Drawing.Size(100, 23)
        Me.LblTot04.TabIndex = 272
        Me.LblTot04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot03
        '
        Me.LblTot03.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot03.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot03.Location = New System.Drawing.Point(466, 95)
        Me.LblTot03.Name = "LblTot03"
        Me.LblTot03.Size = New System.Drawing.Size(100, 23)
        Me.LblTot03.TabIndex = 271
        Me.LblTot03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot02
        '
        Me.LblTot02.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot02.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot02.Location = New System.Drawing.Point(366, 95)
        Me.LblTot02.Name = "LblTot02"
        Me.LblTot02.Size = New System.Drawing.Size(100, 23)
        Me.LblTot02.TabIndex = 270
        Me.LblTot02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot01
        '
        Me.LblTot01.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot01.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot01.Location = New System.Drawing.Point(266, 95)
        Me.LblTot01.Name = "LblTot01"
        Me.LblTot01.Size = New System.Drawing.Size(100, 23)
        Me.LblTot01.TabIndex = 269
        Me.LblTot01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFecha
        '
        Me.LblFecha.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFecha.BackColor = System.Drawing.Color.Teal
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFecha.Location = New System.Drawing.Point(627, 61)
        Me.LblFecha.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(174, 22)
        Me.LblFecha.TabIndex = 268
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot00
        '
        Me.LblTot00.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot00.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot00.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot00.Location = New System.Drawing.Point(166, 95)
        Me.LblTot00.Name = "LblTot00"
        Me.LblTot00.Size = New System.Drawing.Size(100, 23)
        Me.LblTot00.TabIndex = 267
        Me.LblTot00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Checked = True
        Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(834, 64)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(108, 19)
        Me.CBUsd.TabIndex = 266
        Me.CBUsd.Text = "Mostrar USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(1284, 43)
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(70, 40)
        Me.BtnPrint.TabIndex = 265
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1362, 43)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 263
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1441, 43)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 264
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DgInv34
        '
        Me.DgInv34.AllowUserToAddRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgInv34.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv34.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv34.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgInv34.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv34.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I02NAM, Me.I10NAM, Me.VtaMes00, Me.VtaMes01, Me.VtaMes02, Me.VtaMes03, Me.VtaMes04, Me.VtaMes05, Me.VtaMes06, Me.VtaMes07, Me.VtaMes08, Me.VtaMes09, Me.VtaMes10, Me.VtaMes11, Me.VtaTotal})
        Me.DgInv34.Location = New System.Drawing.Point(25, 120)
        Me.DgInv34.Name = "DgInv34"
        Me.DgInv34.RowHeadersWidth = 21
        Me.DgInv34.Size = New System.Drawing.Size(1486, 637)
        Me.DgInv34.TabIndex = 262
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(113, 96)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(40, 22)
        Me.TxtTip.TabIndex = 261
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(1113, 63)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(120, 22)
        Me.DateHasta.TabIndex = 255
        Me.DateHasta.Value = New Date(2024, 3, 7, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(1009, 62)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 22)
        Me.Label6.TabIndex = 260
        Me.Label6.Text = "Fecha Hasta: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(1113, 39)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(120, 22)
        Me.DateDesde.TabIndex = 254
        Me.DateDesde.Value = New Date(2024, 3, 7, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(1009, 40)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 22)
        Me.Label7.TabIndex = 259
        Me.Label7.Text = "Fecha Desde: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(54, 97)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(40, 21)
        Me.TxtAge.TabIndex = 258
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.BackColor = System.Drawing.Color.Teal
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCiaNam.Location = New System.Drawing.Point(51, 61)
        Me.LblCiaNam.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(576, 22)
        Me.LblCiaNam.TabIndex = 257
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(51, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 21)
        Me.Label1.TabIndex = 256
        Me.Label1.Text = "RESUMEN  DE VENTAS DEL EJERCICIO POR MES"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot05
        '
        Me.LblTot05.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot05.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot05.Location = New System.Drawing.Point(666, 95)
        Me.LblTot05.Name = "LblTot05"
        Me.LblTot05.Size = New System.Drawing.Size(100, 23)
        Me.LblTot05.TabIndex = 273
        Me.LblTot05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMoneda
        '
        Me.LblMoneda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMoneda.BackColor = System.Drawing.Color.Teal
        Me.LblMoneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMoneda.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMoneda.Location = New System.Drawing.Point(627, 40)
        Me.LblMoneda.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblMoneda.Name = "LblMoneda"
        Me.LblMoneda.Size = New System.Drawing.Size(174, 22)
        Me.LblMoneda.TabIndex = 274
        Me.LblMoneda.Text = "Moneda: "
        Me.LblMoneda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot11
        '
        Me.LblTot11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot11.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot11.Location = New System.Drawing.Point(1266, 95)
        Me.LblTot11.Name = "LblTot11"
        Me.LblTot11.Size = New System.Drawing.Size(100, 23)
        Me.LblTot11.TabIndex = 280
        Me.LblTot11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot10
        '
        Me.LblTot10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot10.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot10.Location = New System.Drawing.Point(1166, 95)
        Me.LblTot10.Name = "LblTot10"
        Me.LblTot10.Size = New System.Drawing.Size(100, 23)
        Me.LblTot10.TabIndex = 279
        Me.LblTot10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot09
        '
        Me.LblTot09.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot09.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot09.Location = New System.Drawing.Point(1066, 95)
        Me.LblTot09.Name = "LblTot09"
        Me.LblTot09.Size = New System.Drawing.Size(100, 23)
        Me.LblTot09.TabIndex = 278
        Me.LblTot09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot08
        '
        Me.LblTot08.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot08.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot08.Location = New System.Drawing.Point(966, 95)
        Me.LblTot08.Name = "LblTot08"
        Me.LblTot08.Size = New System.Drawing.Size(100, 23)
        Me.LblTot08.TabIndex = 277
        Me.LblTot08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot07
        '
        Me.LblTot07.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot07.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot07.Location = New System.Drawing.Point(866, 95)
        Me.LblTot07.Name = "LblTot07"
        Me.LblTot07.Size = New System.Drawing.Size(100, 23)
        Me.LblTot07.TabIndex = 276
        Me.LblTot07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot06
        '
        Me.LblTot06.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot06.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot06.Location = New System.Drawing.Point(766, 95)
        Me.LblTot06.Name = "LblTot06"
        Me.LblTot06.Size = New System.Drawing.Size(100, 23)
        Me.LblTot06.TabIndex = 275
        Me.LblTot06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTot12
        '
        Me.LblTot12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTot12.BackColor = System.Drawing.Color.LightCoral
        Me.LblTot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTot12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTot12.Location = New System.Drawing.Point(1370, 95)
        Me.LblTot12.Name = "LblTot12"
        Me.LblTot12.Size = New System.Drawing.Size(122, 23)
        Me.LblTot12.TabIndex = 281
        Me.LblTot12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I02NAM
        '
        Me.I02NAM.DataPropertyName = "I02NAM"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02NAM.DefaultCellStyle = DataGridViewCellStyle4
        Me.I02NAM.HeaderText = "Age."
        Me.I02NAM.Name = "I02NAM"
        Me.I02NAM.ToolTipText = "Agencia"
        Me.I02NAM.Width = 60
        '
        'I10NAM
        '
        Me.I10NAM.DataPropertyName = "I10NAM"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10NAM.DefaultCellStyle = DataGridViewCellStyle5
        Me.I10NAM.HeaderText = "Div."
        Me.I10NAM.Name = "I10NAM"
        Me.I10NAM.ToolTipText = "Division"
        Me.I10NAM.Width = 60
        '
        'VtaMes00
        '
        Me.VtaMes00.DataPropertyName = "VtaMes00"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.VtaMes00.DefaultCellStyle = DataGridViewCellStyle6
        Me.VtaMes00.HeaderText = "Mes: 00"
        Me.VtaMes00.Name = "VtaMes00"
        '
        'VtaMes01
        '
        Me.VtaMes01.DataPropertyName = "VtaMes01"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        Me.VtaMes01.DefaultCellStyle = DataGridViewCellStyle7
        Me.VtaMes01.HeaderText = "Mes: 01 "
        Me.VtaMes01.Name = "VtaMes01"
        '
        'VtaMes02
        '
        Me.VtaMes02.DataPropertyName = "VtaMes02"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        Me.VtaMes02.DefaultCellStyle = DataGridViewCellStyle8
        Me.VtaMes02.HeaderText = "Mes: 02"
        Me.VtaMes02.Name = "VtaMes02"
        '
        'VtaMes03
        '
        Me.VtaMes03.DataPropertyName = "VtaMes03"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N0"
        Me.VtaMes03.DefaultCellStyle = DataGridViewCellStyle9
        Me.VtaMes03.HeaderText = "Mes: 03"
        Me.VtaMes03.Name = "VtaMes03"
        '
        'VtaMes04
        '
        Me.VtaMes04.DataPropertyName = "VtaMes04"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        Me.VtaMes04.DefaultCellStyle = DataGridViewCellStyle10
        Me.VtaMes04.HeaderText = "Mes: 04"
        Me.VtaMes04.Name = "VtaMes04"
        '
        'VtaMes05
        '
        Me.VtaMes05.DataPropertyName = "VtaMes05"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        Me.VtaMes05.DefaultCellStyle = DataGridViewCellStyle11
        Me.VtaMes05.HeaderText = "Mes: 05"
        Me.VtaMes05.Name = "VtaMes05"
        '
        'VtaMes06
        '
        Me.VtaMes06.DataPropertyName = "VtaMes06"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        Me.VtaMes06.DefaultCellStyle = DataGridViewCellStyle12
        Me.VtaMes06.HeaderText = "Mes: 06"
        Me.VtaMes06.Name = "VtaMes06"
        '
        'VtaMes07
        '
        Me.VtaMes07.DataPropertyName = "VtaMes07"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        Me.VtaMes07.DefaultCellStyle = DataGridViewCellStyle13
        Me.VtaMes07.HeaderText = "Mes: 07"
        Me.VtaMes07.Name = "VtaMes07"
        '
        'VtaMes08
        '
        Me.VtaMes08.DataPropertyName = "VtaMes08"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N0"
        Me.VtaMes08.DefaultCellStyle = DataGridViewCellStyle14
        Me.VtaMes08.HeaderText = "Mes: 08"
        Me.VtaMes08.Name = "VtaMes08"
        '
        'VtaMes09
        '
        Me.VtaMes09.DataPropertyName = "VtaMes09"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N0"
        Me.VtaMes09.DefaultCellStyle = DataGridViewCellStyle15
        Me.VtaMes09.HeaderText = "Mes: 09"
        Me.VtaMes09.Name = "VtaMes09"
        '
        'VtaMes10
        '
        Me.VtaMes10.DataPropertyName = "VtaMes10"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N0"
        Me.VtaMes10.DefaultCellStyle = DataGridViewCellStyle16
        Me.VtaMes10.HeaderText = "Mes: 10"
        Me.VtaMes10.Name = "VtaMes10"
        '
        'VtaMes11
        '
        Me.VtaMes11.DataPropertyName = "VtaMes11"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N0"
        Me.VtaMes11.DefaultCellStyle = DataGridViewCellStyle17
        Me.VtaMes11.HeaderText = "Mes: 11"
        Me.VtaMes11.Name = "VtaMes11"
        '
        'VtaTotal
        '
        Me.VtaTotal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VtaTotal.DataPropertyName = "VtaTotal"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = "0"
        Me.VtaTotal.DefaultCellStyle = DataGridViewCellStyle1
        Me.VtaTotal.HeaderText = "Venta Total"
        Me.VtaTotal.Name = "VtaTotal"
        '
        'In3406m
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1536, 784)
        Me.Controls.Add(Me.LblTot12)
        Me.Controls.Add(Me.LblTot11)
        Me.Controls.Add(Me.LblTot10)
        Me.Controls.Add(Me.LblTot09)
        Me.Controls.Add(Me.LblTot08)
        Me.Controls.Add(Me.LblTot07)
        Me.Controls.Add(Me.LblTot06)
        Me.Controls.Add(Me.LblMoneda)
        Me.Controls.Add(Me.LblTot05)
        Me.Controls.Add(Me.LblTot04)
        Me.Controls.Add(Me.LblTot03)
        Me.Controls.Add(Me.LblTot02)
        Me.Controls.Add(Me.LblTot01)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.LblTot00)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv34)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.Label1)
        Me.Name = "In3406m"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3406m"
        CType(Me.DgInv34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTot04 As Label
    Friend WithEvents LblTot03 As Label
    Friend WithEvents LblTot02 As Label
    Friend WithEvents LblTot01 As Label
    Friend WithEvents LblFecha As Label
    Friend WithEvents LblTot00 As Label
    Friend WithEvents CBUsd As CheckBox
    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DgInv34 As DataGridView
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblTot05 As Label
    Friend WithEvents LblMoneda As Label
    Friend WithEvents LblTot11 As Label
    Friend WithEvents LblTot10 As Label
    Friend WithEvents LblTot09 As Label
    Friend WithEvents LblTot08 As Label
    Friend WithEvents LblTot07 As Label
    Friend WithEvents LblTot06 As Label
    Friend WithEvents LblTot12 As Label
    Friend WithEvents I02NAM As DataGridViewTextBoxColumn
    Friend WithEvents I10NAM As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes00 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes01 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes02 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes03 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes04 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes05 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes06 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes07 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes08 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes09 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes10 As DataGridViewTextBoxColumn
    Friend WithEvents VtaMes11 As DataGridViewTextBoxColumn
    Friend WithEvents VtaTotal As DataGridViewTextBoxColumn
End Class
