<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2707a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2707a))
        Me.TxtLin = New System.Windows.Forms.TextBox()
        Me.TxtComm = New System.Windows.Forms.TextBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.DateHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG27 = New System.Windows.Forms.DataGridView()
        Me.LblDat1 = New System.Windows.Forms.Label()
        Me.LblDat3 = New System.Windows.Forms.Label()
        Me.LblDat2 = New System.Windows.Forms.Label()
        Me.LblMonB1 = New System.Windows.Forms.Label()
        Me.LblMonB2 = New System.Windows.Forms.Label()
        Me.LblMonB3 = New System.Windows.Forms.Label()
        Me.LblMonD1 = New System.Windows.Forms.Label()
        Me.LblMonD2 = New System.Windows.Forms.Label()
        Me.LblMonD3 = New System.Windows.Forms.Label()
        Me.CkAge = New System.Windows.Forms.CheckBox()
        Me.CkLin = New System.Windows.Forms.CheckBox()
        Me.I34Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10Ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cant1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetBs1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetUs1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cant2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetBs2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetUs2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cant3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetBs3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NetUs3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Cmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtLin
        '
        Me.TxtLin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLin.ForeColor = System.Drawing.Color.Navy
        Me.TxtLin.Location = New System.Drawing.Point(1099, 111)
        Me.TxtLin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLin.MaxLength = 3
        Me.TxtLin.Name = "TxtLin"
        Me.TxtLin.Size = New System.Drawing.Size(40, 21)
        Me.TxtLin.TabIndex = 13
        Me.TxtLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtComm
        '
        Me.TxtComm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtComm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtComm.ForeColor = System.Drawing.Color.Navy
        Me.TxtComm.Location = New System.Drawing.Point(1388, 111)
        Me.TxtComm.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtComm.MaxLength = 3
        Me.TxtComm.Name = "TxtComm"
        Me.TxtComm.Size = New System.Drawing.Size(40, 21)
        Me.TxtComm.TabIndex = 14
        Me.TxtComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(59, 111)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(35, 21)
        Me.TxtTip.TabIndex = 11
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAge
        '
        Me.TxtAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(109, 111)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 2
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(35, 21)
        Me.TxtAge.TabIndex = 12
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(1144, 60)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(70, 40)
        Me.BtnExcel.TabIndex = 8
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'DateHasta
        '
        Me.DateHasta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateHasta.CustomFormat = "dd-MMM-yyyy"
        Me.DateHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateHasta.Location = New System.Drawing.Point(800, 83)
        Me.DateHasta.Name = "DateHasta"
        Me.DateHasta.Size = New System.Drawing.Size(100, 20)
        Me.DateHasta.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(729, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 21)
        Me.Label4.TabIndex = 316
        Me.Label4.Text = "Hasta : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DateDesde
        '
        Me.DateDesde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateDesde.CustomFormat = "dd-MMM-yyyy"
        Me.DateDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDesde.Location = New System.Drawing.Point(800, 60)
        Me.DateDesde.Name = "DateDesde"
        Me.DateDesde.Size = New System.Drawing.Size(100, 20)
        Me.DateDesde.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(729, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 21)
        Me.Label2.TabIndex = 315
        Me.Label2.Text = "Desde : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1229, 60)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 9
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(931, 68)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(94, 13)
        Me.LblCanReg.TabIndex = 313
        Me.LblCanReg.Text = "Can. de Registros:"
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1307, 60)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 10
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(51, 81)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(677, 22)
        Me.LblCia.TabIndex = 312
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(51, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(677, 22)
        Me.Label1.TabIndex = 310
        Me.Label1.Text = "Analisis Resumido de Venta de Productos x Ejercicio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG27
        '
        Me.DG27.AllowUserToAddRows = False
        Me.DG27.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DG27.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG27.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DG27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG27.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG27.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34Cia, Me.I34Tip, Me.I10Ini, Me.I34Age, Me.I02Ini, Me.I34Cant1, Me.I34NetBs1, Me.I34NetUs1, Me.I34Cant2, Me.I34NetBs2, Me.I34NetUs2, Me.I34Cant3, Me.I34NetBs3, Me.I34NetUs3, Me.I11Lin, Me.I11Nam, Me.I11Cmt})
        Me.DG27.Location = New System.Drawing.Point(30, 136)
        Me.DG27.Margin = New System.Windows.Forms.Padding(2)
        Me.DG27.Name = "DG27"
        Me.DG27.ReadOnly = True
        Me.DG27.RowHeadersWidth = 21
        Me.DG27.RowTemplate.Height = 24
        Me.DG27.Size = New System.Drawing.Size(1420, 600)
        Me.DG27.TabIndex = 304
        '
        'LblDat1
        '
        Me.LblDat1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.LblDat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDat1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDat1.Location = New System.Drawing.Point(156, 110)
        Me.LblDat1.Name = "LblDat1"
        Me.LblDat1.Size = New System.Drawing.Size(70, 21)
        Me.LblDat1.TabIndex = 318
        Me.LblDat1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDat3
        '
        Me.LblDat3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.LblDat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDat3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDat3.Location = New System.Drawing.Point(784, 110)
        Me.LblDat3.Name = "LblDat3"
        Me.LblDat3.Size = New System.Drawing.Size(70, 21)
        Me.LblDat3.TabIndex = 319
        Me.LblDat3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDat2
        '
        Me.LblDat2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.LblDat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDat2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblDat2.Location = New System.Drawing.Point(472, 110)
        Me.LblDat2.Name = "LblDat2"
        Me.LblDat2.Size = New System.Drawing.Size(70, 21)
        Me.LblDat2.TabIndex = 320
        Me.LblDat2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonB1
        '
        Me.LblMonB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonB1.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonB1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonB1.Location = New System.Drawing.Point(233, 110)
        Me.LblMonB1.Name = "LblMonB1"
        Me.LblMonB1.Size = New System.Drawing.Size(120, 21)
        Me.LblMonB1.TabIndex = 321
        Me.LblMonB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonB2
        '
        Me.LblMonB2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonB2.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonB2.Location = New System.Drawing.Point(548, 110)
        Me.LblMonB2.Name = "LblMonB2"
        Me.LblMonB2.Size = New System.Drawing.Size(120, 21)
        Me.LblMonB2.TabIndex = 322
        Me.LblMonB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonB3
        '
        Me.LblMonB3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonB3.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonB3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonB3.Location = New System.Drawing.Point(863, 110)
        Me.LblMonB3.Name = "LblMonB3"
        Me.LblMonB3.Size = New System.Drawing.Size(120, 21)
        Me.LblMonB3.TabIndex = 323
        Me.LblMonB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonD1
        '
        Me.LblMonD1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonD1.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonD1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonD1.Location = New System.Drawing.Point(362, 110)
        Me.LblMonD1.Name = "LblMonD1"
        Me.LblMonD1.Size = New System.Drawing.Size(100, 21)
        Me.LblMonD1.TabIndex = 324
        Me.LblMonD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonD2
        '
        Me.LblMonD2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonD2.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonD2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonD2.Location = New System.Drawing.Point(678, 110)
        Me.LblMonD2.Name = "LblMonD2"
        Me.LblMonD2.Size = New System.Drawing.Size(100, 21)
        Me.LblMonD2.TabIndex = 325
        Me.LblMonD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonD3
        '
        Me.LblMonD3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMonD3.BackColor = System.Drawing.Color.MistyRose
        Me.LblMonD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonD3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblMonD3.Location = New System.Drawing.Point(990, 110)
        Me.LblMonD3.Name = "LblMonD3"
        Me.LblMonD3.Size = New System.Drawing.Size(100, 21)
        Me.LblMonD3.TabIndex = 326
        Me.LblMonD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkAge
        '
        Me.CkAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CkAge.AutoSize = True
        Me.CkAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkAge.Location = New System.Drawing.Point(56, 33)
        Me.CkAge.Name = "CkAge"
        Me.CkAge.Size = New System.Drawing.Size(134, 19)
        Me.CkAge.TabIndex = 1
        Me.CkAge.Text = "Ignorar Agencias"
        Me.CkAge.UseVisualStyleBackColor = True
        '
        'CkLin
        '
        Me.CkLin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CkLin.AutoSize = True
        Me.CkLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkLin.Location = New System.Drawing.Point(215, 33)
        Me.CkLin.Name = "CkLin"
        Me.CkLin.Size = New System.Drawing.Size(119, 19)
        Me.CkLin.TabIndex = 2
        Me.CkLin.Text = "Ignorar Lineas"
        Me.CkLin.UseVisualStyleBackColor = True
        '
        'I34Cia
        '
        Me.I34Cia.DataPropertyName = "I34Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.I34Cia.HeaderText = "Cia."
        Me.I34Cia.Name = "I34Cia"
        Me.I34Cia.ReadOnly = True
        Me.I34Cia.Visible = False
        Me.I34Cia.Width = 50
        '
        'I34Tip
        '
        Me.I34Tip.DataPropertyName = "I34Tip"
        Me.I34Tip.HeaderText = "Tipo"
        Me.I34Tip.Name = "I34Tip"
        Me.I34Tip.ReadOnly = True
        Me.I34Tip.Visible = False
        '
        'I10Ini
        '
        Me.I10Ini.DataPropertyName = "I10Ini"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10Ini.DefaultCellStyle = DataGridViewCellStyle4
        Me.I10Ini.HeaderText = "Tipo"
        Me.I10Ini.Name = "I10Ini"
        Me.I10Ini.ReadOnly = True
        Me.I10Ini.Width = 50
        '
        'I34Age
        '
        Me.I34Age.DataPropertyName = "I34Age"
        Me.I34Age.HeaderText = "Age"
        Me.I34Age.Name = "I34Age"
        Me.I34Age.ReadOnly = True
        Me.I34Age.Visible = False
        '
        'I02Ini
        '
        Me.I02Ini.DataPropertyName = "I02Ini"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Ini.DefaultCellStyle = DataGridViewCellStyle5
        Me.I02Ini.HeaderText = "Age."
        Me.I02Ini.Name = "I02Ini"
        Me.I02Ini.ReadOnly = True
        Me.I02Ini.Width = 50
        '
        'I34Cant1
        '
        Me.I34Cant1.DataPropertyName = "I34Cant1"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle6.Format = "N0"
        Me.I34Cant1.DefaultCellStyle = DataGridViewCellStyle6
        Me.I34Cant1.HeaderText = "CANTIDAD"
        Me.I34Cant1.Name = "I34Cant1"
        Me.I34Cant1.ReadOnly = True
        Me.I34Cant1.Width = 75
        '
        'I34NetBs1
        '
        Me.I34NetBs1.DataPropertyName = "I34NetBs1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle7.Format = "N2"
        Me.I34NetBs1.DefaultCellStyle = DataGridViewCellStyle7
        Me.I34NetBs1.HeaderText = "Monto Bs."
        Me.I34NetBs1.Name = "I34NetBs1"
        Me.I34NetBs1.ReadOnly = True
        Me.I34NetBs1.ToolTipText = "Ajercicio Actual (1)"
        Me.I34NetBs1.Width = 130
        '
        'I34NetUs1
        '
        Me.I34NetUs1.DataPropertyName = "I34NetUs1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I34NetUs1.DefaultCellStyle = DataGridViewCellStyle8
        Me.I34NetUs1.HeaderText = "Monto USD"
        Me.I34NetUs1.Name = "I34NetUs1"
        Me.I34NetUs1.ReadOnly = True
        Me.I34NetUs1.ToolTipText = "Ajercicio Actual (2)"
        Me.I34NetUs1.Width = 110
        '
        'I34Cant2
        '
        Me.I34Cant2.DataPropertyName = "I34Cant2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle9.Format = "N0"
        Me.I34Cant2.DefaultCellStyle = DataGridViewCellStyle9
        Me.I34Cant2.HeaderText = "CANTIDAD"
        Me.I34Cant2.Name = "I34Cant2"
        Me.I34Cant2.ReadOnly = True
        Me.I34Cant2.Width = 75
        '
        'I34NetBs2
        '
        Me.I34NetBs2.DataPropertyName = "I34NetBs2"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle10.Format = "N2"
        Me.I34NetBs2.DefaultCellStyle = DataGridViewCellStyle10
        Me.I34NetBs2.HeaderText = "Monto Bs."
        Me.I34NetBs2.Name = "I34NetBs2"
        Me.I34NetBs2.ReadOnly = True
        Me.I34NetBs2.ToolTipText = "Ajercicio Anterior (2)"
        Me.I34NetBs2.Width = 130
        '
        'I34NetUs2
        '
        Me.I34NetUs2.DataPropertyName = "I34NetUs2"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle11.Format = "N2"
        Me.I34NetUs2.DefaultCellStyle = DataGridViewCellStyle11
        Me.I34NetUs2.HeaderText = "Monto USD"
        Me.I34NetUs2.Name = "I34NetUs2"
        Me.I34NetUs2.ReadOnly = True
        Me.I34NetUs2.ToolTipText = "Ajercicio Anterior (2)"
        Me.I34NetUs2.Width = 110
        '
        'I34Cant3
        '
        Me.I34Cant3.DataPropertyName = "I34Cant3"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle12.Format = "N0"
        Me.I34Cant3.DefaultCellStyle = DataGridViewCellStyle12
        Me.I34Cant3.HeaderText = "CANTIDAD"
        Me.I34Cant3.Name = "I34Cant3"
        Me.I34Cant3.ReadOnly = True
        Me.I34Cant3.Width = 75
        '
        'I34NetBs3
        '
        Me.I34NetBs3.DataPropertyName = "I34NetBs3"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle13.Format = "N2"
        Me.I34NetBs3.DefaultCellStyle = DataGridViewCellStyle13
        Me.I34NetBs3.HeaderText = "Monto Bs."
        Me.I34NetBs3.Name = "I34NetBs3"
        Me.I34NetBs3.ReadOnly = True
        Me.I34NetBs3.ToolTipText = "Ajercicio Anterior (3)"
        Me.I34NetBs3.Width = 130
        '
        'I34NetUs3
        '
        Me.I34NetUs3.DataPropertyName = "I34NetUs3"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I34NetUs3.DefaultCellStyle = DataGridViewCellStyle14
        Me.I34NetUs3.HeaderText = "Monto USD"
        Me.I34NetUs3.Name = "I34NetUs3"
        Me.I34NetUs3.ReadOnly = True
        Me.I34NetUs3.ToolTipText = "Ajercicio Anterior (3)"
        Me.I34NetUs3.Width = 110
        '
        'I11Lin
        '
        Me.I11Lin.DataPropertyName = "I11Lin"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Lin.DefaultCellStyle = DataGridViewCellStyle15
        Me.I11Lin.HeaderText = "Linea"
        Me.I11Lin.Name = "I11Lin"
        Me.I11Lin.ReadOnly = True
        Me.I11Lin.Width = 50
        '
        'I11Nam
        '
        Me.I11Nam.DataPropertyName = "I11Nam"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I11Nam.DefaultCellStyle = DataGridViewCellStyle16
        Me.I11Nam.HeaderText = "Descripcion de la Linea"
        Me.I11Nam.Name = "I11Nam"
        Me.I11Nam.ReadOnly = True
        Me.I11Nam.Width = 230
        '
        'I11Cmt
        '
        Me.I11Cmt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I11Cmt.DataPropertyName = "I11Cmt"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Cmt.DefaultCellStyle = DataGridViewCellStyle17
        Me.I11Cmt.HeaderText = "Comm."
        Me.I11Cmt.Name = "I11Cmt"
        Me.I11Cmt.ReadOnly = True
        Me.I11Cmt.ToolTipText = "Grupo de Lineas"
        '
        'IN2707a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1484, 761)
        Me.Controls.Add(Me.CkLin)
        Me.Controls.Add(Me.CkAge)
        Me.Controls.Add(Me.LblMonD3)
        Me.Controls.Add(Me.LblMonD2)
        Me.Controls.Add(Me.LblMonD1)
        Me.Controls.Add(Me.LblMonB3)
        Me.Controls.Add(Me.LblMonB2)
        Me.Controls.Add(Me.LblMonB1)
        Me.Controls.Add(Me.LblDat2)
        Me.Controls.Add(Me.LblDat3)
        Me.Controls.Add(Me.LblDat1)
        Me.Controls.Add(Me.TxtLin)
        Me.Controls.Add(Me.TxtComm)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.DateHasta)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateDesde)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG27)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2707a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2707a - (Lanmedex) Analisis de Ventas"
        CType(Me.DG27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtLin As TextBox
    Friend WithEvents TxtComm As TextBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents TxtAge As TextBox
    Friend WithEvents BtnExcel As Button
    Friend WithEvents DateHasta As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents DateDesde As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Public WithEvents DG27 As DataGridView
    Friend WithEvents LblDat1 As Label
    Friend WithEvents LblDat3 As Label
    Friend WithEvents LblDat2 As Label
    Friend WithEvents LblMonB1 As Label
    Friend WithEvents LblMonB2 As Label
    Friend WithEvents LblMonB3 As Label
    Friend WithEvents LblMonD1 As Label
    Friend WithEvents LblMonD2 As Label
    Friend WithEvents LblMonD3 As Label
    Friend WithEvents CkAge As CheckBox
    Friend WithEvents CkLin As CheckBox
    Friend WithEvents I34Cia As DataGridViewTextBoxColumn
    Friend WithEvents I34Tip As DataGridViewTextBoxColumn
    Friend WithEvents I10Ini As DataGridViewTextBoxColumn
    Friend WithEvents I34Age As DataGridViewTextBoxColumn
    Friend WithEvents I02Ini As DataGridViewTextBoxColumn
    Friend WithEvents I34Cant1 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetBs1 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetUs1 As DataGridViewTextBoxColumn
    Friend WithEvents I34Cant2 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetBs2 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetUs2 As DataGridViewTextBoxColumn
    Friend WithEvents I34Cant3 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetBs3 As DataGridViewTextBoxColumn
    Friend WithEvents I34NetUs3 As DataGridViewTextBoxColumn
    Friend WithEvents I11Lin As DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As DataGridViewTextBoxColumn
    Friend WithEvents I11Cmt As DataGridViewTextBoxColumn
End Class
