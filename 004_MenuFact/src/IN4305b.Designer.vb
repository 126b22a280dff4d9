<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN4305b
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4305b))
        Me.BtnPrin = New System.Windows.Forms.Button()
        Me.LblISt1 = New System.Windows.Forms.Label()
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
        Me.Dg44 = New System.Windows.Forms.DataGridView()
        Me.I44IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I44Cpe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnFalla = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.lblIdeR = New System.Windows.Forms.Label()
        Me.BtnRecolecta = New System.Windows.Forms.Button()
        Me.LblISt2 = New System.Windows.Forms.Label()
        Me.LblTaz = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtI33Cla = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtIBru = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtIBruD = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtINet = New System.Windows.Forms.TextBox()
        Me.TxtIImv = New System.Windows.Forms.TextBox()
        Me.TxtIDctD = New System.Windows.Forms.TextBox()
        Me.TxtIDct = New System.Windows.Forms.TextBox()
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        CType(Me.Dg44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnPrin
        '
        Me.BtnPrin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrin.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnPrin.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPrin.Location = New System.Drawing.Point(760, 24)
        Me.BtnPrin.Name = "BtnPrin"
        Me.BtnPrin.Size = New System.Drawing.Size(84, 52)
        Me.BtnPrin.TabIndex = 199
        Me.BtnPrin.UseVisualStyleBackColor = False
        '
        'LblISt1
        '
        Me.LblISt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblISt1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblISt1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblISt1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblISt1.Location = New System.Drawing.Point(563, 214)
        Me.LblISt1.Name = "LblISt1"
        Me.LblISt1.Size = New System.Drawing.Size(191, 21)
        Me.LblISt1.TabIndex = 198
        Me.LblISt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFehV
        '
        Me.LblFehV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehV.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehV.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehV.Location = New System.Drawing.Point(563, 164)
        Me.LblFehV.Name = "LblFehV"
        Me.LblFehV.Size = New System.Drawing.Size(191, 21)
        Me.LblFehV.TabIndex = 196
        Me.LblFehV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRel
        '
        Me.LblRel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRel.Location = New System.Drawing.Point(563, 114)
        Me.LblRel.Name = "LblRel"
        Me.LblRel.Size = New System.Drawing.Size(191, 21)
        Me.LblRel.TabIndex = 195
        Me.LblRel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFehE
        '
        Me.LblFehE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehE.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehE.Location = New System.Drawing.Point(563, 139)
        Me.LblFehE.Name = "LblFehE"
        Me.LblFehE.Size = New System.Drawing.Size(191, 21)
        Me.LblFehE.TabIndex = 194
        Me.LblFehE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMda
        '
        Me.LblMda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMda.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblMda.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMda.Location = New System.Drawing.Point(563, 189)
        Me.LblMda.Name = "LblMda"
        Me.LblMda.Size = New System.Drawing.Size(191, 21)
        Me.LblMda.TabIndex = 193
        Me.LblMda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDoc
        '
        Me.LblDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDoc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDoc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDoc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDoc.Location = New System.Drawing.Point(219, 139)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(172, 21)
        Me.LblDoc.TabIndex = 192
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAut
        '
        Me.LblAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAut.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAut.Location = New System.Drawing.Point(136, 139)
        Me.LblAut.Name = "LblAut"
        Me.LblAut.Size = New System.Drawing.Size(80, 21)
        Me.LblAut.TabIndex = 191
        Me.LblAut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrn
        '
        Me.LblTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn.Location = New System.Drawing.Point(136, 189)
        Me.LblTrn.Name = "LblTrn"
        Me.LblTrn.Size = New System.Drawing.Size(80, 21)
        Me.LblTrn.TabIndex = 190
        Me.LblTrn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDiv
        '
        Me.LblDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDiv.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDiv.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.Location = New System.Drawing.Point(563, 89)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(191, 21)
        Me.LblDiv.TabIndex = 189
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblVen
        '
        Me.LblVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVen.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVen.Location = New System.Drawing.Point(136, 164)
        Me.LblVen.Name = "LblVen"
        Me.LblVen.Size = New System.Drawing.Size(80, 21)
        Me.LblVen.TabIndex = 188
        Me.LblVen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.Location = New System.Drawing.Point(136, 114)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(80, 21)
        Me.LblClt.TabIndex = 187
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAge
        '
        Me.LblAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.Location = New System.Drawing.Point(136, 89)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(80, 21)
        Me.LblAge.TabIndex = 186
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dg44
        '
        Me.Dg44.AllowUserToAddRows = False
        Me.Dg44.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg44.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Dg44.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg44.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Dg44.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg44.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I44IdeR1, Me.I44Fab, Me.I21Nam, Me.I44Can, Me.I44Cpe, Me.I22Ubi, Me.I22Ubi2, Me.I22Ubi3, Me.I22Ex1, Me.I22Ex2, Me.BtnFalla})
        Me.Dg44.Location = New System.Drawing.Point(38, 250)
        Me.Dg44.Name = "Dg44"
        Me.Dg44.RowHeadersWidth = 21
        Me.Dg44.Size = New System.Drawing.Size(1112, 402)
        Me.Dg44.TabIndex = 185
        '
        'I44IdeR1
        '
        Me.I44IdeR1.DataPropertyName = "I44IdeR1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44IdeR1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I44IdeR1.HeaderText = "ID."
        Me.I44IdeR1.Name = "I44IdeR1"
        Me.I44IdeR1.Width = 70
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
        'I44Can
        '
        Me.I44Can.DataPropertyName = "I44Can"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Can.DefaultCellStyle = DataGridViewCellStyle10
        Me.I44Can.HeaderText = "Cantidad"
        Me.I44Can.Name = "I44Can"
        Me.I44Can.Width = 60
        '
        'I44Cpe
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I44Cpe.DefaultCellStyle = DataGridViewCellStyle11
        Me.I44Cpe.HeaderText = "Falla"
        Me.I44Cpe.Name = "I44Cpe"
        Me.I44Cpe.ToolTipText = "Cantidad solicitada no existe"
        Me.I44Cpe.Width = 60
        '
        'I22Ubi
        '
        Me.I22Ubi.DataPropertyName = "I22Ubi"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Ubi.DefaultCellStyle = DataGridViewCellStyle4
        Me.I22Ubi.HeaderText = "Ubic.: 1"
        Me.I22Ubi.Name = "I22Ubi"
        Me.I22Ubi.Width = 80
        '
        'I22Ubi2
        '
        Me.I22Ubi2.DataPropertyName = "I22Ubi2"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Ubi2.DefaultCellStyle = DataGridViewCellStyle5
        Me.I22Ubi2.HeaderText = "Ubic.: 2"
        Me.I22Ubi2.Name = "I22Ubi2"
        Me.I22Ubi2.Width = 80
        '
        'I22Ubi3
        '
        Me.I22Ubi3.DataPropertyName = "I22Ubi3"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N2"
        Me.I22Ubi3.DefaultCellStyle = DataGridViewCellStyle6
        Me.I22Ubi3.HeaderText = "Ubic.: 3"
        Me.I22Ubi3.Name = "I22Ubi3"
        Me.I22Ubi3.Width = 80
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle1
        Me.I22Ex1.HeaderText = "Existencia"
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.Width = 70
        '
        'I22Ex2
        '
        Me.I22Ex2.DataPropertyName = "I22Ex2"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.I22Ex2.DefaultCellStyle = DataGridViewCellStyle2
        Me.I22Ex2.HeaderText = "Separada"
        Me.I22Ex2.Name = "I22Ex2"
        Me.I22Ex2.ToolTipText = "Cantidad Separada"
        Me.I22Ex2.Width = 70
        '
        'BtnFalla
        '
        Me.BtnFalla.DataPropertyName = "BtnFalla"
        Me.BtnFalla.HeaderText = ""
        Me.BtnFalla.Name = "BtnFalla"
        Me.BtnFalla.Text = "Falla"
        Me.BtnFalla.UseColumnTextForButtonValue = True
        Me.BtnFalla.Width = 50
        '
        'lblIdeR
        '
        Me.lblIdeR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIdeR.BackColor = System.Drawing.Color.Brown
        Me.lblIdeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdeR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblIdeR.Location = New System.Drawing.Point(654, 24)
        Me.lblIdeR.Name = "lblIdeR"
        Me.lblIdeR.Size = New System.Drawing.Size(100, 52)
        Me.lblIdeR.TabIndex = 182
        Me.lblIdeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRecolecta
        '
        Me.BtnRecolecta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRecolecta.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnRecolecta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecolecta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnRecolecta.Location = New System.Drawing.Point(850, 24)
        Me.BtnRecolecta.Name = "BtnRecolecta"
        Me.BtnRecolecta.Size = New System.Drawing.Size(136, 52)
        Me.BtnRecolecta.TabIndex = 165
        Me.BtnRecolecta.Text = "Recolecta Lista" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnRecolecta.UseVisualStyleBackColor = False
        '
        'LblISt2
        '
        Me.LblISt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblISt2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblISt2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblISt2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblISt2.Location = New System.Drawing.Point(37, 214)
        Me.LblISt2.Name = "LblISt2"
        Me.LblISt2.Size = New System.Drawing.Size(522, 21)
        Me.LblISt2.TabIndex = 181
        Me.LblISt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTaz
        '
        Me.LblTaz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTaz.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTaz.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTaz.Location = New System.Drawing.Point(992, 63)
        Me.LblTaz.Name = "LblTaz"
        Me.LblTaz.Size = New System.Drawing.Size(157, 21)
        Me.LblTaz.TabIndex = 184
        Me.LblTaz.Text = "Tasa:"
        Me.LblTaz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(39, 654)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(71, 21)
        Me.Label15.TabIndex = 183
        Me.Label15.Text = "Operador :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI33Cla
        '
        Me.TxtI33Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Cla.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Cla.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Cla.Location = New System.Drawing.Point(112, 655)
        Me.TxtI33Cla.Name = "TxtI33Cla"
        Me.TxtI33Cla.ReadOnly = True
        Me.TxtI33Cla.Size = New System.Drawing.Size(258, 21)
        Me.TxtI33Cla.TabIndex = 177
        Me.TxtI33Cla.Text = " "
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(34, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 21)
        Me.Label10.TabIndex = 179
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
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.TxtIBru)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.TxtIBruD)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TxtINet)
        Me.Panel2.Controls.Add(Me.TxtIImv)
        Me.Panel2.Controls.Add(Me.TxtIDctD)
        Me.Panel2.Controls.Add(Me.TxtIDct)
        Me.Panel2.Controls.Add(Me.TxtINetD)
        Me.Panel2.Controls.Add(Me.TxtIImvD)
        Me.Panel2.Location = New System.Drawing.Point(761, 89)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(389, 134)
        Me.Panel2.TabIndex = 180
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
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(8, 79)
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
        Me.Label23.Location = New System.Drawing.Point(8, 103)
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
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 21)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "Concepto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtINet
        '
        Me.TxtINet.BackColor = System.Drawing.Color.Linen
        Me.TxtINet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtINet.ForeColor = System.Drawing.Color.Black
        Me.TxtINet.Location = New System.Drawing.Point(115, 102)
        Me.TxtINet.Name = "TxtINet"
        Me.TxtINet.ReadOnly = True
        Me.TxtINet.Size = New System.Drawing.Size(140, 21)
        Me.TxtINet.TabIndex = 51
        Me.TxtINet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIImv
        '
        Me.TxtIImv.BackColor = System.Drawing.Color.Linen
        Me.TxtIImv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIImv.ForeColor = System.Drawing.Color.Black
        Me.TxtIImv.Location = New System.Drawing.Point(115, 79)
        Me.TxtIImv.Name = "TxtIImv"
        Me.TxtIImv.ReadOnly = True
        Me.TxtIImv.Size = New System.Drawing.Size(140, 21)
        Me.TxtIImv.TabIndex = 52
        Me.TxtIImv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIDctD
        '
        Me.TxtIDctD.BackColor = System.Drawing.Color.Linen
        Me.TxtIDctD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDctD.ForeColor = System.Drawing.Color.Black
        Me.TxtIDctD.Location = New System.Drawing.Point(258, 56)
        Me.TxtIDctD.Name = "TxtIDctD"
        Me.TxtIDctD.ReadOnly = True
        Me.TxtIDctD.Size = New System.Drawing.Size(120, 21)
        Me.TxtIDctD.TabIndex = 105
        Me.TxtIDctD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIDct
        '
        Me.TxtIDct.BackColor = System.Drawing.Color.Linen
        Me.TxtIDct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIDct.ForeColor = System.Drawing.Color.Black
        Me.TxtIDct.Location = New System.Drawing.Point(115, 56)
        Me.TxtIDct.Name = "TxtIDct"
        Me.TxtIDct.ReadOnly = True
        Me.TxtIDct.Size = New System.Drawing.Size(140, 21)
        Me.TxtIDct.TabIndex = 59
        Me.TxtIDct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtINetD
        '
        Me.TxtINetD.BackColor = System.Drawing.Color.Linen
        Me.TxtINetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtINetD.ForeColor = System.Drawing.Color.Black
        Me.TxtINetD.Location = New System.Drawing.Point(258, 102)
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
        Me.TxtIImvD.Location = New System.Drawing.Point(258, 79)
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
        Me.Label6.Location = New System.Drawing.Point(34, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 178
        Me.Label6.Text = "Vendedor : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 176
        Me.Label2.Text = "Factura : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(34, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 21)
        Me.Label3.TabIndex = 175
        Me.Label3.Text = "Cliente : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(34, 89)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(100, 21)
        Me.Label45.TabIndex = 174
        Me.Label45.Text = "Agencia  : "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblRoj
        '
        Me.LblRoj.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRoj.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRoj.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRoj.Location = New System.Drawing.Point(396, 139)
        Me.LblRoj.Name = "LblRoj"
        Me.LblRoj.Size = New System.Drawing.Size(165, 21)
        Me.LblRoj.TabIndex = 173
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
        Me.BtnSalir.Location = New System.Drawing.Point(1068, 24)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(81, 36)
        Me.BtnSalir.TabIndex = 166
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCltNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNam.Location = New System.Drawing.Point(219, 114)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(340, 21)
        Me.LblCltNam.TabIndex = 172
        Me.LblCltNam.Text = "-"
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTrnNam
        '
        Me.LblTrnNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrnNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTrnNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(219, 189)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(340, 21)
        Me.LblTrnNam.TabIndex = 171
        Me.LblTrnNam.Text = "-"
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblVenNam
        '
        Me.LblVenNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVenNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblVenNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(219, 164)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(340, 21)
        Me.LblVenNam.TabIndex = 170
        Me.LblVenNam.Text = "-"
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(34, 24)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(614, 26)
        Me.LblTit.TabIndex = 167
        Me.LblTit.Text = "Recolecta de Materiales en Almacen"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblAgeNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAgeNam.Location = New System.Drawing.Point(219, 89)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(340, 21)
        Me.LblAgeNam.TabIndex = 169
        Me.LblAgeNam.Text = "-"
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(34, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(614, 26)
        Me.LblCia.TabIndex = 168
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(376, 655)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(773, 21)
        Me.LblMsg.TabIndex = 200
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(992, 24)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(81, 36)
        Me.BtnBuscar.TabIndex = 288
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'IN4305b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1184, 701)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnPrin)
        Me.Controls.Add(Me.LblISt1)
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
        Me.Controls.Add(Me.Dg44)
        Me.Controls.Add(Me.lblIdeR)
        Me.Controls.Add(Me.BtnRecolecta)
        Me.Controls.Add(Me.LblISt2)
        Me.Controls.Add(Me.LblTaz)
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
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4305b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4305b"
        CType(Me.Dg44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnPrin As System.Windows.Forms.Button
    Friend WithEvents LblISt1 As System.Windows.Forms.Label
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
    Friend WithEvents Dg44 As System.Windows.Forms.DataGridView
    Friend WithEvents lblIdeR As System.Windows.Forms.Label
    Friend WithEvents BtnRecolecta As System.Windows.Forms.Button
    Friend WithEvents LblISt2 As System.Windows.Forms.Label
    Friend WithEvents LblTaz As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtI33Cla As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtIBru As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtIBruD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtINet As System.Windows.Forms.TextBox
    Friend WithEvents TxtIImv As System.Windows.Forms.TextBox
    Friend WithEvents TxtIDctD As System.Windows.Forms.TextBox
    Friend WithEvents TxtIDct As System.Windows.Forms.TextBox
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
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents I44IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I44Cpe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnFalla As System.Windows.Forms.DataGridViewButtonColumn
End Class
