<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN4305a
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
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4305a))
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.LblFehV = New System.Windows.Forms.Label()
        Me.LblRel = New System.Windows.Forms.Label()
        Me.LblFehE = New System.Windows.Forms.Label()
        Me.LblMda = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.LblAut = New System.Windows.Forms.Label()
        Me.LblTrn = New System.Windows.Forms.Label()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.LblVen = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.DgInv44 = New System.Windows.Forms.DataGridView()
        Me.lblIdeR = New System.Windows.Forms.Label()
        Me.BtnVerCxC = New System.Windows.Forms.Button()
        Me.LblISt2 = New System.Windows.Forms.Label()
        Me.LblTaz = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtI33Cla = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtIBru = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtIDc2 = New System.Windows.Forms.TextBox()
        Me.TxtIBruD = New System.Windows.Forms.TextBox()
        Me.TxtINet = New System.Windows.Forms.TextBox()
        Me.TxtIDc2D = New System.Windows.Forms.TextBox()
        Me.TxtIImv = New System.Windows.Forms.TextBox()
        Me.TxtIDc1D = New System.Windows.Forms.TextBox()
        Me.TxtIDc1 = New System.Windows.Forms.TextBox()
        Me.TxtINetD = New System.Windows.Forms.TextBox()
        Me.TxtIImvD = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.LblRoj = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.LblTrnNam = New System.Windows.Forms.Label()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblISt1 = New System.Windows.Forms.Label()
        Me.BtnPrin = New System.Windows.Forms.Button()
        Me.CBIde = New System.Windows.Forms.CheckBox()
        Me.CBPVP = New System.Windows.Forms.CheckBox()
        Me.BtnAprobar = New System.Windows.Forms.Button()
        Me.I44IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Inv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Lpr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc1P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Dc2P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44DctD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPBN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44PVPDN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44SubD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44IMVD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44NETD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgInv44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(73, 6)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(80, 19)
        Me.CBUsd.TabIndex = 162
        Me.CBUsd.Text = "Ver USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'LblFehV
        '
        Me.LblFehV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehV.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehV.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehV.Location = New System.Drawing.Point(598, 170)
        Me.LblFehV.Name = "LblFehV"
        Me.LblFehV.Size = New System.Drawing.Size(191, 21)
        Me.LblFehV.TabIndex = 161
        Me.LblFehV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRel
        '
        Me.LblRel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRel.Location = New System.Drawing.Point(598, 120)
        Me.LblRel.Name = "LblRel"
        Me.LblRel.Size = New System.Drawing.Size(191, 21)
        Me.LblRel.TabIndex = 160
        Me.LblRel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFehE
        '
        Me.LblFehE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehE.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehE.Location = New System.Drawing.Point(598, 145)
        Me.LblFehE.Name = "LblFehE"
        Me.LblFehE.Size = New System.Drawing.Size(191, 21)
        Me.LblFehE.TabIndex = 159
        Me.LblFehE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMda
        '
        Me.LblMda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMda.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblMda.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMda.Location = New System.Drawing.Point(598, 195)
        Me.LblMda.Name = "LblMda"
        Me.LblMda.Size = New System.Drawing.Size(191, 21)
        Me.LblMda.TabIndex = 158
        Me.LblMda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDoc
        '
        Me.LblDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDoc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDoc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDoc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDoc.Location = New System.Drawing.Point(254, 145)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(172, 21)
        Me.LblDoc.TabIndex = 157
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAut
        '
        Me.LblAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAut.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAut.Location = New System.Drawing.Point(171, 145)
        Me.LblAut.Name = "LblAut"
        Me.LblAut.Size = New System.Drawing.Size(80, 21)
        Me.LblAut.TabIndex = 156
        Me.LblAut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrn
        '
        Me.LblTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn.Location = New System.Drawing.Point(171, 195)
        Me.LblTrn.Name = "LblTrn"
        Me.LblTrn.Size = New System.Drawing.Size(80, 21)
        Me.LblTrn.TabIndex = 155
        Me.LblTrn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDiv
        '
        Me.LblDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDiv.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDiv.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.Location = New System.Drawing.Point(598, 95)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(191, 21)
        Me.LblDiv.TabIndex = 154
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVen
        '
        Me.LblVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVen.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVen.Location = New System.Drawing.Point(171, 170)
        Me.LblVen.Name = "LblVen"
        Me.LblVen.Size = New System.Drawing.Size(80, 21)
        Me.LblVen.TabIndex = 153
        Me.LblVen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.Location = New System.Drawing.Point(171, 120)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(80, 21)
        Me.LblClt.TabIndex = 152
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAge
        '
        Me.LblAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.Location = New System.Drawing.Point(171, 95)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(80, 21)
        Me.LblAge.TabIndex = 151
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DgInv44
        '
        Me.DgInv44.AllowUserToAddRows = False
        Me.DgInv44.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DgInv44.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv44.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.DgInv44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgInv44.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv44.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv44.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv44.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I44IdeR1, Me.I44Tip, Me.I44Cod, Me.I44Prv, Me.I44Fab, Me.I21Nam, Me.I44Inv, Me.I44Lpr, Me.I44Dc1P, Me.I44Dc2P, Me.I44DctB, Me.I44DctD, Me.I44Can, Me.I21Cop, Me.I21CopD, Me.I44PVPB, Me.I44PVPD, Me.I44PVPBN, Me.I44PVPDN, Me.I44Sub, Me.I44SubD, Me.I44Imv, Me.I44IMVD, Me.I44Net, Me.I44NETD})
        Me.DgInv44.Location = New System.Drawing.Point(27, 256)
        Me.DgInv44.Name = "DgInv44"
        Me.DgInv44.RowHeadersWidth = 21
        Me.DgInv44.Size = New System.Drawing.Size(1200, 402)
        Me.DgInv44.TabIndex = 150
        '
        'lblIdeR
        '
        Me.lblIdeR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIdeR.BackColor = System.Drawing.Color.Brown
        Me.lblIdeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdeR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblIdeR.Location = New System.Drawing.Point(689, 30)
        Me.lblIdeR.Name = "lblIdeR"
        Me.lblIdeR.Size = New System.Drawing.Size(100, 52)
        Me.lblIdeR.TabIndex = 147
        Me.lblIdeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnVerCxC
        '
        Me.BtnVerCxC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCxC.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnVerCxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCxC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnVerCxC.Location = New System.Drawing.Point(936, 31)
        Me.BtnVerCxC.Name = "BtnVerCxC"
        Me.BtnVerCxC.Size = New System.Drawing.Size(90, 54)
        Me.BtnVerCxC.TabIndex = 130
        Me.BtnVerCxC.Text = "Ver Docmt. en CxC"
        Me.BtnVerCxC.UseVisualStyleBackColor = False
        '
        'LblISt2
        '
        Me.LblISt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblISt2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblISt2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblISt2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblISt2.Location = New System.Drawing.Point(72, 220)
        Me.LblISt2.Name = "LblISt2"
        Me.LblISt2.Size = New System.Drawing.Size(522, 21)
        Me.LblISt2.TabIndex = 146
        Me.LblISt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTaz
        '
        Me.LblTaz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTaz.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTaz.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTaz.Location = New System.Drawing.Point(8, 8)
        Me.LblTaz.Name = "LblTaz"
        Me.LblTaz.Size = New System.Drawing.Size(104, 21)
        Me.LblTaz.TabIndex = 149
        Me.LblTaz.Text = "Tasa:"
        Me.LblTaz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(74, 660)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 21)
        Me.Label15.TabIndex = 148
        Me.Label15.Text = "Operador :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI33Cla
        '
        Me.TxtI33Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Cla.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Cla.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Cla.Location = New System.Drawing.Point(147, 661)
        Me.TxtI33Cla.Name = "TxtI33Cla"
        Me.TxtI33Cla.ReadOnly = True
        Me.TxtI33Cla.Size = New System.Drawing.Size(450, 21)
        Me.TxtI33Cla.TabIndex = 142
        Me.TxtI33Cla.Text = " "
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(69, 195)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 21)
        Me.Label10.TabIndex = 144
        Me.Label10.Text = "Transaccion : "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.TxtIBru)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.TxtIDc2)
        Me.Panel2.Controls.Add(Me.TxtIBruD)
        Me.Panel2.Controls.Add(Me.TxtINet)
        Me.Panel2.Controls.Add(Me.TxtIDc2D)
        Me.Panel2.Controls.Add(Me.TxtIImv)
        Me.Panel2.Controls.Add(Me.TxtIDc1D)
        Me.Panel2.Controls.Add(Me.TxtIDc1)
        Me.Panel2.Controls.Add(Me.TxtINetD)
        Me.Panel2.Controls.Add(Me.TxtIImvD)
        Me.Panel2.Controls.Add(Me.LblTaz)
        Me.Panel2.Location = New System.Drawing.Point(835, 95)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(389, 156)
        Me.Panel2.TabIndex = 145
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(115, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 21)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "Monto Bs."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(258, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 21)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Monto USD"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(8, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 21)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Monto Bruto :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(8, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 21)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Descuento 2:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(8, 102)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 21)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "I.V.A. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIBru
        '
        Me.TxtIBru.BackColor = System.Drawing.Color.Linen
        Me.TxtIBru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIBru.ForeColor = System.Drawing.Color.Black
        Me.TxtIBru.Location = New System.Drawing.Point(115, 33)
        Me.TxtIBru.Name = "TxtIBru"
        Me.TxtIBru.ReadOnly = True
        Me.TxtIBru.Size = New System.Drawing.Size(140, 21)
        Me.TxtIBru.TabIndex = 46
        Me.TxtIBru.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(8, 126)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 21)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Total Neto :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(8, 56)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 21)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Descuento 1:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIDc2
        '
        Me.TxtIDc2.BackColor = System.Drawing.Color.Linen
        Me.TxtIDc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDc2.ForeColor = System.Drawing.Color.Black
        Me.TxtIDc2.Location = New System.Drawing.Point(115, 79)
        Me.TxtIDc2.Name = "TxtIDc2"
        Me.TxtIDc2.ReadOnly = True
        Me.TxtIDc2.Size = New System.Drawing.Size(140, 21)
        Me.TxtIDc2.TabIndex = 49
        Me.TxtIDc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIBruD
        '
        Me.TxtIBruD.BackColor = System.Drawing.Color.Linen
        Me.TxtIBruD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIBruD.ForeColor = System.Drawing.Color.Black
        Me.TxtIBruD.Location = New System.Drawing.Point(258, 33)
        Me.TxtIBruD.Name = "TxtIBruD"
        Me.TxtIBruD.ReadOnly = True
        Me.TxtIBruD.Size = New System.Drawing.Size(120, 21)
        Me.TxtIBruD.TabIndex = 101
        Me.TxtIBruD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtINet
        '
        Me.TxtINet.BackColor = System.Drawing.Color.Linen
        Me.TxtINet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtINet.ForeColor = System.Drawing.Color.Black
        Me.TxtINet.Location = New System.Drawing.Point(115, 125)
        Me.TxtINet.Name = "TxtINet"
        Me.TxtINet.ReadOnly = True
        Me.TxtINet.Size = New System.Drawing.Size(140, 21)
        Me.TxtINet.TabIndex = 51
        Me.TxtINet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIDc2D
        '
        Me.TxtIDc2D.BackColor = System.Drawing.Color.Linen
        Me.TxtIDc2D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDc2D.ForeColor = System.Drawing.Color.Black
        Me.TxtIDc2D.Location = New System.Drawing.Point(258, 79)
        Me.TxtIDc2D.Name = "TxtIDc2D"
        Me.TxtIDc2D.ReadOnly = True
        Me.TxtIDc2D.Size = New System.Drawing.Size(120, 21)
        Me.TxtIDc2D.TabIndex = 102
        Me.TxtIDc2D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIImv
        '
        Me.TxtIImv.BackColor = System.Drawing.Color.Linen
        Me.TxtIImv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIImv.ForeColor = System.Drawing.Color.Black
        Me.TxtIImv.Location = New System.Drawing.Point(115, 102)
        Me.TxtIImv.Name = "TxtIImv"
        Me.TxtIImv.ReadOnly = True
        Me.TxtIImv.Size = New System.Drawing.Size(140, 21)
        Me.TxtIImv.TabIndex = 52
        Me.TxtIImv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIDc1D
        '
        Me.TxtIDc1D.BackColor = System.Drawing.Color.Linen
        Me.TxtIDc1D.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDc1D.ForeColor = System.Drawing.Color.Black
        Me.TxtIDc1D.Location = New System.Drawing.Point(258, 56)
        Me.TxtIDc1D.Name = "TxtIDc1D"
        Me.TxtIDc1D.ReadOnly = True
        Me.TxtIDc1D.Size = New System.Drawing.Size(120, 21)
        Me.TxtIDc1D.TabIndex = 105
        Me.TxtIDc1D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIDc1
        '
        Me.TxtIDc1.BackColor = System.Drawing.Color.Linen
        Me.TxtIDc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDc1.ForeColor = System.Drawing.Color.Black
        Me.TxtIDc1.Location = New System.Drawing.Point(115, 56)
        Me.TxtIDc1.Name = "TxtIDc1"
        Me.TxtIDc1.ReadOnly = True
        Me.TxtIDc1.Size = New System.Drawing.Size(140, 21)
        Me.TxtIDc1.TabIndex = 59
        Me.TxtIDc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtINetD
        '
        Me.TxtINetD.BackColor = System.Drawing.Color.Linen
        Me.TxtINetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtINetD.ForeColor = System.Drawing.Color.Black
        Me.TxtINetD.Location = New System.Drawing.Point(258, 125)
        Me.TxtINetD.Name = "TxtINetD"
        Me.TxtINetD.ReadOnly = True
        Me.TxtINetD.Size = New System.Drawing.Size(120, 21)
        Me.TxtINetD.TabIndex = 103
        Me.TxtINetD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIImvD
        '
        Me.TxtIImvD.BackColor = System.Drawing.Color.Linen
        Me.TxtIImvD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIImvD.ForeColor = System.Drawing.Color.Black
        Me.TxtIImvD.Location = New System.Drawing.Point(258, 102)
        Me.TxtIImvD.Name = "TxtIImvD"
        Me.TxtIImvD.ReadOnly = True
        Me.TxtIImvD.Size = New System.Drawing.Size(120, 21)
        Me.TxtIImvD.TabIndex = 104
        Me.TxtIImvD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(69, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 143
        Me.Label6.Text = "Vendedor : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(69, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 141
        Me.Label2.Text = "Factura : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(69, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 21)
        Me.Label3.TabIndex = 140
        Me.Label3.Text = "Cliente : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(69, 95)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 21)
        Me.Label45.TabIndex = 139
        Me.Label45.Text = "Agencia  : "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRoj
        '
        Me.LblRoj.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRoj.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRoj.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRoj.Location = New System.Drawing.Point(431, 145)
        Me.LblRoj.Name = "LblRoj"
        Me.LblRoj.Size = New System.Drawing.Size(165, 21)
        Me.LblRoj.TabIndex = 138
        Me.LblRoj.Text = "Control:"
        Me.LblRoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1132, 31)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 54)
        Me.BtnSalir.TabIndex = 131
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCltNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNam.Location = New System.Drawing.Point(254, 120)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(340, 21)
        Me.LblCltNam.TabIndex = 137
        Me.LblCltNam.Text = "-"
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTrnNam
        '
        Me.LblTrnNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrnNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTrnNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(254, 195)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(340, 21)
        Me.LblTrnNam.TabIndex = 136
        Me.LblTrnNam.Text = "-"
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblVenNam
        '
        Me.LblVenNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVenNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblVenNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(254, 170)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(340, 21)
        Me.LblVenNam.TabIndex = 135
        Me.LblVenNam.Text = "-"
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(69, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(614, 26)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Factura de Venta de Productos y Servicios"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblAgeNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAgeNam.Location = New System.Drawing.Point(254, 95)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(340, 21)
        Me.LblAgeNam.TabIndex = 134
        Me.LblAgeNam.Text = "-"
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(69, 56)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(614, 26)
        Me.LblCia.TabIndex = 133
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblISt1
        '
        Me.LblISt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblISt1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblISt1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblISt1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblISt1.Location = New System.Drawing.Point(598, 220)
        Me.LblISt1.Name = "LblISt1"
        Me.LblISt1.Size = New System.Drawing.Size(191, 21)
        Me.LblISt1.TabIndex = 163
        Me.LblISt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrin
        '
        Me.BtnPrin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrin.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnPrin.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPrin.Location = New System.Drawing.Point(836, 31)
        Me.BtnPrin.Name = "BtnPrin"
        Me.BtnPrin.Size = New System.Drawing.Size(90, 54)
        Me.BtnPrin.TabIndex = 164
        Me.BtnPrin.UseVisualStyleBackColor = False
        '
        'CBIde
        '
        Me.CBIde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBIde.AutoSize = True
        Me.CBIde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBIde.Location = New System.Drawing.Point(174, 6)
        Me.CBIde.Name = "CBIde"
        Me.CBIde.Size = New System.Drawing.Size(65, 19)
        Me.CBIde.TabIndex = 165
        Me.CBIde.Text = "Ver ID"
        Me.CBIde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBIde.UseVisualStyleBackColor = True
        '
        'CBPVP
        '
        Me.CBPVP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBPVP.AutoSize = True
        Me.CBPVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBPVP.Location = New System.Drawing.Point(281, 6)
        Me.CBPVP.Name = "CBPVP"
        Me.CBPVP.Size = New System.Drawing.Size(112, 19)
        Me.CBPVP.TabIndex = 166
        Me.CBPVP.Text = "Ver PVP Lista"
        Me.CBPVP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBPVP.UseVisualStyleBackColor = True
        '
        'BtnAprobar
        '
        Me.BtnAprobar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAprobar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnAprobar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAprobar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAprobar.Location = New System.Drawing.Point(1035, 31)
        Me.BtnAprobar.Name = "BtnAprobar"
        Me.BtnAprobar.Size = New System.Drawing.Size(90, 54)
        Me.BtnAprobar.TabIndex = 167
        Me.BtnAprobar.Text = "Aprobar e Imprimir"
        Me.BtnAprobar.UseVisualStyleBackColor = False
        '
        'I44IdeR1
        '
        Me.I44IdeR1.DataPropertyName = "I44IdeR1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44IdeR1.DefaultCellStyle = DataGridViewCellStyle3
        Me.I44IdeR1.HeaderText = "ID."
        Me.I44IdeR1.Name = "I44IdeR1"
        Me.I44IdeR1.Visible = False
        Me.I44IdeR1.Width = 70
        '
        'I44Tip
        '
        Me.I44Tip.DataPropertyName = "I44Tip"
        Me.I44Tip.HeaderText = "Tipo"
        Me.I44Tip.Name = "I44Tip"
        Me.I44Tip.ToolTipText = "Tipo de Producto"
        Me.I44Tip.Visible = False
        Me.I44Tip.Width = 40
        '
        'I44Cod
        '
        Me.I44Cod.DataPropertyName = "I44Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I44Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.I44Cod.HeaderText = "Codigo"
        Me.I44Cod.Name = "I44Cod"
        Me.I44Cod.ToolTipText = "Codigo Interno"
        Me.I44Cod.Visible = False
        Me.I44Cod.Width = 65
        '
        'I44Prv
        '
        Me.I44Prv.DataPropertyName = "I44Prv"
        Me.I44Prv.HeaderText = "Proveedor"
        Me.I44Prv.Name = "I44Prv"
        Me.I44Prv.ToolTipText = "Proveedor"
        Me.I44Prv.Visible = False
        '
        'I44Fab
        '
        Me.I44Fab.DataPropertyName = "I44Fab"
        Me.I44Fab.HeaderText = "Codigo"
        Me.I44Fab.Name = "I44Fab"
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Desrcipcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        '
        'I44Inv
        '
        Me.I44Inv.DataPropertyName = "I44Inv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Inv.DefaultCellStyle = DataGridViewCellStyle5
        Me.I44Inv.HeaderText = "*"
        Me.I44Inv.Name = "I44Inv"
        Me.I44Inv.ToolTipText = "6: PVP Manual"
        Me.I44Inv.Width = 20
        '
        'I44Lpr
        '
        Me.I44Lpr.DataPropertyName = "I44Lpr"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Lpr.DefaultCellStyle = DataGridViewCellStyle6
        Me.I44Lpr.HeaderText = "LPR"
        Me.I44Lpr.Name = "I44Lpr"
        Me.I44Lpr.ToolTipText = "Numero de la Lista de PVP"
        Me.I44Lpr.Visible = False
        Me.I44Lpr.Width = 30
        '
        'I44Dc1P
        '
        Me.I44Dc1P.DataPropertyName = "I44Dc1P"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N2"
        Me.I44Dc1P.DefaultCellStyle = DataGridViewCellStyle7
        Me.I44Dc1P.HeaderText = "%D1"
        Me.I44Dc1P.Name = "I44Dc1P"
        Me.I44Dc1P.ToolTipText = "% Descuento Manual"
        Me.I44Dc1P.Visible = False
        Me.I44Dc1P.Width = 50
        '
        'I44Dc2P
        '
        Me.I44Dc2P.DataPropertyName = "I44Dc2P"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N2"
        Me.I44Dc2P.DefaultCellStyle = DataGridViewCellStyle8
        Me.I44Dc2P.HeaderText = "%D2"
        Me.I44Dc2P.Name = "I44Dc2P"
        Me.I44Dc2P.ToolTipText = "% Descuento Normal"
        Me.I44Dc2P.Visible = False
        Me.I44Dc2P.Width = 50
        '
        'I44DctB
        '
        Me.I44DctB.DataPropertyName = "I44DctB"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I44DctB.DefaultCellStyle = DataGridViewCellStyle9
        Me.I44DctB.HeaderText = "Bs. Dscto."
        Me.I44DctB.Name = "I44DctB"
        Me.I44DctB.ToolTipText = "Bs. Descuento (1+2)"
        Me.I44DctB.Width = 110
        '
        'I44DctD
        '
        Me.I44DctD.DataPropertyName = "I44DctD"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.I44DctD.DefaultCellStyle = DataGridViewCellStyle10
        Me.I44DctD.HeaderText = "USD Dscto."
        Me.I44DctD.Name = "I44DctD"
        Me.I44DctD.ToolTipText = "USD Descuento (1+2)"
        Me.I44DctD.Visible = False
        Me.I44DctD.Width = 110
        '
        'I44Can
        '
        Me.I44Can.DataPropertyName = "I44Can"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Can.DefaultCellStyle = DataGridViewCellStyle11
        Me.I44Can.HeaderText = "Cant."
        Me.I44Can.Name = "I44Can"
        Me.I44Can.Width = 50
        '
        'I21Cop
        '
        Me.I21Cop.DataPropertyName = "I21Cop"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I21Cop.DefaultCellStyle = DataGridViewCellStyle12
        Me.I21Cop.HeaderText = "Bs. Cos.Uni."
        Me.I21Cop.Name = "I21Cop"
        Me.I21Cop.ToolTipText = "Bs. Costo Unitario"
        Me.I21Cop.Visible = False
        '
        'I21CopD
        '
        Me.I21CopD.DataPropertyName = "I21CopD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21CopD.HeaderText = "Us Cos.Uni"
        Me.I21CopD.Name = "I21CopD"
        Me.I21CopD.ToolTipText = "USD Costo Unitario"
        Me.I21CopD.Visible = False
        '
        'I44PVPB
        '
        Me.I44PVPB.DataPropertyName = "I44PVPB"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I44PVPB.DefaultCellStyle = DataGridViewCellStyle14
        Me.I44PVPB.HeaderText = "Bs. PVP Lista"
        Me.I44PVPB.Name = "I44PVPB"
        Me.I44PVPB.ToolTipText = "Bs. PVP Lista de Precio"
        Me.I44PVPB.Visible = False
        Me.I44PVPB.Width = 110
        '
        'I44PVPD
        '
        Me.I44PVPD.DataPropertyName = "I44PVPD"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I44PVPD.DefaultCellStyle = DataGridViewCellStyle15
        Me.I44PVPD.HeaderText = "US PVP Lista"
        Me.I44PVPD.Name = "I44PVPD"
        Me.I44PVPD.ToolTipText = "USD PVP Lista de Precio"
        Me.I44PVPD.Visible = False
        Me.I44PVPD.Width = 110
        '
        'I44PVPBN
        '
        Me.I44PVPBN.DataPropertyName = "I44PVPBN"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I44PVPBN.DefaultCellStyle = DataGridViewCellStyle16
        Me.I44PVPBN.HeaderText = "Bs. P.V.P. "
        Me.I44PVPBN.Name = "I44PVPBN"
        Me.I44PVPBN.ToolTipText = "Bs. PVP Aplicado"
        Me.I44PVPBN.Width = 110
        '
        'I44PVPDN
        '
        Me.I44PVPDN.DataPropertyName = "I44PVPDN"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I44PVPDN.DefaultCellStyle = DataGridViewCellStyle17
        Me.I44PVPDN.HeaderText = "USD P.V.P. "
        Me.I44PVPDN.Name = "I44PVPDN"
        Me.I44PVPDN.ToolTipText = "Bs. PVP Lista de Precio"
        Me.I44PVPDN.Visible = False
        Me.I44PVPDN.Width = 110
        '
        'I44Sub
        '
        Me.I44Sub.DataPropertyName = "I44Sub"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I44Sub.DefaultCellStyle = DataGridViewCellStyle18
        Me.I44Sub.HeaderText = "Bs. M. Bruto"
        Me.I44Sub.Name = "I44Sub"
        Me.I44Sub.ToolTipText = "Bs. Monto Total Sin IVA"
        Me.I44Sub.Width = 110
        '
        'I44SubD
        '
        Me.I44SubD.DataPropertyName = "I44SubD"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.I44SubD.DefaultCellStyle = DataGridViewCellStyle19
        Me.I44SubD.HeaderText = "USD M. Bruto"
        Me.I44SubD.Name = "I44SubD"
        Me.I44SubD.ToolTipText = "USD Monto Total Sin IVA"
        Me.I44SubD.Visible = False
        Me.I44SubD.Width = 110
        '
        'I44Imv
        '
        Me.I44Imv.DataPropertyName = "I44Imv"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.I44Imv.DefaultCellStyle = DataGridViewCellStyle20
        Me.I44Imv.HeaderText = "Bs. I.V.A."
        Me.I44Imv.Name = "I44Imv"
        Me.I44Imv.ToolTipText = "Bs. I.V.A."
        Me.I44Imv.Width = 110
        '
        'I44IMVD
        '
        Me.I44IMVD.DataPropertyName = "I44IMVD"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.I44IMVD.DefaultCellStyle = DataGridViewCellStyle21
        Me.I44IMVD.HeaderText = "USD I.V.A."
        Me.I44IMVD.Name = "I44IMVD"
        Me.I44IMVD.ToolTipText = "USD I.V.A."
        Me.I44IMVD.Visible = False
        Me.I44IMVD.Width = 110
        '
        'I44Net
        '
        Me.I44Net.DataPropertyName = "I44Net"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        Me.I44Net.DefaultCellStyle = DataGridViewCellStyle22
        Me.I44Net.HeaderText = "Bs. Monto Neto"
        Me.I44Net.Name = "I44Net"
        Me.I44Net.ToolTipText = "Bs. Monto Neto"
        Me.I44Net.Width = 130
        '
        'I44NETD
        '
        Me.I44NETD.DataPropertyName = "I44NETD"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.I44NETD.DefaultCellStyle = DataGridViewCellStyle23
        Me.I44NETD.HeaderText = "USD Monto Neto"
        Me.I44NETD.Name = "I44NETD"
        Me.I44NETD.ToolTipText = "USD Monto Neto"
        Me.I44NETD.Visible = False
        Me.I44NETD.Width = 130
        '
        'IN4305a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1254, 701)
        Me.Controls.Add(Me.BtnAprobar)
        Me.Controls.Add(Me.CBPVP)
        Me.Controls.Add(Me.CBIde)
        Me.Controls.Add(Me.BtnPrin)
        Me.Controls.Add(Me.LblISt1)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.LblFehV)
        Me.Controls.Add(Me.LblRel)
        Me.Controls.Add(Me.LblFehE)
        Me.Controls.Add(Me.LblMda)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.LblAut)
        Me.Controls.Add(Me.LblTrn)
        Me.Controls.Add(Me.LblDiv)
        Me.Controls.Add(Me.LblVen)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.LblAge)
        Me.Controls.Add(Me.DgInv44)
        Me.Controls.Add(Me.lblIdeR)
        Me.Controls.Add(Me.BtnVerCxC)
        Me.Controls.Add(Me.LblISt2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtI33Cla)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.LblRoj)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.LblTrnNam)
        Me.Controls.Add(Me.LblVenNam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4305a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4305a"
        CType(Me.DgInv44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CBUsd As System.Windows.Forms.CheckBox
    Friend WithEvents LblFehV As System.Windows.Forms.Label
    Friend WithEvents LblRel As System.Windows.Forms.Label
    Friend WithEvents LblFehE As System.Windows.Forms.Label
    Friend WithEvents LblMda As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents LblAut As System.Windows.Forms.Label
    Friend WithEvents LblTrn As System.Windows.Forms.Label
    Friend WithEvents LblDiv As System.Windows.Forms.Label
    Friend WithEvents LblVen As System.Windows.Forms.Label
    Friend WithEvents LblClt As System.Windows.Forms.Label
    Friend WithEvents LblAge As System.Windows.Forms.Label
    Friend WithEvents DgInv44 As System.Windows.Forms.DataGridView
    Friend WithEvents lblIdeR As System.Windows.Forms.Label
    Friend WithEvents BtnVerCxC As System.Windows.Forms.Button
    Friend WithEvents LblISt2 As System.Windows.Forms.Label
    Friend WithEvents LblTaz As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtI33Cla As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtIBru As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtIDc2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtIBruD As System.Windows.Forms.TextBox
    Friend WithEvents TxtINet As System.Windows.Forms.TextBox
    Friend WithEvents TxtIDc2D As System.Windows.Forms.TextBox
    Friend WithEvents TxtIImv As System.Windows.Forms.TextBox
    Friend WithEvents TxtIDc1D As System.Windows.Forms.TextBox
    Friend WithEvents TxtIDc1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtINetD As System.Windows.Forms.TextBox
    Friend WithEvents TxtIImvD As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents LblRoj As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents LblTrnNam As System.Windows.Forms.Label
    Friend WithEvents LblVenNam As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblISt1 As System.Windows.Forms.Label
    Friend WithEvents BtnPrin As System.Windows.Forms.Button
    Friend WithEvents CBIde As System.Windows.Forms.CheckBox
    Friend WithEvents CBPVP As System.Windows.Forms.CheckBox
    Friend WithEvents BtnAprobar As System.Windows.Forms.Button
    Friend WithEvents I44IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Inv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Lpr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Dc1P As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Dc2P As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44DctB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44DctD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21CopD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44PVPB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44PVPD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44PVPBN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44PVPDN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Sub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44SubD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Imv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44IMVD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44NETD As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
