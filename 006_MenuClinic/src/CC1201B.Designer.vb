<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1201b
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
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC12Trn3 = New System.Windows.Forms.TextBox()
        Me.TxtC12Mon3 = New System.Windows.Forms.TextBox()
        Me.ComboTrn3 = New System.Windows.Forms.ComboBox()
        Me.TxtC12Trn2 = New System.Windows.Forms.TextBox()
        Me.TxtC12Mon2 = New System.Windows.Forms.TextBox()
        Me.ComboTrn2 = New System.Windows.Forms.ComboBox()
        Me.LblNamCus = New System.Windows.Forms.Label()
        Me.TxtC11Cus = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblPay = New System.Windows.Forms.Label()
        Me.LblSal = New System.Windows.Forms.Label()
        Me.LblMov = New System.Windows.Forms.Label()
        Me.LblNet = New System.Windows.Forms.Label()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.DgC12 = New System.Windows.Forms.DataGridView()
        Me.C12Id11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtC12Trn1 = New System.Windows.Forms.TextBox()
        Me.TxtC12Doc = New System.Windows.Forms.TextBox()
        Me.TxtC12Mon1 = New System.Windows.Forms.TextBox()
        Me.TxtC12Id11 = New System.Windows.Forms.TextBox()
        Me.DgC11 = New System.Windows.Forms.DataGridView()
        Me.C11Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Bru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Iva = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Mov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblC12 = New System.Windows.Forms.Label()
        Me.ComboTrn1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblC12Feh = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DgC12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(13, 663)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(1294, 20)
        Me.LblMsg.TabIndex = 124
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(1169, 90)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(70, 50)
        Me.BtnRefresh.TabIndex = 12
        Me.BtnRefresh.UseCompatibleTextRendering = True
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1277, 90)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 50)
        Me.BtnSalir.TabIndex = 13
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.Navy
        Me.LblTitulo.Location = New System.Drawing.Point(12, 4)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(846, 30)
        Me.LblTitulo.TabIndex = 122
        Me.LblTitulo.Text = "Collection Records From Payer: "
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TxtC12Trn3)
        Me.Panel1.Controls.Add(Me.TxtC12Mon3)
        Me.Panel1.Controls.Add(Me.ComboTrn3)
        Me.Panel1.Controls.Add(Me.TxtC12Trn2)
        Me.Panel1.Controls.Add(Me.TxtC12Mon2)
        Me.Panel1.Controls.Add(Me.ComboTrn2)
        Me.Panel1.Controls.Add(Me.LblNamCus)
        Me.Panel1.Controls.Add(Me.TxtC11Cus)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.LblPay)
        Me.Panel1.Controls.Add(Me.LblSal)
        Me.Panel1.Controls.Add(Me.LblMov)
        Me.Panel1.Controls.Add(Me.LblNet)
        Me.Panel1.Controls.Add(Me.BtnGrabar)
        Me.Panel1.Controls.Add(Me.DgC12)
        Me.Panel1.Controls.Add(Me.LblMsg)
        Me.Panel1.Controls.Add(Me.TxtC12Trn1)
        Me.Panel1.Controls.Add(Me.TxtC12Doc)
        Me.Panel1.Controls.Add(Me.TxtC12Mon1)
        Me.Panel1.Controls.Add(Me.TxtC12Id11)
        Me.Panel1.Controls.Add(Me.DgC11)
        Me.Panel1.Controls.Add(Me.BtnRefresh)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblC12)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.ComboTrn1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.LblC12Feh)
        Me.Panel1.Location = New System.Drawing.Point(11, 11)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1363, 692)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(568, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 23)
        Me.Label1.TabIndex = 638
        Me.Label1.Text = "ID. Document / Reference : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC12Trn3
        '
        Me.TxtC12Trn3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Trn3.Location = New System.Drawing.Point(568, 113)
        Me.TxtC12Trn3.MaxLength = 3
        Me.TxtC12Trn3.Name = "TxtC12Trn3"
        Me.TxtC12Trn3.ReadOnly = True
        Me.TxtC12Trn3.Size = New System.Drawing.Size(35, 21)
        Me.TxtC12Trn3.TabIndex = 635
        Me.TxtC12Trn3.TabStop = False
        Me.TxtC12Trn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Mon3
        '
        Me.TxtC12Mon3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Mon3.Location = New System.Drawing.Point(605, 113)
        Me.TxtC12Mon3.MaxLength = 11
        Me.TxtC12Mon3.Name = "TxtC12Mon3"
        Me.TxtC12Mon3.Size = New System.Drawing.Size(163, 21)
        Me.TxtC12Mon3.TabIndex = 3
        Me.TxtC12Mon3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboTrn3
        '
        Me.ComboTrn3.BackColor = System.Drawing.Color.Pink
        Me.ComboTrn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn3.FormattingEnabled = True
        Me.ComboTrn3.Location = New System.Drawing.Point(568, 90)
        Me.ComboTrn3.Name = "ComboTrn3"
        Me.ComboTrn3.Size = New System.Drawing.Size(200, 21)
        Me.ComboTrn3.TabIndex = 27
        '
        'TxtC12Trn2
        '
        Me.TxtC12Trn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Trn2.Location = New System.Drawing.Point(360, 113)
        Me.TxtC12Trn2.MaxLength = 3
        Me.TxtC12Trn2.Name = "TxtC12Trn2"
        Me.TxtC12Trn2.ReadOnly = True
        Me.TxtC12Trn2.Size = New System.Drawing.Size(35, 21)
        Me.TxtC12Trn2.TabIndex = 632
        Me.TxtC12Trn2.TabStop = False
        Me.TxtC12Trn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Mon2
        '
        Me.TxtC12Mon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Mon2.Location = New System.Drawing.Point(397, 113)
        Me.TxtC12Mon2.MaxLength = 11
        Me.TxtC12Mon2.Name = "TxtC12Mon2"
        Me.TxtC12Mon2.Size = New System.Drawing.Size(163, 21)
        Me.TxtC12Mon2.TabIndex = 2
        Me.TxtC12Mon2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboTrn2
        '
        Me.ComboTrn2.BackColor = System.Drawing.Color.Pink
        Me.ComboTrn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn2.FormattingEnabled = True
        Me.ComboTrn2.Location = New System.Drawing.Point(360, 90)
        Me.ComboTrn2.Name = "ComboTrn2"
        Me.ComboTrn2.Size = New System.Drawing.Size(200, 21)
        Me.ComboTrn2.TabIndex = 26
        '
        'LblNamCus
        '
        Me.LblNamCus.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamCus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblNamCus.Location = New System.Drawing.Point(253, 44)
        Me.LblNamCus.Name = "LblNamCus"
        Me.LblNamCus.Size = New System.Drawing.Size(306, 23)
        Me.LblNamCus.TabIndex = 631
        Me.LblNamCus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC11Cus
        '
        Me.TxtC11Cus.BackColor = System.Drawing.Color.Pink
        Me.TxtC11Cus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Cus.Location = New System.Drawing.Point(150, 44)
        Me.TxtC11Cus.Name = "TxtC11Cus"
        Me.TxtC11Cus.Size = New System.Drawing.Size(100, 21)
        Me.TxtC11Cus.TabIndex = 21
        Me.TxtC11Cus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 23)
        Me.Label2.TabIndex = 629
        Me.Label2.Text = "Customer/Filter. : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPay
        '
        Me.LblPay.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblPay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPay.Location = New System.Drawing.Point(1167, 149)
        Me.LblPay.Name = "LblPay"
        Me.LblPay.Size = New System.Drawing.Size(180, 22)
        Me.LblPay.TabIndex = 628
        Me.LblPay.Text = "Sum.:  "
        Me.LblPay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSal
        '
        Me.LblSal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSal.Location = New System.Drawing.Point(678, 149)
        Me.LblSal.Name = "LblSal"
        Me.LblSal.Size = New System.Drawing.Size(180, 22)
        Me.LblSal.TabIndex = 627
        Me.LblSal.Text = "Bal.: "
        Me.LblSal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMov
        '
        Me.LblMov.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblMov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMov.Location = New System.Drawing.Point(491, 149)
        Me.LblMov.Name = "LblMov"
        Me.LblMov.Size = New System.Drawing.Size(180, 22)
        Me.LblMov.TabIndex = 626
        Me.LblMov.Text = "Pay.: "
        Me.LblMov.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNet
        '
        Me.LblNet.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNet.Location = New System.Drawing.Point(303, 149)
        Me.LblNet.Name = "LblNet"
        Me.LblNet.Size = New System.Drawing.Size(180, 22)
        Me.LblNet.TabIndex = 625
        Me.LblNet.Text = "Net.: "
        Me.LblNet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGrabar.Location = New System.Drawing.Point(788, 90)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(70, 50)
        Me.BtnGrabar.TabIndex = 11
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'DgC12
        '
        Me.DgC12.AllowUserToAddRows = False
        Me.DgC12.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgC12.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgC12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC12.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgC12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Id11, Me.C12Ide, Me.C12Trn, Me.C12Feh, Me.C12Clt, Me.C12Doc, Me.DataGridViewTextBoxColumn10, Me.BtnDel})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC12.DefaultCellStyle = DataGridViewCellStyle3
        Me.DgC12.Location = New System.Drawing.Point(864, 172)
        Me.DgC12.Name = "DgC12"
        Me.DgC12.ReadOnly = True
        Me.DgC12.RowHeadersWidth = 20
        Me.DgC12.Size = New System.Drawing.Size(486, 480)
        Me.DgC12.TabIndex = 32
        '
        'C12Id11
        '
        Me.C12Id11.DataPropertyName = "C12Id11"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Id11.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12Id11.HeaderText = "ID.Doc"
        Me.C12Id11.Name = "C12Id11"
        Me.C12Id11.ReadOnly = True
        Me.C12Id11.ToolTipText = "Invoice ID."
        Me.C12Id11.Width = 60
        '
        'C12Ide
        '
        Me.C12Ide.DataPropertyName = "C12Ide"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Ide.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12Ide.HeaderText = "ID.Pay"
        Me.C12Ide.Name = "C12Ide"
        Me.C12Ide.ReadOnly = True
        Me.C12Ide.ToolTipText = "Unique I.D."
        Me.C12Ide.Width = 60
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12Trn.HeaderText = "Trn."
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.ReadOnly = True
        Me.C12Trn.ToolTipText = "Transaction"
        Me.C12Trn.Width = 40
        '
        'C12Feh
        '
        Me.C12Feh.DataPropertyName = "C12Feh"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Feh.DefaultCellStyle = DataGridViewCellStyle7
        Me.C12Feh.HeaderText = "Date"
        Me.C12Feh.Name = "C12Feh"
        Me.C12Feh.ReadOnly = True
        Me.C12Feh.ToolTipText = "Appointment Date"
        Me.C12Feh.Width = 80
        '
        'C12Clt
        '
        Me.C12Clt.DataPropertyName = "C12Clt"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Clt.DefaultCellStyle = DataGridViewCellStyle8
        Me.C12Clt.HeaderText = "Payer"
        Me.C12Clt.Name = "C12Clt"
        Me.C12Clt.ReadOnly = True
        Me.C12Clt.Visible = False
        Me.C12Clt.Width = 50
        '
        'C12Doc
        '
        Me.C12Doc.DataPropertyName = "C12Doc"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Doc.DefaultCellStyle = DataGridViewCellStyle9
        Me.C12Doc.HeaderText = "Document"
        Me.C12Doc.Name = "C12Doc"
        Me.C12Doc.ReadOnly = True
        Me.C12Doc.ToolTipText = "Reference Nr."
        Me.C12Doc.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "C12Mon"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn10.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.ToolTipText = "Payed Amount"
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'TxtC12Trn1
        '
        Me.TxtC12Trn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Trn1.Location = New System.Drawing.Point(150, 113)
        Me.TxtC12Trn1.MaxLength = 3
        Me.TxtC12Trn1.Name = "TxtC12Trn1"
        Me.TxtC12Trn1.ReadOnly = True
        Me.TxtC12Trn1.Size = New System.Drawing.Size(35, 21)
        Me.TxtC12Trn1.TabIndex = 2
        Me.TxtC12Trn1.TabStop = False
        Me.TxtC12Trn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Doc
        '
        Me.TxtC12Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Doc.Location = New System.Drawing.Point(998, 44)
        Me.TxtC12Doc.MaxLength = 9
        Me.TxtC12Doc.Name = "TxtC12Doc"
        Me.TxtC12Doc.Size = New System.Drawing.Size(110, 21)
        Me.TxtC12Doc.TabIndex = 23
        Me.TxtC12Doc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Mon1
        '
        Me.TxtC12Mon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Mon1.Location = New System.Drawing.Point(187, 113)
        Me.TxtC12Mon1.MaxLength = 11
        Me.TxtC12Mon1.Name = "TxtC12Mon1"
        Me.TxtC12Mon1.Size = New System.Drawing.Size(163, 21)
        Me.TxtC12Mon1.TabIndex = 1
        Me.TxtC12Mon1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Id11
        '
        Me.TxtC12Id11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Id11.Location = New System.Drawing.Point(760, 44)
        Me.TxtC12Id11.MaxLength = 9
        Me.TxtC12Id11.Name = "TxtC12Id11"
        Me.TxtC12Id11.Size = New System.Drawing.Size(98, 21)
        Me.TxtC12Id11.TabIndex = 22
        Me.TxtC12Id11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgC11
        '
        Me.DgC11.AllowUserToAddRows = False
        Me.DgC11.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DgC11.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgC11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgC11.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgC11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DgC11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Ide, Me.C11Fac, Me.C11Cus, Me.G11NamCus, Me.C11Doc, Me.C11Feh, Me.C11Trn, Me.C11Bru, Me.C11Iva, Me.C11Net, Me.C11Mov, Me.C11Sal, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgC11.DefaultCellStyle = DataGridViewCellStyle13
        Me.DgC11.Location = New System.Drawing.Point(10, 172)
        Me.DgC11.Name = "DgC11"
        Me.DgC11.ReadOnly = True
        Me.DgC11.RowHeadersWidth = 20
        Me.DgC11.Size = New System.Drawing.Size(848, 480)
        Me.DgC11.TabIndex = 0
        '
        'C11Ide
        '
        Me.C11Ide.DataPropertyName = "C11Ide"
        Me.C11Ide.HeaderText = "ID.Doc"
        Me.C11Ide.Name = "C11Ide"
        Me.C11Ide.ReadOnly = True
        Me.C11Ide.ToolTipText = "Unique I.D."
        Me.C11Ide.Width = 50
        '
        'C11Fac
        '
        Me.C11Fac.DataPropertyName = "C11Fac"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Fac.DefaultCellStyle = DataGridViewCellStyle14
        Me.C11Fac.HeaderText = "Invoice"
        Me.C11Fac.Name = "C11Fac"
        Me.C11Fac.ReadOnly = True
        Me.C11Fac.Width = 50
        '
        'C11Cus
        '
        Me.C11Cus.DataPropertyName = "C11Cus"
        Me.C11Cus.HeaderText = "Cust."
        Me.C11Cus.Name = "C11Cus"
        Me.C11Cus.ReadOnly = True
        Me.C11Cus.Width = 50
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G11NamCus.DefaultCellStyle = DataGridViewCellStyle15
        Me.G11NamCus.HeaderText = "Customer Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Service Receptor"
        '
        'C11Doc
        '
        Me.C11Doc.DataPropertyName = "C11Doc"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C11Doc.DefaultCellStyle = DataGridViewCellStyle16
        Me.C11Doc.HeaderText = "Document"
        Me.C11Doc.Name = "C11Doc"
        Me.C11Doc.ReadOnly = True
        Me.C11Doc.ToolTipText = "Doc. Refer."
        Me.C11Doc.Visible = False
        '
        'C11Feh
        '
        Me.C11Feh.DataPropertyName = "C11Feh"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C11Feh.DefaultCellStyle = DataGridViewCellStyle17
        Me.C11Feh.HeaderText = "Date"
        Me.C11Feh.Name = "C11Feh"
        Me.C11Feh.ReadOnly = True
        Me.C11Feh.ToolTipText = "Appointment Date"
        Me.C11Feh.Width = 80
        '
        'C11Trn
        '
        Me.C11Trn.DataPropertyName = "C11Trn"
        Me.C11Trn.HeaderText = "Trn."
        Me.C11Trn.Name = "C11Trn"
        Me.C11Trn.ReadOnly = True
        Me.C11Trn.ToolTipText = "Transaction"
        Me.C11Trn.Visible = False
        Me.C11Trn.Width = 40
        '
        'C11Bru
        '
        Me.C11Bru.DataPropertyName = "C11Bru"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.C11Bru.DefaultCellStyle = DataGridViewCellStyle18
        Me.C11Bru.HeaderText = "Gross "
        Me.C11Bru.Name = "C11Bru"
        Me.C11Bru.ReadOnly = True
        Me.C11Bru.ToolTipText = "Gross Amount"
        Me.C11Bru.Visible = False
        Me.C11Bru.Width = 90
        '
        'C11Iva
        '
        Me.C11Iva.DataPropertyName = "C11Iva"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.C11Iva.DefaultCellStyle = DataGridViewCellStyle19
        Me.C11Iva.HeaderText = "TAX"
        Me.C11Iva.Name = "C11Iva"
        Me.C11Iva.ReadOnly = True
        Me.C11Iva.ToolTipText = "Tax Amount"
        Me.C11Iva.Visible = False
        Me.C11Iva.Width = 90
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.C11Net.DefaultCellStyle = DataGridViewCellStyle20
        Me.C11Net.FillWeight = 90.0!
        Me.C11Net.HeaderText = "Net Amount"
        Me.C11Net.Name = "C11Net"
        Me.C11Net.ReadOnly = True
        Me.C11Net.ToolTipText = "Gross + Tax"
        Me.C11Net.Width = 90
        '
        'C11Mov
        '
        Me.C11Mov.DataPropertyName = "C11Mov"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.C11Mov.DefaultCellStyle = DataGridViewCellStyle21
        Me.C11Mov.FillWeight = 90.0!
        Me.C11Mov.HeaderText = "Charged"
        Me.C11Mov.Name = "C11Mov"
        Me.C11Mov.ReadOnly = True
        Me.C11Mov.ToolTipText = "Amount Charged"
        Me.C11Mov.Width = 80
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.C11Sal.DefaultCellStyle = DataGridViewCellStyle22
        Me.C11Sal.FillWeight = 90.0!
        Me.C11Sal.HeaderText = "Pending"
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.ReadOnly = True
        Me.C11Sal.Width = 80
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BtnVer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BtnVer.Text = "View"
        Me.BtnVer.ToolTipText = "Modify Appointment"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 23)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = "Amounts for this ID. : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC12
        '
        Me.LblC12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC12.Location = New System.Drawing.Point(864, 44)
        Me.LblC12.Name = "LblC12"
        Me.LblC12.Size = New System.Drawing.Size(131, 23)
        Me.LblC12.TabIndex = 123
        Me.LblC12.Text = "Document Number : "
        Me.LblC12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboTrn1
        '
        Me.ComboTrn1.BackColor = System.Drawing.Color.Pink
        Me.ComboTrn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn1.FormattingEnabled = True
        Me.ComboTrn1.Location = New System.Drawing.Point(150, 90)
        Me.ComboTrn1.Name = "ComboTrn1"
        Me.ComboTrn1.Size = New System.Drawing.Size(200, 21)
        Me.ComboTrn1.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(12, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(135, 23)
        Me.Label9.TabIndex = 116
        Me.Label9.Text = "Transaction Type:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC12Feh
        '
        Me.LblC12Feh.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC12Feh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC12Feh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC12Feh.Location = New System.Drawing.Point(864, 4)
        Me.LblC12Feh.Name = "LblC12Feh"
        Me.LblC12Feh.Size = New System.Drawing.Size(244, 30)
        Me.LblC12Feh.TabIndex = 84
        Me.LblC12Feh.Text = "Date : "
        Me.LblC12Feh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cc1201b
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1384, 711)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Cc1201b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1201b"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgC12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboTrn1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblC12Feh As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblC12 As System.Windows.Forms.Label
    Friend WithEvents DgC11 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtC12Trn1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Doc As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Mon1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Id11 As System.Windows.Forms.TextBox
    Friend WithEvents DgC12 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents C12Id11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblSal As System.Windows.Forms.Label
    Friend WithEvents LblMov As System.Windows.Forms.Label
    Friend WithEvents LblNet As System.Windows.Forms.Label
    Friend WithEvents LblPay As System.Windows.Forms.Label
    Friend WithEvents LblNamCus As System.Windows.Forms.Label
    Friend WithEvents TxtC11Cus As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents C11Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Bru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Iva As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Mov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents TxtC12Trn3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Mon3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboTrn3 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC12Trn2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Mon2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboTrn2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
