<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1107a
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
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.TxtLate = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblC11Sal = New System.Windows.Forms.Label()
        Me.LblC11Mov = New System.Windows.Forms.Label()
        Me.LblC11Net = New System.Windows.Forms.Label()
        Me.BoxNamCus = New System.Windows.Forms.ComboBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.DgC11a = New System.Windows.Forms.DataGridView()
        Me.C11Clt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamClt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Mov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPay = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BoxNamClt = New System.Windows.Forms.ComboBox()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.LblMsg)
        Me.Panel1.Controls.Add(Me.TxtLate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnPrint)
        Me.Panel1.Controls.Add(Me.LblC11Sal)
        Me.Panel1.Controls.Add(Me.LblC11Mov)
        Me.Panel1.Controls.Add(Me.LblC11Net)
        Me.Panel1.Controls.Add(Me.BoxNamCus)
        Me.Panel1.Controls.Add(Me.TxtCodCus)
        Me.Panel1.Controls.Add(Me.LblFechaHoy)
        Me.Panel1.Controls.Add(Me.DgC11a)
        Me.Panel1.Controls.Add(Me.BoxNamClt)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtCodClt)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Location = New System.Drawing.Point(17, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1401, 720)
        Me.Panel1.TabIndex = 3
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.Maroon
        Me.LblMsg.Location = New System.Drawing.Point(604, 5)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(320, 58)
        Me.LblMsg.TabIndex = 634
        Me.LblMsg.Text = "Haga CLICK en: Payment Management para agregar TEXTO a la Factura."
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtLate
        '
        Me.TxtLate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLate.Location = New System.Drawing.Point(1019, 66)
        Me.TxtLate.MaxLength = 3
        Me.TxtLate.Name = "TxtLate"
        Me.TxtLate.Size = New System.Drawing.Size(81, 22)
        Me.TxtLate.TabIndex = 633
        Me.TxtLate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightCoral
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(930, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 632
        Me.Label1.Text = "Days Late:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPrint.FlatAppearance.BorderSize = 0
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(1129, 3)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(70, 49)
        Me.BtnPrint.TabIndex = 631
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblC11Sal
        '
        Me.LblC11Sal.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Sal.Location = New System.Drawing.Point(820, 68)
        Me.LblC11Sal.Name = "LblC11Sal"
        Me.LblC11Sal.Size = New System.Drawing.Size(105, 20)
        Me.LblC11Sal.TabIndex = 624
        Me.LblC11Sal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11Mov
        '
        Me.LblC11Mov.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Mov.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Mov.Location = New System.Drawing.Point(710, 68)
        Me.LblC11Mov.Name = "LblC11Mov"
        Me.LblC11Mov.Size = New System.Drawing.Size(105, 20)
        Me.LblC11Mov.TabIndex = 623
        Me.LblC11Mov.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC11Net
        '
        Me.LblC11Net.BackColor = System.Drawing.Color.LightCoral
        Me.LblC11Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC11Net.Location = New System.Drawing.Point(600, 68)
        Me.LblC11Net.Name = "LblC11Net"
        Me.LblC11Net.Size = New System.Drawing.Size(105, 20)
        Me.LblC11Net.TabIndex = 622
        Me.LblC11Net.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamCus
        '
        Me.BoxNamCus.AllowDrop = True
        Me.BoxNamCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamCus.FormattingEnabled = True
        Me.BoxNamCus.Location = New System.Drawing.Point(334, 65)
        Me.BoxNamCus.Name = "BoxNamCus"
        Me.BoxNamCus.Size = New System.Drawing.Size(171, 24)
        Me.BoxNamCus.TabIndex = 621
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(282, 66)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(47, 22)
        Me.TxtCodCus.TabIndex = 620
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(930, 5)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(170, 22)
        Me.LblFechaHoy.TabIndex = 599
        Me.LblFechaHoy.Text = "Today.s Date: "
        Me.LblFechaHoy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgC11a
        '
        Me.DgC11a.AllowUserToAddRows = False
        Me.DgC11a.AllowUserToDeleteRows = False
        DataGridViewCellStyle49.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC11a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle49
        Me.DgC11a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgC11a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC11a.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle50.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle50.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle50.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle50.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC11a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle50
        Me.DgC11a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Clt2, Me.G11NamClt2, Me.C11Cus2, Me.G11NamCus2, Me.C11Ide, Me.C11Fac, Me.C11Feh, Me.C11Net, Me.C11Mov, Me.C11Sal, Me.C11Tex, Me.BtnPay, Me.BtnVer})
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle51.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle51.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle51.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle51.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC11a.DefaultCellStyle = DataGridViewCellStyle51
        Me.DgC11a.Location = New System.Drawing.Point(10, 91)
        Me.DgC11a.Name = "DgC11a"
        Me.DgC11a.ReadOnly = True
        Me.DgC11a.RowHeadersWidth = 20
        Me.DgC11a.Size = New System.Drawing.Size(1374, 612)
        Me.DgC11a.TabIndex = 590
        '
        'C11Clt2
        '
        Me.C11Clt2.DataPropertyName = "C11Clt"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Clt2.DefaultCellStyle = DataGridViewCellStyle52
        Me.C11Clt2.HeaderText = "Payer"
        Me.C11Clt2.Name = "C11Clt2"
        Me.C11Clt2.ReadOnly = True
        Me.C11Clt2.ToolTipText = "Payer Code"
        Me.C11Clt2.Width = 50
        '
        'G11NamClt2
        '
        Me.G11NamClt2.DataPropertyName = "G11NamClt"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamClt2.DefaultCellStyle = DataGridViewCellStyle53
        Me.G11NamClt2.HeaderText = "Payer Name"
        Me.G11NamClt2.Name = "G11NamClt2"
        Me.G11NamClt2.ReadOnly = True
        Me.G11NamClt2.Width = 200
        '
        'C11Cus2
        '
        Me.C11Cus2.DataPropertyName = "C11Cus"
        Me.C11Cus2.HeaderText = "Cust."
        Me.C11Cus2.Name = "C11Cus2"
        Me.C11Cus2.ReadOnly = True
        Me.C11Cus2.Width = 50
        '
        'G11NamCus2
        '
        Me.G11NamCus2.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus2.DefaultCellStyle = DataGridViewCellStyle54
        Me.G11NamCus2.HeaderText = "Customer Name"
        Me.G11NamCus2.Name = "G11NamCus2"
        Me.G11NamCus2.ReadOnly = True
        Me.G11NamCus2.ToolTipText = "Service Receptor"
        Me.G11NamCus2.Width = 180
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
        'C11Feh
        '
        Me.C11Feh.DataPropertyName = "C11Feh"
        Me.C11Feh.HeaderText = "DATE"
        Me.C11Feh.Name = "C11Feh"
        Me.C11Feh.ReadOnly = True
        Me.C11Feh.Width = 80
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Format = "N2"
        Me.C11Net.DefaultCellStyle = DataGridViewCellStyle55
        Me.C11Net.HeaderText = "Net Amount"
        Me.C11Net.Name = "C11Net"
        Me.C11Net.ReadOnly = True
        Me.C11Net.ToolTipText = "New Documents"
        Me.C11Net.Visible = False
        Me.C11Net.Width = 110
        '
        'C11Mov
        '
        Me.C11Mov.DataPropertyName = "C11Mov"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Format = "N2"
        Me.C11Mov.DefaultCellStyle = DataGridViewCellStyle56
        Me.C11Mov.HeaderText = "COLLECTION"
        Me.C11Mov.Name = "C11Mov"
        Me.C11Mov.ReadOnly = True
        Me.C11Mov.Width = 110
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.Format = "N2"
        Me.C11Sal.DefaultCellStyle = DataGridViewCellStyle57
        Me.C11Sal.HeaderText = "BALANCE"
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.ReadOnly = True
        Me.C11Sal.Width = 110
        '
        'C11Tex
        '
        Me.C11Tex.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C11Tex.DataPropertyName = "C11Tex"
        Me.C11Tex.HeaderText = "Payment Management"
        Me.C11Tex.Name = "C11Tex"
        Me.C11Tex.ReadOnly = True
        '
        'BtnPay
        '
        Me.BtnPay.DataPropertyName = "BtnPay"
        Me.BtnPay.HeaderText = ""
        Me.BtnPay.Name = "BtnPay"
        Me.BtnPay.ReadOnly = True
        Me.BtnPay.Text = "Pay"
        Me.BtnPay.UseColumnTextForButtonValue = True
        Me.BtnPay.Width = 50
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
        'BoxNamClt
        '
        Me.BoxNamClt.AllowDrop = True
        Me.BoxNamClt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamClt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamClt.FormattingEnabled = True
        Me.BoxNamClt.Location = New System.Drawing.Point(83, 65)
        Me.BoxNamClt.Name = "BoxNamClt"
        Me.BoxNamClt.Size = New System.Drawing.Size(192, 24)
        Me.BoxNamClt.TabIndex = 22
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(973, 31)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(127, 21)
        Me.DTPHasta.TabIndex = 3
        Me.DTPHasta.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightCoral
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(930, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 20)
        Me.Label5.TabIndex = 566
        Me.Label5.Text = "To :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnRefresh.FlatAppearance.BorderSize = 0
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(1205, 7)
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
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1303, 7)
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
        Me.TxtCodClt.Location = New System.Drawing.Point(32, 66)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(47, 22)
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
        Me.LblTitulo.Location = New System.Drawing.Point(30, 5)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(568, 58)
        Me.LblTitulo.TabIndex = 593
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(1213, 68)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(170, 22)
        Me.LblCanReg.TabIndex = 635
        Me.LblCanReg.Text = "Documents:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cc1107a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1434, 761)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Cc1107a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1107a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents LblC11Sal As System.Windows.Forms.Label
    Friend WithEvents LblC11Mov As System.Windows.Forms.Label
    Friend WithEvents LblC11Net As System.Windows.Forms.Label
    Friend WithEvents BoxNamCus As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents LblFechaHoy As System.Windows.Forms.Label
    Friend WithEvents DgC11a As System.Windows.Forms.DataGridView
    Friend WithEvents BoxNamClt As System.Windows.Forms.ComboBox
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents BtnRefresh As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCodClt As System.Windows.Forms.TextBox
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents TxtLate As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents C11Clt2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamClt2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Cus2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Mov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Tex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnPay As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
End Class
