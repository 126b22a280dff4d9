<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2206c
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2206c))
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblCiaAge = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblNamPrd = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DgInv22 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCanTot = New System.Windows.Forms.Label()
        Me.LblCanDis = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblCodFab = New System.Windows.Forms.Label()
        Me.I22Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Ini = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22ExT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22OrdC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22OrdV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Dat1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Dat2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPedir = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMov = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCiaAge
        '
        Me.LblCiaAge.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCiaAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaAge.Location = New System.Drawing.Point(158, 21)
        Me.LblCiaAge.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCiaAge.Name = "LblCiaAge"
        Me.LblCiaAge.Size = New System.Drawing.Size(380, 42)
        Me.LblCiaAge.TabIndex = 132
        Me.LblCiaAge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodigo
        '
        Me.LblCodigo.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(158, 66)
        Me.LblCodigo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(203, 22)
        Me.LblCodigo.TabIndex = 128
        Me.LblCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(48, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 42)
        Me.Label8.TabIndex = 127
        Me.Label8.Text = "Mi Ubicacion:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNamPrd
        '
        Me.LblNamPrd.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblNamPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamPrd.Location = New System.Drawing.Point(158, 92)
        Me.LblNamPrd.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblNamPrd.Name = "LblNamPrd"
        Me.LblNamPrd.Size = New System.Drawing.Size(380, 22)
        Me.LblNamPrd.TabIndex = 123
        Me.LblNamPrd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(48, 66)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 22)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "Codigos:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DgInv22
        '
        Me.DgInv22.AllowUserToAddRows = False
        Me.DgInv22.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv22.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DgInv22.BackgroundColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.DgInv22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv22.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DgInv22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I22Age, Me.I02Ini, Me.I22Ex1, Me.I22Ex2, Me.I22Ex7, Me.I22Ex3, Me.I22Ex9, Me.I22ExT, Me.I22OrdC, Me.I22OrdV, Me.I22Ubi, Me.I22Ubi2, Me.I22Ubi3, Me.I22Dat1, Me.I22Dat2, Me.BtnPedir, Me.BtnMov})
        Me.DgInv22.Location = New System.Drawing.Point(26, 121)
        Me.DgInv22.Margin = New System.Windows.Forms.Padding(2)
        Me.DgInv22.Name = "DgInv22"
        Me.DgInv22.ReadOnly = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv22.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv22.RowHeadersWidth = 21
        Me.DgInv22.RowTemplate.Height = 24
        Me.DgInv22.Size = New System.Drawing.Size(1000, 327)
        Me.DgInv22.TabIndex = 138
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 92)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 22)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "Descripcion:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCanTot
        '
        Me.LblCanTot.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanTot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanTot.Location = New System.Drawing.Point(695, 92)
        Me.LblCanTot.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanTot.Name = "LblCanTot"
        Me.LblCanTot.Size = New System.Drawing.Size(99, 22)
        Me.LblCanTot.TabIndex = 140
        Me.LblCanTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanDis
        '
        Me.LblCanDis.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCanDis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanDis.Location = New System.Drawing.Point(695, 66)
        Me.LblCanDis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanDis.Name = "LblCanDis"
        Me.LblCanDis.Size = New System.Drawing.Size(99, 22)
        Me.LblCanDis.TabIndex = 141
        Me.LblCanDis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(544, 92)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 22)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Cantidad Total: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(544, 66)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 22)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "Cantidad Disponible: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(936, 21)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 50)
        Me.BtnSalir.TabIndex = 117
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(814, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 50)
        Me.PictureBox1.TabIndex = 144
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(544, 21)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 42)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Existencia en Unidades"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCodFab
        '
        Me.LblCodFab.BackColor = System.Drawing.Color.DarkKhaki
        Me.LblCodFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodFab.Location = New System.Drawing.Point(365, 67)
        Me.LblCodFab.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCodFab.Name = "LblCodFab"
        Me.LblCodFab.Size = New System.Drawing.Size(173, 22)
        Me.LblCodFab.TabIndex = 146
        Me.LblCodFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I22Age
        '
        Me.I22Age.DataPropertyName = "I22Age"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I22Age.DefaultCellStyle = DataGridViewCellStyle14
        Me.I22Age.HeaderText = "Age."
        Me.I22Age.Name = "I22Age"
        Me.I22Age.ReadOnly = True
        Me.I22Age.ToolTipText = "Codigo de Agencia"
        Me.I22Age.Visible = False
        Me.I22Age.Width = 30
        '
        'I02Ini
        '
        Me.I02Ini.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I02Ini.DataPropertyName = "I02Ini"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I02Ini.DefaultCellStyle = DataGridViewCellStyle15
        Me.I02Ini.HeaderText = "Agencia "
        Me.I02Ini.Name = "I02Ini"
        Me.I02Ini.ReadOnly = True
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle2
        Me.I22Ex1.HeaderText = "Dispon."
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.ToolTipText = "Cantidad Disponible para la Venta"
        Me.I22Ex1.Width = 60
        '
        'I22Ex2
        '
        Me.I22Ex2.DataPropertyName = "I22Ex2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "N0"
        Me.I22Ex2.DefaultCellStyle = DataGridViewCellStyle3
        Me.I22Ex2.HeaderText = "Separ."
        Me.I22Ex2.Name = "I22Ex2"
        Me.I22Ex2.ReadOnly = True
        Me.I22Ex2.ToolTipText = "Cantidad Vendida NO Facturada"
        Me.I22Ex2.Width = 60
        '
        'I22Ex7
        '
        Me.I22Ex7.DataPropertyName = "I22Ex7"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.Format = "N0"
        Me.I22Ex7.DefaultCellStyle = DataGridViewCellStyle4
        Me.I22Ex7.HeaderText = "Trans."
        Me.I22Ex7.Name = "I22Ex7"
        Me.I22Ex7.ReadOnly = True
        Me.I22Ex7.ToolTipText = "Cantidad en Transito"
        Me.I22Ex7.Width = 60
        '
        'I22Ex3
        '
        Me.I22Ex3.DataPropertyName = "I22Ex3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.I22Ex3.DefaultCellStyle = DataGridViewCellStyle5
        Me.I22Ex3.HeaderText = "Revis."
        Me.I22Ex3.Name = "I22Ex3"
        Me.I22Ex3.ReadOnly = True
        Me.I22Ex3.ToolTipText = "Cantidad en Revision"
        Me.I22Ex3.Width = 60
        '
        'I22Ex9
        '
        Me.I22Ex9.DataPropertyName = "I22Ex9"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.Format = "N0"
        Me.I22Ex9.DefaultCellStyle = DataGridViewCellStyle9
        Me.I22Ex9.HeaderText = "Mala"
        Me.I22Ex9.Name = "I22Ex9"
        Me.I22Ex9.ReadOnly = True
        Me.I22Ex9.ToolTipText = "Cantidad Dañada"
        Me.I22Ex9.Width = 60
        '
        'I22ExT
        '
        Me.I22ExT.DataPropertyName = "I22ExT"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.Format = "N0"
        Me.I22ExT.DefaultCellStyle = DataGridViewCellStyle10
        Me.I22ExT.HeaderText = "Total"
        Me.I22ExT.Name = "I22ExT"
        Me.I22ExT.ReadOnly = True
        Me.I22ExT.ToolTipText = "Cantidad TOTAL"
        Me.I22ExT.Width = 65
        '
        'I22OrdC
        '
        Me.I22OrdC.DataPropertyName = "I22OrdC"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.Format = "N0"
        Me.I22OrdC.DefaultCellStyle = DataGridViewCellStyle11
        Me.I22OrdC.HeaderText = "Pedidas"
        Me.I22OrdC.Name = "I22OrdC"
        Me.I22OrdC.ReadOnly = True
        Me.I22OrdC.ToolTipText = "Compradas NO Recibidas"
        Me.I22OrdC.Width = 60
        '
        'I22OrdV
        '
        Me.I22OrdV.DataPropertyName = "I22OrdV"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.I22OrdV.DefaultCellStyle = DataGridViewCellStyle6
        Me.I22OrdV.HeaderText = "BackOrd."
        Me.I22OrdV.Name = "I22OrdV"
        Me.I22OrdV.ReadOnly = True
        Me.I22OrdV.Width = 60
        '
        'I22Ubi
        '
        Me.I22Ubi.DataPropertyName = "I22Ubi"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Ubi.DefaultCellStyle = DataGridViewCellStyle12
        Me.I22Ubi.HeaderText = "Ubi.: 1"
        Me.I22Ubi.Name = "I22Ubi"
        Me.I22Ubi.ReadOnly = True
        Me.I22Ubi.ToolTipText = "Ubicacion e Almacen"
        Me.I22Ubi.Width = 56
        '
        'I22Ubi2
        '
        Me.I22Ubi2.DataPropertyName = "I22Ubi2"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Ubi2.DefaultCellStyle = DataGridViewCellStyle13
        Me.I22Ubi2.HeaderText = "Ubi.: 2"
        Me.I22Ubi2.Name = "I22Ubi2"
        Me.I22Ubi2.ReadOnly = True
        Me.I22Ubi2.ToolTipText = "Ubicacion e Almacen"
        Me.I22Ubi2.Width = 56
        '
        'I22Ubi3
        '
        Me.I22Ubi3.DataPropertyName = "I22Ubi3"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Ubi3.DefaultCellStyle = DataGridViewCellStyle16
        Me.I22Ubi3.HeaderText = "Ubi.: 3"
        Me.I22Ubi3.Name = "I22Ubi3"
        Me.I22Ubi3.ReadOnly = True
        Me.I22Ubi3.ToolTipText = "Ubicacion e Almacen"
        Me.I22Ubi3.Width = 56
        '
        'I22Dat1
        '
        Me.I22Dat1.DataPropertyName = "I22Dat1"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Dat1.DefaultCellStyle = DataGridViewCellStyle17
        Me.I22Dat1.HeaderText = "Ult.Mod."
        Me.I22Dat1.Name = "I22Dat1"
        Me.I22Dat1.ReadOnly = True
        Me.I22Dat1.ToolTipText = "Ultima Modificacion"
        Me.I22Dat1.Width = 75
        '
        'I22Dat2
        '
        Me.I22Dat2.DataPropertyName = "I22Dat2"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Dat2.DefaultCellStyle = DataGridViewCellStyle18
        Me.I22Dat2.HeaderText = "Ult.Vta."
        Me.I22Dat2.Name = "I22Dat2"
        Me.I22Dat2.ReadOnly = True
        Me.I22Dat2.ToolTipText = "Ultima Venta"
        Me.I22Dat2.Width = 75
        '
        'BtnPedir
        '
        Me.BtnPedir.HeaderText = ""
        Me.BtnPedir.Name = "BtnPedir"
        Me.BtnPedir.ReadOnly = True
        Me.BtnPedir.Text = "Pedir"
        Me.BtnPedir.ToolTipText = "Pedir Mercancia a Otro Almacen"
        Me.BtnPedir.UseColumnTextForButtonValue = True
        Me.BtnPedir.Width = 50
        '
        'BtnMov
        '
        Me.BtnMov.HeaderText = ""
        Me.BtnMov.Name = "BtnMov"
        Me.BtnMov.ReadOnly = True
        Me.BtnMov.Text = "Mov."
        Me.BtnMov.ToolTipText = "Ver Mov.Detallado"
        Me.BtnMov.UseColumnTextForButtonValue = True
        Me.BtnMov.Width = 50
        '
        'IN2206c
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1052, 467)
        Me.Controls.Add(Me.LblCodFab)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblCanDis)
        Me.Controls.Add(Me.LblCanTot)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCiaAge)
        Me.Controls.Add(Me.LblCodigo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LblNamPrd)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DgInv22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2206c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2206c"
        CType(Me.DgInv22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LblCiaAge As Label
    Friend WithEvents LblCodigo As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LblNamPrd As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label6 As Label
    Public WithEvents DgInv22 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents LblCanTot As Label
    Friend WithEvents LblCanDis As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LblCodFab As Label
    Friend WithEvents I22Age As DataGridViewTextBoxColumn
    Friend WithEvents I02Ini As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex2 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex7 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex3 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex9 As DataGridViewTextBoxColumn
    Friend WithEvents I22ExT As DataGridViewTextBoxColumn
    Friend WithEvents I22OrdC As DataGridViewTextBoxColumn
    Friend WithEvents I22OrdV As DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi As DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi2 As DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi3 As DataGridViewTextBoxColumn
    Friend WithEvents I22Dat1 As DataGridViewTextBoxColumn
    Friend WithEvents I22Dat2 As DataGridViewTextBoxColumn
    Friend WithEvents BtnPedir As DataGridViewButtonColumn
    Friend WithEvents BtnMov As DataGridViewButtonColumn
End Class
