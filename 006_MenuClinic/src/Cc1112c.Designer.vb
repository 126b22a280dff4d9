<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1112c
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.CheckBoxPending = New System.Windows.Forms.CheckBox()
        Me.PanelDate = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblC11Net = New System.Windows.Forms.Label()
        Me.LblC11Sal = New System.Windows.Forms.Label()
        Me.LblC11Mov = New System.Windows.Forms.Label()
        Me.BoxNamCus = New System.Windows.Forms.ComboBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.DgC11a = New System.Windows.Forms.DataGridView()
        Me.BoxNamClt = New System.Windows.Forms.ComboBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.C11Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11FehE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Mov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Gru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamTer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1.SuspendLayout()
        Me.PanelDate.SuspendLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.CheckBoxPending)
        Me.Panel1.Controls.Add(Me.PanelDate)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnPrint)
        Me.Panel1.Controls.Add(Me.LblC11Net)
        Me.Panel1.Controls.Add(Me.LblC11Sal)
        Me.Panel1.Controls.Add(Me.LblC11Mov)
        Me.Panel1.Controls.Add(Me.BoxNamCus)
        Me.Panel1.Controls.Add(Me.TxtCodCus)
        Me.Panel1.Controls.Add(Me.LblFechaHoy)
        Me.Panel1.Controls.Add(Me.DgC11a)
        Me.Panel1.Controls.Add(Me.BoxNamClt)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtCodClt)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Location = New System.Drawing.Point(28, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1334, 731)
        Me.Panel1.TabIndex = 4
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(705, 74)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(170, 20)
        Me.LblCanReg.TabIndex = 636
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBoxPending
        '
        Me.CheckBoxPending.AutoSize = True
        Me.CheckBoxPending.Checked = True
        Me.CheckBoxPending.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxPending.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPending.Location = New System.Drawing.Point(893, 78)
        Me.CheckBoxPending.Name = "CheckBoxPending"
        Me.CheckBoxPending.Size = New System.Drawing.Size(193, 22)
        Me.CheckBoxPending.TabIndex = 635
        Me.CheckBoxPending.Text = "View Only Pending Docs."
        Me.CheckBoxPending.UseVisualStyleBackColor = True
        '
        'PanelDate
        '
        Me.PanelDate.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDate.Controls.Add(Me.Label4)
        Me.PanelDate.Controls.Add(Me.DTPDesde)
        Me.PanelDate.Controls.Add(Me.Label5)
        Me.PanelDate.Controls.Add(Me.DTPHasta)
        Me.PanelDate.Location = New System.Drawing.Point(893, 6)
        Me.PanelDate.Name = "PanelDate"
        Me.PanelDate.Size = New System.Drawing.Size(200, 70)
        Me.PanelDate.TabIndex = 634
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 25)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "From :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(65, 12)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(127, 21)
        Me.DTPDesde.TabIndex = 2
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 25)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(65, 33)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(127, 21)
        Me.DTPHasta.TabIndex = 3
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(32, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 633
        Me.Label2.Text = "Payer:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(32, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 16)
        Me.Label1.TabIndex = 632
        Me.Label1.Text = "Customer:"
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPrint.BackgroundImage = Global.MenuClinic.My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(1126, 6)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(100, 69)
        Me.BtnPrint.TabIndex = 631
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblC11Net
        '
        Me.LblC11Net.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Net.Location = New System.Drawing.Point(705, 6)
        Me.LblC11Net.Name = "LblC11Net"
        Me.LblC11Net.Size = New System.Drawing.Size(170, 20)
        Me.LblC11Net.TabIndex = 597
        Me.LblC11Net.Text = " "
        Me.LblC11Net.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Sal
        '
        Me.LblC11Sal.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Sal.Location = New System.Drawing.Point(705, 50)
        Me.LblC11Sal.Name = "LblC11Sal"
        Me.LblC11Sal.Size = New System.Drawing.Size(170, 20)
        Me.LblC11Sal.TabIndex = 623
        Me.LblC11Sal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC11Mov
        '
        Me.LblC11Mov.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Mov.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Mov.Location = New System.Drawing.Point(705, 28)
        Me.LblC11Mov.Name = "LblC11Mov"
        Me.LblC11Mov.Size = New System.Drawing.Size(170, 20)
        Me.LblC11Mov.TabIndex = 622
        Me.LblC11Mov.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BoxNamCus
        '
        Me.BoxNamCus.AllowDrop = True
        Me.BoxNamCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamCus.FormattingEnabled = True
        Me.BoxNamCus.Location = New System.Drawing.Point(160, 56)
        Me.BoxNamCus.Name = "BoxNamCus"
        Me.BoxNamCus.Size = New System.Drawing.Size(400, 24)
        Me.BoxNamCus.TabIndex = 621
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(100, 57)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(58, 22)
        Me.TxtCodCus.TabIndex = 620
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(566, 6)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(127, 47)
        Me.LblFechaHoy.TabIndex = 599
        Me.LblFechaHoy.Text = "Today.s Date: "
        Me.LblFechaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgC11a
        '
        Me.DgC11a.AllowUserToAddRows = False
        Me.DgC11a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC11a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgC11a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgC11a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC11a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC11a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgC11a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Ide, Me.C11Fac, Me.C11FehE, Me.C11Trn, Me.C11Net, Me.C11Mov, Me.C11Sal, Me.G19Date, Me.G19Tim3, Me.G19Tim4, Me.G19Min2, Me.G19Tipo, Me.G19Lugar, Me.G22Trn, Me.G22Gru, Me.G22Mon, Me.G11NamTer, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC11a.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgC11a.Location = New System.Drawing.Point(10, 106)
        Me.DgC11a.Name = "DgC11a"
        Me.DgC11a.ReadOnly = True
        Me.DgC11a.RowHeadersWidth = 20
        Me.DgC11a.Size = New System.Drawing.Size(1302, 612)
        Me.DgC11a.TabIndex = 590
        '
        'BoxNamClt
        '
        Me.BoxNamClt.AllowDrop = True
        Me.BoxNamClt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamClt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamClt.FormattingEnabled = True
        Me.BoxNamClt.Location = New System.Drawing.Point(160, 78)
        Me.BoxNamClt.Name = "BoxNamClt"
        Me.BoxNamClt.Size = New System.Drawing.Size(400, 24)
        Me.BoxNamClt.TabIndex = 22
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(1232, 17)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRefresh.Size = New System.Drawing.Size(80, 40)
        Me.BtnRefresh.TabIndex = 1
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnSalir.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1232, 61)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 592
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.Location = New System.Drawing.Point(100, 79)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(58, 22)
        Me.TxtCodClt.TabIndex = 21
        Me.TxtCodClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Black
        Me.LblTitulo.Location = New System.Drawing.Point(30, 6)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(530, 47)
        Me.LblTitulo.TabIndex = 593
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C11Ide
        '
        Me.C11Ide.DataPropertyName = "C11Ide"
        Me.C11Ide.HeaderText = "I.D."
        Me.C11Ide.Name = "C11Ide"
        Me.C11Ide.ReadOnly = True
        Me.C11Ide.Width = 60
        '
        'C11Fac
        '
        Me.C11Fac.DataPropertyName = "C11Fac"
        Me.C11Fac.HeaderText = "Invoice"
        Me.C11Fac.Name = "C11Fac"
        Me.C11Fac.ReadOnly = True
        Me.C11Fac.Width = 60
        '
        'C11FehE
        '
        Me.C11FehE.DataPropertyName = "C11FehE"
        Me.C11FehE.HeaderText = "DATE"
        Me.C11FehE.Name = "C11FehE"
        Me.C11FehE.ReadOnly = True
        Me.C11FehE.Width = 80
        '
        'C11Trn
        '
        Me.C11Trn.DataPropertyName = "C11Trn"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Trn.DefaultCellStyle = DataGridViewCellStyle4
        Me.C11Trn.HeaderText = "Trn."
        Me.C11Trn.Name = "C11Trn"
        Me.C11Trn.ReadOnly = True
        Me.C11Trn.Width = 40
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C11Net.DefaultCellStyle = DataGridViewCellStyle5
        Me.C11Net.HeaderText = "AMOUNT"
        Me.C11Net.Name = "C11Net"
        Me.C11Net.ReadOnly = True
        Me.C11Net.ToolTipText = "Previus ammount"
        Me.C11Net.Width = 110
        '
        'C11Mov
        '
        Me.C11Mov.DataPropertyName = "C11Mov"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C11Mov.DefaultCellStyle = DataGridViewCellStyle6
        Me.C11Mov.HeaderText = "COLLECTION"
        Me.C11Mov.Name = "C11Mov"
        Me.C11Mov.ReadOnly = True
        Me.C11Mov.Visible = False
        Me.C11Mov.Width = 110
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C11Sal.DefaultCellStyle = DataGridViewCellStyle7
        Me.C11Sal.HeaderText = "BALANCE"
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.ReadOnly = True
        Me.C11Sal.Visible = False
        Me.C11Sal.Width = 110
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        Me.G19Date.HeaderText = "Date App."
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.Width = 80
        '
        'G19Tim3
        '
        Me.G19Tim3.DataPropertyName = "G19Tim3"
        Me.G19Tim3.HeaderText = "Start"
        Me.G19Tim3.Name = "G19Tim3"
        Me.G19Tim3.ReadOnly = True
        Me.G19Tim3.Width = 50
        '
        'G19Tim4
        '
        Me.G19Tim4.DataPropertyName = "G19Tim4"
        Me.G19Tim4.HeaderText = "End"
        Me.G19Tim4.Name = "G19Tim4"
        Me.G19Tim4.ReadOnly = True
        Me.G19Tim4.Width = 50
        '
        'G19Min2
        '
        Me.G19Min2.DataPropertyName = "G19Min2"
        Me.G19Min2.HeaderText = "Min."
        Me.G19Min2.Name = "G19Min2"
        Me.G19Min2.ReadOnly = True
        Me.G19Min2.Width = 40
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Tipo.DefaultCellStyle = DataGridViewCellStyle8
        Me.G19Tipo.HeaderText = "Service"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G19Lugar.DefaultCellStyle = DataGridViewCellStyle9
        Me.G19Lugar.HeaderText = "Place"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.ReadOnly = True
        '
        'G22Trn
        '
        Me.G22Trn.DataPropertyName = "G22Trn"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G22Trn.DefaultCellStyle = DataGridViewCellStyle10
        Me.G22Trn.HeaderText = "Code"
        Me.G22Trn.Name = "G22Trn"
        Me.G22Trn.ReadOnly = True
        Me.G22Trn.Width = 70
        '
        'G22Gru
        '
        Me.G22Gru.DataPropertyName = "G22Gru"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G22Gru.DefaultCellStyle = DataGridViewCellStyle11
        Me.G22Gru.HeaderText = "Group"
        Me.G22Gru.Name = "G22Gru"
        Me.G22Gru.ReadOnly = True
        Me.G22Gru.Width = 80
        '
        'G22Mon
        '
        Me.G22Mon.DataPropertyName = "G22Mon"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.G22Mon.DefaultCellStyle = DataGridViewCellStyle12
        Me.G22Mon.HeaderText = "App.Amount"
        Me.G22Mon.Name = "G22Mon"
        Me.G22Mon.ReadOnly = True
        '
        'G11NamTer
        '
        Me.G11NamTer.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamTer.DataPropertyName = "G11NamTer"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamTer.DefaultCellStyle = DataGridViewCellStyle13
        Me.G11NamTer.HeaderText = "Therapist"
        Me.G11NamTer.Name = "G11NamTer"
        Me.G11NamTer.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'Cc1112c
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1388, 782)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Cc1112c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1112c"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelDate.ResumeLayout(False)
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPending As System.Windows.Forms.CheckBox
    Friend WithEvents PanelDate As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DTPDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents LblC11Net As System.Windows.Forms.Label
    Friend WithEvents LblC11Sal As System.Windows.Forms.Label
    Friend WithEvents LblC11Mov As System.Windows.Forms.Label
    Friend WithEvents BoxNamCus As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents LblFechaHoy As System.Windows.Forms.Label
    Friend WithEvents DgC11a As System.Windows.Forms.DataGridView
    Friend WithEvents BoxNamClt As System.Windows.Forms.ComboBox
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCodClt As System.Windows.Forms.TextBox
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents C11Ide As DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As DataGridViewTextBoxColumn
    Friend WithEvents C11FehE As DataGridViewTextBoxColumn
    Friend WithEvents C11Trn As DataGridViewTextBoxColumn
    Friend WithEvents C11Net As DataGridViewTextBoxColumn
    Friend WithEvents C11Mov As DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim3 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim4 As DataGridViewTextBoxColumn
    Friend WithEvents G19Min2 As DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As DataGridViewTextBoxColumn
    Friend WithEvents G22Trn As DataGridViewTextBoxColumn
    Friend WithEvents G22Gru As DataGridViewTextBoxColumn
    Friend WithEvents G22Mon As DataGridViewTextBoxColumn
    Friend WithEvents G11NamTer As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
