<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2809c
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
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2809c))
        Me.LblCanVta = New System.Windows.Forms.Label()
        Me.LblMonCpa = New System.Windows.Forms.Label()
        Me.LblCanCpa = New System.Windows.Forms.Label()
        Me.TxtLibInv = New System.Windows.Forms.TextBox()
        Me.LblCanInv = New System.Windows.Forms.Label()
        Me.TotCosMes = New System.Windows.Forms.Label()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.LblNroLista = New System.Windows.Forms.Label()
        Me.CBVerUsd = New System.Windows.Forms.CheckBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblTip = New System.Windows.Forms.Label()
        Me.LblFab = New System.Windows.Forms.Label()
        Me.LblNam = New System.Windows.Forms.Label()
        Me.I28aFeh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosIniB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosIniD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanCpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28MonCpaB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28MonCpaD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanMov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosMesB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosMesD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28ExiFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosUniB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosUniD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosFinB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CosFinD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanVta
        '
        Me.LblCanVta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanVta.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanVta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanVta.Location = New System.Drawing.Point(588, 93)
        Me.LblCanVta.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanVta.Name = "LblCanVta"
        Me.LblCanVta.Size = New System.Drawing.Size(50, 22)
        Me.LblCanVta.TabIndex = 186
        Me.LblCanVta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonCpa
        '
        Me.LblMonCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblMonCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonCpa.Location = New System.Drawing.Point(403, 93)
        Me.LblMonCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblMonCpa.Name = "LblMonCpa"
        Me.LblMonCpa.Size = New System.Drawing.Size(121, 22)
        Me.LblMonCpa.TabIndex = 185
        Me.LblMonCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanCpa
        '
        Me.LblCanCpa.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanCpa.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanCpa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanCpa.Location = New System.Drawing.Point(348, 93)
        Me.LblCanCpa.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanCpa.Name = "LblCanCpa"
        Me.LblCanCpa.Size = New System.Drawing.Size(53, 22)
        Me.LblCanCpa.TabIndex = 184
        Me.LblCanCpa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtLibInv
        '
        Me.TxtLibInv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLibInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibInv.ForeColor = System.Drawing.Color.Navy
        Me.TxtLibInv.Location = New System.Drawing.Point(465, 20)
        Me.TxtLibInv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLibInv.MaxLength = 11
        Me.TxtLibInv.Name = "TxtLibInv"
        Me.TxtLibInv.Size = New System.Drawing.Size(132, 22)
        Me.TxtLibInv.TabIndex = 182
        Me.TxtLibInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanInv
        '
        Me.LblCanInv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanInv.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanInv.Location = New System.Drawing.Point(528, 93)
        Me.LblCanInv.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanInv.Name = "LblCanInv"
        Me.LblCanInv.Size = New System.Drawing.Size(50, 22)
        Me.LblCanInv.TabIndex = 181
        Me.LblCanInv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TotCosMes
        '
        Me.TotCosMes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TotCosMes.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TotCosMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCosMes.Location = New System.Drawing.Point(702, 94)
        Me.TotCosMes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TotCosMes.Name = "TotCosMes"
        Me.TotCosMes.Size = New System.Drawing.Size(112, 22)
        Me.TotCosMes.TabIndex = 180
        Me.TotCosMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(700, 71)
        Me.DateHasta.MaxDate = New Date(2051, 12, 31, 0, 0, 0, 0)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(111, 20)
        Me.DateHasta.TabIndex = 179
        '
        'LblNroLista
        '
        Me.LblNroLista.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNroLista.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNroLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNroLista.Location = New System.Drawing.Point(700, 47)
        Me.LblNroLista.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNroLista.Name = "LblNroLista"
        Me.LblNroLista.Size = New System.Drawing.Size(111, 22)
        Me.LblNroLista.TabIndex = 178
        Me.LblNroLista.Text = "FECHA"
        Me.LblNroLista.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBVerUsd
        '
        Me.CBVerUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBVerUsd.AutoSize = True
        Me.CBVerUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CBVerUsd.Location = New System.Drawing.Point(53, 24)
        Me.CBVerUsd.Name = "CBVerUsd"
        Me.CBVerUsd.Size = New System.Drawing.Size(75, 17)
        Me.CBVerUsd.TabIndex = 172
        Me.CBVerUsd.Text = "Ver USD"
        Me.CBVerUsd.UseVisualStyleBackColor = True
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.Window
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1009, 22)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(150, 21)
        Me.LblCanReg.TabIndex = 177
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.DG21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I28aFeh, Me.I28ExiIni, Me.I28CosIniB, Me.I28CosIniD, Me.I28CanCpa, Me.I28MonCpaB, Me.I28MonCpaD, Me.I28CanMov, Me.I28CanVta, Me.I28CanTot, Me.I28CosMesB, Me.I28CosMesD, Me.I28ExiFin, Me.I28CosUniB, Me.I28CosUniD, Me.I28CosFinB, Me.I28CosFinD, Me.BtnVer})
        Me.DG21.Location = New System.Drawing.Point(30, 117)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1140, 624)
        Me.DG21.TabIndex = 171
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1009, 47)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(72, 39)
        Me.BtnBuscar.TabIndex = 174
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1088, 47)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(72, 39)
        Me.BtnSalir.TabIndex = 175
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(51, 47)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(589, 24)
        Me.LblTit.TabIndex = 176
        Me.LblTit.Text = "Valorizada"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(51, 71)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 22)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Producto: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTip
        '
        Me.LblTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTip.BackColor = System.Drawing.Color.Teal
        Me.LblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTip.Location = New System.Drawing.Point(129, 71)
        Me.LblTip.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTip.Name = "LblTip"
        Me.LblTip.Size = New System.Drawing.Size(100, 22)
        Me.LblTip.TabIndex = 188
        Me.LblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFab
        '
        Me.LblFab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFab.BackColor = System.Drawing.Color.Teal
        Me.LblFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblFab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFab.Location = New System.Drawing.Point(230, 71)
        Me.LblFab.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblFab.Name = "LblFab"
        Me.LblFab.Size = New System.Drawing.Size(100, 22)
        Me.LblFab.TabIndex = 189
        Me.LblFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNam
        '
        Me.LblNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNam.BackColor = System.Drawing.Color.Teal
        Me.LblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNam.Location = New System.Drawing.Point(331, 71)
        Me.LblNam.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(309, 22)
        Me.LblNam.TabIndex = 190
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I28aFeh
        '
        Me.I28aFeh.DataPropertyName = "I28aFeh"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28aFeh.DefaultCellStyle = DataGridViewCellStyle1
        Me.I28aFeh.HeaderText = "Fin de Mes"
        Me.I28aFeh.Name = "I28aFeh"
        Me.I28aFeh.ReadOnly = True
        Me.I28aFeh.ToolTipText = "Fecha de Ultimo Mov."
        Me.I28aFeh.Width = 104
        '
        'I28ExiIni
        '
        Me.I28ExiIni.DataPropertyName = "I28ExiIni"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.I28ExiIni.DefaultCellStyle = DataGridViewCellStyle2
        Me.I28ExiIni.HeaderText = "Exi.Inicial"
        Me.I28ExiIni.Name = "I28ExiIni"
        Me.I28ExiIni.ReadOnly = True
        Me.I28ExiIni.ToolTipText = "Existencia Inicial"
        Me.I28ExiIni.Width = 70
        '
        'I28CosIniB
        '
        Me.I28CosIniB.DataPropertyName = "I28CosIniB"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.Format = "N2"
        Me.I28CosIniB.DefaultCellStyle = DataGridViewCellStyle3
        Me.I28CosIniB.HeaderText = "Bs. Costo Inicial"
        Me.I28CosIniB.Name = "I28CosIniB"
        Me.I28CosIniB.ReadOnly = True
        Me.I28CosIniB.ToolTipText = "Bs. Costo Inicial"
        Me.I28CosIniB.Width = 120
        '
        'I28CosIniD
        '
        Me.I28CosIniD.DataPropertyName = "I28CosIniD"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.I28CosIniD.DefaultCellStyle = DataGridViewCellStyle4
        Me.I28CosIniD.HeaderText = "Us. Costo Inicial"
        Me.I28CosIniD.Name = "I28CosIniD"
        Me.I28CosIniD.ReadOnly = True
        Me.I28CosIniD.ToolTipText = "Us. Costo Inicial"
        Me.I28CosIniD.Visible = False
        Me.I28CosIniD.Width = 120
        '
        'I28CanCpa
        '
        Me.I28CanCpa.DataPropertyName = "I28CanCpa"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.I28CanCpa.DefaultCellStyle = DataGridViewCellStyle5
        Me.I28CanCpa.HeaderText = "Compras"
        Me.I28CanCpa.Name = "I28CanCpa"
        Me.I28CanCpa.ReadOnly = True
        Me.I28CanCpa.ToolTipText = "Unidades Compradas"
        Me.I28CanCpa.Width = 60
        '
        'I28MonCpaB
        '
        Me.I28MonCpaB.DataPropertyName = "I28MonCpaB"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.I28MonCpaB.DefaultCellStyle = DataGridViewCellStyle6
        Me.I28MonCpaB.HeaderText = "Bs. Compra"
        Me.I28MonCpaB.Name = "I28MonCpaB"
        Me.I28MonCpaB.ReadOnly = True
        Me.I28MonCpaB.ToolTipText = "Bs. Monto Compra"
        Me.I28MonCpaB.Width = 120
        '
        'I28MonCpaD
        '
        Me.I28MonCpaD.DataPropertyName = "I28MonCpaD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I28MonCpaD.DefaultCellStyle = DataGridViewCellStyle7
        Me.I28MonCpaD.HeaderText = "Us. Compra"
        Me.I28MonCpaD.Name = "I28MonCpaD"
        Me.I28MonCpaD.ReadOnly = True
        Me.I28MonCpaD.ToolTipText = "Us. Monto Compra"
        Me.I28MonCpaD.Visible = False
        Me.I28MonCpaD.Width = 120
        '
        'I28CanMov
        '
        Me.I28CanMov.DataPropertyName = "I28CanMov"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        Me.I28CanMov.DefaultCellStyle = DataGridViewCellStyle8
        Me.I28CanMov.HeaderText = "Mov/Inv"
        Me.I28CanMov.Name = "I28CanMov"
        Me.I28CanMov.ReadOnly = True
        Me.I28CanMov.ToolTipText = "Mov. Interno"
        Me.I28CanMov.Width = 60
        '
        'I28CanVta
        '
        Me.I28CanVta.DataPropertyName = "I28CanVta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.Format = "N0"
        Me.I28CanVta.DefaultCellStyle = DataGridViewCellStyle9
        Me.I28CanVta.HeaderText = "Ventas"
        Me.I28CanVta.Name = "I28CanVta"
        Me.I28CanVta.ReadOnly = True
        Me.I28CanVta.ToolTipText = "Unidades Vendidas"
        Me.I28CanVta.Width = 60
        '
        'I28CanTot
        '
        Me.I28CanTot.DataPropertyName = "I28CanTot"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.I28CanTot.DefaultCellStyle = DataGridViewCellStyle10
        Me.I28CanTot.HeaderText = "Exi. Mes"
        Me.I28CanTot.Name = "I28CanTot"
        Me.I28CanTot.ReadOnly = True
        Me.I28CanTot.ToolTipText = "Saldo del Mes"
        Me.I28CanTot.Width = 60
        '
        'I28CosMesB
        '
        Me.I28CosMesB.DataPropertyName = "I28CosMesB"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I28CosMesB.DefaultCellStyle = DataGridViewCellStyle11
        Me.I28CosMesB.HeaderText = "Bs. Costo del Mes"
        Me.I28CosMesB.Name = "I28CosMesB"
        Me.I28CosMesB.ReadOnly = True
        Me.I28CosMesB.ToolTipText = "Bs. Costo del Mes"
        Me.I28CosMesB.Width = 110
        '
        'I28CosMesD
        '
        Me.I28CosMesD.DataPropertyName = "I28CosMesD"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I28CosMesD.DefaultCellStyle = DataGridViewCellStyle12
        Me.I28CosMesD.HeaderText = "Us. Costo del Mes"
        Me.I28CosMesD.Name = "I28CosMesD"
        Me.I28CosMesD.ReadOnly = True
        Me.I28CosMesD.ToolTipText = "Us. Costo del Mes"
        Me.I28CosMesD.Visible = False
        Me.I28CosMesD.Width = 110
        '
        'I28ExiFin
        '
        Me.I28ExiFin.DataPropertyName = "I28ExiFin"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        Me.I28ExiFin.DefaultCellStyle = DataGridViewCellStyle13
        Me.I28ExiFin.HeaderText = "Exi. Final"
        Me.I28ExiFin.Name = "I28ExiFin"
        Me.I28ExiFin.ReadOnly = True
        Me.I28ExiFin.Width = 70
        '
        'I28CosUniB
        '
        Me.I28CosUniB.DataPropertyName = "I28CosUniB"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I28CosUniB.DefaultCellStyle = DataGridViewCellStyle14
        Me.I28CosUniB.HeaderText = "Bs. Costo Unit."
        Me.I28CosUniB.Name = "I28CosUniB"
        Me.I28CosUniB.ReadOnly = True
        Me.I28CosUniB.ToolTipText = "Bs. Costo Unitario Calculado "
        '
        'I28CosUniD
        '
        Me.I28CosUniD.DataPropertyName = "I28CosUniD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I28CosUniD.DefaultCellStyle = DataGridViewCellStyle15
        Me.I28CosUniD.HeaderText = "Us. Costo Unit."
        Me.I28CosUniD.Name = "I28CosUniD"
        Me.I28CosUniD.ReadOnly = True
        Me.I28CosUniD.ToolTipText = "Us. Costo Unitario Calculado "
        Me.I28CosUniD.Visible = False
        '
        'I28CosFinB
        '
        Me.I28CosFinB.DataPropertyName = "I28CosFinB"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I28CosFinB.DefaultCellStyle = DataGridViewCellStyle16
        Me.I28CosFinB.HeaderText = "Bs. Costo Final"
        Me.I28CosFinB.Name = "I28CosFinB"
        Me.I28CosFinB.ReadOnly = True
        Me.I28CosFinB.ToolTipText = "Bs. Costo a la Fecha"
        Me.I28CosFinB.Width = 120
        '
        'I28CosFinD
        '
        Me.I28CosFinD.DataPropertyName = "I28CosFinD"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I28CosFinD.DefaultCellStyle = DataGridViewCellStyle17
        Me.I28CosFinD.HeaderText = "Us. Costo Final"
        Me.I28CosFinD.Name = "I28CosFinD"
        Me.I28CosFinD.ReadOnly = True
        Me.I28CosFinD.ToolTipText = "Us. Costo a la Fecha"
        Me.I28CosFinD.Visible = False
        Me.I28CosFinD.Width = 120
        '
        'BtnVer
        '
        Me.BtnVer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        '
        'IN2809c
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1204, 761)
        Me.Controls.Add(Me.LblNam)
        Me.Controls.Add(Me.LblFab)
        Me.Controls.Add(Me.LblTip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCanVta)
        Me.Controls.Add(Me.LblMonCpa)
        Me.Controls.Add(Me.LblCanCpa)
        Me.Controls.Add(Me.TxtLibInv)
        Me.Controls.Add(Me.LblCanInv)
        Me.Controls.Add(Me.TotCosMes)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.LblNroLista)
        Me.Controls.Add(Me.CBVerUsd)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DG21)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2809c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2809c"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCanVta As System.Windows.Forms.Label
    Friend WithEvents LblMonCpa As System.Windows.Forms.Label
    Friend WithEvents LblCanCpa As System.Windows.Forms.Label
    Friend WithEvents TxtLibInv As System.Windows.Forms.TextBox
    Friend WithEvents LblCanInv As System.Windows.Forms.Label
    Friend WithEvents TotCosMes As System.Windows.Forms.Label
    Friend WithEvents DateHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblNroLista As System.Windows.Forms.Label
    Friend WithEvents CBVerUsd As System.Windows.Forms.CheckBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Public WithEvents DG21 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblTip As Label
    Friend WithEvents LblFab As Label
    Friend WithEvents LblNam As Label
    Friend WithEvents I28aFeh As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiIni As DataGridViewTextBoxColumn
    Friend WithEvents I28CosIniB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosIniD As DataGridViewTextBoxColumn
    Friend WithEvents I28CanCpa As DataGridViewTextBoxColumn
    Friend WithEvents I28MonCpaB As DataGridViewTextBoxColumn
    Friend WithEvents I28MonCpaD As DataGridViewTextBoxColumn
    Friend WithEvents I28CanMov As DataGridViewTextBoxColumn
    Friend WithEvents I28CanVta As DataGridViewTextBoxColumn
    Friend WithEvents I28CanTot As DataGridViewTextBoxColumn
    Friend WithEvents I28CosMesB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosMesD As DataGridViewTextBoxColumn
    Friend WithEvents I28ExiFin As DataGridViewTextBoxColumn
    Friend WithEvents I28CosUniB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosUniD As DataGridViewTextBoxColumn
    Friend WithEvents I28CosFinB As DataGridViewTextBoxColumn
    Friend WithEvents I28CosFinD As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
