<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1106c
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnCobranza = New System.Windows.Forms.Button()
        Me.LblSalAnt = New System.Windows.Forms.Label()
        Me.LblSalAct = New System.Windows.Forms.Label()
        Me.LblPagMes = New System.Windows.Forms.Label()
        Me.LblFacMes = New System.Windows.Forms.Label()
        Me.BoxNamCus = New System.Windows.Forms.ComboBox()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.LblFechaHoy = New System.Windows.Forms.Label()
        Me.DgC11a = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BoxNamClt = New System.Windows.Forms.ComboBox()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.C11Clt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamClt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Upag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalAnt2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FacMes2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PagMes2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saldo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtnPrint)
        Me.Panel1.Controls.Add(Me.BtnCobranza)
        Me.Panel1.Controls.Add(Me.LblSalAnt)
        Me.Panel1.Controls.Add(Me.LblSalAct)
        Me.Panel1.Controls.Add(Me.LblPagMes)
        Me.Panel1.Controls.Add(Me.LblFacMes)
        Me.Panel1.Controls.Add(Me.BoxNamCus)
        Me.Panel1.Controls.Add(Me.TxtCodCus)
        Me.Panel1.Controls.Add(Me.LblFechaHoy)
        Me.Panel1.Controls.Add(Me.DgC11a)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BoxNamClt)
        Me.Panel1.Controls.Add(Me.DTPHasta)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtCodClt)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.DTPDesde)
        Me.Panel1.Location = New System.Drawing.Point(18, 20)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1401, 720)
        Me.Panel1.TabIndex = 2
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
        Me.BtnPrint.Location = New System.Drawing.Point(693, 5)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPrint.Size = New System.Drawing.Size(70, 55)
        Me.BtnPrint.TabIndex = 631
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnCobranza
        '
        Me.BtnCobranza.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnCobranza.BackgroundImage = My.Resources.Resources.Dinero5
        Me.BtnCobranza.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCobranza.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCobranza.FlatAppearance.BorderSize = 0
        Me.BtnCobranza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCobranza.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCobranza.Location = New System.Drawing.Point(610, 5)
        Me.BtnCobranza.Name = "BtnCobranza"
        Me.BtnCobranza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCobranza.Size = New System.Drawing.Size(70, 55)
        Me.BtnCobranza.TabIndex = 630
        Me.BtnCobranza.UseVisualStyleBackColor = False
        '
        'LblSalAnt
        '
        Me.LblSalAnt.BackColor = System.Drawing.Color.LightCoral
        Me.LblSalAnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSalAnt.Location = New System.Drawing.Point(872, 68)
        Me.LblSalAnt.Name = "LblSalAnt"
        Me.LblSalAnt.Size = New System.Drawing.Size(105, 20)
        Me.LblSalAnt.TabIndex = 597
        Me.LblSalAnt.Text = " "
        Me.LblSalAnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSalAct
        '
        Me.LblSalAct.BackColor = System.Drawing.Color.LightCoral
        Me.LblSalAct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSalAct.Location = New System.Drawing.Point(1202, 68)
        Me.LblSalAct.Name = "LblSalAct"
        Me.LblSalAct.Size = New System.Drawing.Size(105, 20)
        Me.LblSalAct.TabIndex = 624
        Me.LblSalAct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPagMes
        '
        Me.LblPagMes.BackColor = System.Drawing.Color.LightCoral
        Me.LblPagMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPagMes.Location = New System.Drawing.Point(1092, 68)
        Me.LblPagMes.Name = "LblPagMes"
        Me.LblPagMes.Size = New System.Drawing.Size(105, 20)
        Me.LblPagMes.TabIndex = 623
        Me.LblPagMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFacMes
        '
        Me.LblFacMes.BackColor = System.Drawing.Color.LightCoral
        Me.LblFacMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFacMes.Location = New System.Drawing.Point(982, 68)
        Me.LblFacMes.Name = "LblFacMes"
        Me.LblFacMes.Size = New System.Drawing.Size(105, 20)
        Me.LblFacMes.TabIndex = 622
        Me.LblFacMes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxNamCus
        '
        Me.BoxNamCus.AllowDrop = True
        Me.BoxNamCus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BoxNamCus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BoxNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxNamCus.FormattingEnabled = True
        Me.BoxNamCus.Location = New System.Drawing.Point(344, 65)
        Me.BoxNamCus.Name = "BoxNamCus"
        Me.BoxNamCus.Size = New System.Drawing.Size(200, 24)
        Me.BoxNamCus.TabIndex = 621
        '
        'TxtCodCus
        '
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.Location = New System.Drawing.Point(291, 66)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(50, 22)
        Me.TxtCodCus.TabIndex = 620
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblFechaHoy
        '
        Me.LblFechaHoy.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFechaHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaHoy.Location = New System.Drawing.Point(813, 5)
        Me.LblFechaHoy.Name = "LblFechaHoy"
        Me.LblFechaHoy.Size = New System.Drawing.Size(160, 50)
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
        Me.DgC11a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Clt2, Me.G11NamClt2, Me.C11Cus2, Me.G11NamCus2, Me.C11Ide, Me.C11Fac, Me.C11Feh, Me.C11Trn, Me.C11Upag, Me.SalAnt2, Me.FacMes2, Me.PagMes2, Me.Saldo2, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC11a.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgC11a.Location = New System.Drawing.Point(10, 91)
        Me.DgC11a.Name = "DgC11a"
        Me.DgC11a.ReadOnly = True
        Me.DgC11a.RowHeadersWidth = 20
        Me.DgC11a.Size = New System.Drawing.Size(1374, 612)
        Me.DgC11a.TabIndex = 590
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightCoral
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(985, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 25)
        Me.Label4.TabIndex = 565
        Me.Label4.Text = "From :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.BoxNamClt.Size = New System.Drawing.Size(200, 24)
        Me.BoxNamClt.TabIndex = 22
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(1041, 29)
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
        Me.Label5.Location = New System.Drawing.Point(985, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 25)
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
        Me.BtnRefresh.Location = New System.Drawing.Point(1205, 5)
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
        Me.BtnSalir.Location = New System.Drawing.Point(1303, 5)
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
        Me.TxtCodClt.Location = New System.Drawing.Point(30, 66)
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(50, 22)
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
        Me.LblTitulo.Size = New System.Drawing.Size(514, 58)
        Me.LblTitulo.TabIndex = 593
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(1041, 8)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(127, 21)
        Me.DTPDesde.TabIndex = 2
        Me.DTPDesde.Value = New Date(2018, 8, 2, 22, 36, 51, 0)
        '
        'C11Clt2
        '
        Me.C11Clt2.DataPropertyName = "C11Clt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Clt2.DefaultCellStyle = DataGridViewCellStyle4
        Me.C11Clt2.HeaderText = "Payer"
        Me.C11Clt2.Name = "C11Clt2"
        Me.C11Clt2.ReadOnly = True
        Me.C11Clt2.ToolTipText = "Payer Code"
        Me.C11Clt2.Width = 50
        '
        'G11NamClt2
        '
        Me.G11NamClt2.DataPropertyName = "G11NamClt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamClt2.DefaultCellStyle = DataGridViewCellStyle5
        Me.G11NamClt2.HeaderText = "Payer Name"
        Me.G11NamClt2.Name = "G11NamClt2"
        Me.G11NamClt2.ReadOnly = True
        Me.G11NamClt2.Width = 210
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus2.DefaultCellStyle = DataGridViewCellStyle6
        Me.G11NamCus2.HeaderText = "Customer Name"
        Me.G11NamCus2.Name = "G11NamCus2"
        Me.G11NamCus2.ReadOnly = True
        Me.G11NamCus2.ToolTipText = "Service Receptor"
        Me.G11NamCus2.Width = 210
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
        'C11Trn
        '
        Me.C11Trn.DataPropertyName = "C11Trn"
        Me.C11Trn.HeaderText = "Trn."
        Me.C11Trn.Name = "C11Trn"
        Me.C11Trn.ReadOnly = True
        Me.C11Trn.Width = 40
        '
        'C11Upag
        '
        Me.C11Upag.DataPropertyName = "C11Upag"
        Me.C11Upag.HeaderText = "Payed"
        Me.C11Upag.Name = "C11Upag"
        Me.C11Upag.ReadOnly = True
        Me.C11Upag.Width = 80
        '
        'SalAnt2
        '
        Me.SalAnt2.DataPropertyName = "SalAnt"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.SalAnt2.DefaultCellStyle = DataGridViewCellStyle7
        Me.SalAnt2.HeaderText = "PREVIUS"
        Me.SalAnt2.Name = "SalAnt2"
        Me.SalAnt2.ReadOnly = True
        Me.SalAnt2.ToolTipText = "Previus ammount"
        Me.SalAnt2.Width = 110
        '
        'FacMes2
        '
        Me.FacMes2.DataPropertyName = "FacMes"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.FacMes2.DefaultCellStyle = DataGridViewCellStyle8
        Me.FacMes2.HeaderText = "NEW DOC."
        Me.FacMes2.Name = "FacMes2"
        Me.FacMes2.ReadOnly = True
        Me.FacMes2.ToolTipText = "New Documents"
        Me.FacMes2.Width = 110
        '
        'PagMes2
        '
        Me.PagMes2.DataPropertyName = "PagMes"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.PagMes2.DefaultCellStyle = DataGridViewCellStyle9
        Me.PagMes2.HeaderText = "COLLECTION"
        Me.PagMes2.Name = "PagMes2"
        Me.PagMes2.ReadOnly = True
        Me.PagMes2.Width = 110
        '
        'Saldo2
        '
        Me.Saldo2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Saldo2.DataPropertyName = "Saldo"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.Saldo2.DefaultCellStyle = DataGridViewCellStyle10
        Me.Saldo2.HeaderText = "BALANCE"
        Me.Saldo2.Name = "Saldo2"
        Me.Saldo2.ReadOnly = True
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
        'Cc1106c
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1434, 761)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Cc1106c"
        Me.Text = "Cc1106c"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgC11a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents BtnPrint As System.Windows.Forms.Button
    Public WithEvents BtnCobranza As System.Windows.Forms.Button
    Friend WithEvents LblSalAnt As Label
    Friend WithEvents LblSalAct As Label
    Friend WithEvents LblPagMes As Label
    Friend WithEvents LblFacMes As Label
    Friend WithEvents BoxNamCus As ComboBox
    Friend WithEvents TxtCodCus As TextBox
    Friend WithEvents LblFechaHoy As Label
    Friend WithEvents DgC11a As DataGridView
    Friend WithEvents Label4 As Label
    Friend WithEvents BoxNamClt As ComboBox
    Friend WithEvents DTPHasta As DateTimePicker
    Friend WithEvents Label5 As Label
    Public WithEvents BtnRefresh As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents TxtCodClt As TextBox
    Friend WithEvents LblTitulo As Label
    Friend WithEvents DTPDesde As DateTimePicker
    Friend WithEvents C11Clt2 As DataGridViewTextBoxColumn
    Friend WithEvents G11NamClt2 As DataGridViewTextBoxColumn
    Friend WithEvents C11Cus2 As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus2 As DataGridViewTextBoxColumn
    Friend WithEvents C11Ide As DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As DataGridViewTextBoxColumn
    Friend WithEvents C11Feh As DataGridViewTextBoxColumn
    Friend WithEvents C11Trn As DataGridViewTextBoxColumn
    Friend WithEvents C11Upag As DataGridViewTextBoxColumn
    Friend WithEvents SalAnt2 As DataGridViewTextBoxColumn
    Friend WithEvents FacMes2 As DataGridViewTextBoxColumn
    Friend WithEvents PagMes2 As DataGridViewTextBoxColumn
    Friend WithEvents Saldo2 As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
