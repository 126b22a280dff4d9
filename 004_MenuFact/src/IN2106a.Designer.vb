<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2106a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2106a))
        Me.TxtI21Sln = New System.Windows.Forms.TextBox()
        Me.TxtI21Lin = New System.Windows.Forms.TextBox()
        Me.TxtI21Nam = New System.Windows.Forms.TextBox()
        Me.ComboSit = New System.Windows.Forms.ComboBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.ComboI21Sor = New System.Windows.Forms.ComboBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnVerLineas = New System.Windows.Forms.Button()
        Me.TxtI11Cmt = New System.Windows.Forms.TextBox()
        Me.BtnVerCommo = New System.Windows.Forms.Button()
        Me.TxtI21Tip = New System.Windows.Forms.TextBox()
        Me.TxtI21Cod = New System.Windows.Forms.TextBox()
        Me.TxtI21Prv = New System.Windows.Forms.TextBox()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Cmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sln = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Pvd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cpa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnAcu = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnExi = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtI21Sln
        '
        Me.TxtI21Sln.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Sln.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Sln.Location = New System.Drawing.Point(845, 110)
        Me.TxtI21Sln.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Sln.MaxLength = 3
        Me.TxtI21Sln.Name = "TxtI21Sln"
        Me.TxtI21Sln.Size = New System.Drawing.Size(43, 22)
        Me.TxtI21Sln.TabIndex = 13
        Me.TxtI21Sln.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Lin
        '
        Me.TxtI21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Lin.Location = New System.Drawing.Point(796, 110)
        Me.TxtI21Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Lin.MaxLength = 3
        Me.TxtI21Lin.Name = "TxtI21Lin"
        Me.TxtI21Lin.Size = New System.Drawing.Size(43, 22)
        Me.TxtI21Lin.TabIndex = 12
        Me.TxtI21Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Nam
        '
        Me.TxtI21Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Nam.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Nam.Location = New System.Drawing.Point(381, 110)
        Me.TxtI21Nam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Nam.MaxLength = 35
        Me.TxtI21Nam.Name = "TxtI21Nam"
        Me.TxtI21Nam.Size = New System.Drawing.Size(330, 22)
        Me.TxtI21Nam.TabIndex = 4
        Me.TxtI21Nam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboSit
        '
        Me.ComboSit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSit.FormattingEnabled = True
        Me.ComboSit.Items.AddRange(New Object() {"T: Todos", "A: Activos", "R: Retirados", ""})
        Me.ComboSit.Location = New System.Drawing.Point(528, 58)
        Me.ComboSit.Name = "ComboSit"
        Me.ComboSit.Size = New System.Drawing.Size(182, 21)
        Me.ComboSit.TabIndex = 21
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(30, 56)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(493, 24)
        Me.LblCia.TabIndex = 48
        Me.LblCia.Text = "Compañía:"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(30, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(871, 24)
        Me.Label1.TabIndex = 45
        Me.Label1.Text = "Consulta: Productos y Servicos para la Venta x Codigo de Fabrica"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Cod, Me.I21Prv, Me.I21Sor, Me.I21Fab, Me.I21Nam, Me.I11Cmt, Me.I21Lin, Me.I21Sln, Me.I21Pvd, Me.I21Cpa, Me.BtnAcu, Me.BtnExi, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DG21.Location = New System.Drawing.Point(30, 136)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(1222, 560)
        Me.DG21.TabIndex = 19
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Fab.Location = New System.Drawing.Point(255, 110)
        Me.TxtI21Fab.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Fab.MaxLength = 13
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.Size = New System.Drawing.Size(120, 22)
        Me.TxtI21Fab.TabIndex = 3
        Me.TxtI21Fab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboI21Sor
        '
        Me.ComboI21Sor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboI21Sor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboI21Sor.FormattingEnabled = True
        Me.ComboI21Sor.Items.AddRange(New Object() {"0: Codigo Vigente (CF)", "3: Codigo del Proveedor", "5: Codigo Anterior o Alias", "6: Unido a Otro Producto", "9: Eliminado (Sin USO)", "T: Mostrar TODOS"})
        Me.ComboI21Sor.Location = New System.Drawing.Point(718, 58)
        Me.ComboI21Sor.Name = "ComboI21Sor"
        Me.ComboI21Sor.Size = New System.Drawing.Size(182, 21)
        Me.ComboI21Sor.TabIndex = 23
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1084, 30)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 50)
        Me.BtnBuscar.TabIndex = 33
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1172, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 50)
        Me.BtnSalir.TabIndex = 35
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(1117, 87)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(114, 13)
        Me.LblCanReg.TabIndex = 64
        Me.LblCanReg.Text = "Cantidad de Registros:"
        '
        'BtnVerLineas
        '
        Me.BtnVerLineas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerLineas.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnVerLineas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerLineas.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerLineas.Location = New System.Drawing.Point(995, 30)
        Me.BtnVerLineas.Name = "BtnVerLineas"
        Me.BtnVerLineas.Size = New System.Drawing.Size(80, 50)
        Me.BtnVerLineas.TabIndex = 27
        Me.BtnVerLineas.Text = "Ver Lineas"
        Me.BtnVerLineas.UseVisualStyleBackColor = False
        '
        'TxtI11Cmt
        '
        Me.TxtI11Cmt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI11Cmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Cmt.ForeColor = System.Drawing.Color.Navy
        Me.TxtI11Cmt.Location = New System.Drawing.Point(746, 110)
        Me.TxtI11Cmt.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI11Cmt.MaxLength = 3
        Me.TxtI11Cmt.Name = "TxtI11Cmt"
        Me.TxtI11Cmt.Size = New System.Drawing.Size(43, 22)
        Me.TxtI11Cmt.TabIndex = 11
        Me.TxtI11Cmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnVerCommo
        '
        Me.BtnVerCommo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCommo.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnVerCommo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCommo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCommo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCommo.Location = New System.Drawing.Point(907, 30)
        Me.BtnVerCommo.Name = "BtnVerCommo"
        Me.BtnVerCommo.Size = New System.Drawing.Size(80, 50)
        Me.BtnVerCommo.TabIndex = 25
        Me.BtnVerCommo.Text = "Ver Comod."
        Me.BtnVerCommo.UseVisualStyleBackColor = False
        '
        'TxtI21Tip
        '
        Me.TxtI21Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Tip.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Tip.Location = New System.Drawing.Point(55, 110)
        Me.TxtI21Tip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Tip.MaxLength = 2
        Me.TxtI21Tip.Name = "TxtI21Tip"
        Me.TxtI21Tip.Size = New System.Drawing.Size(34, 22)
        Me.TxtI21Tip.TabIndex = 0
        Me.TxtI21Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Cod
        '
        Me.TxtI21Cod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Cod.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Cod.Location = New System.Drawing.Point(91, 110)
        Me.TxtI21Cod.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Cod.MaxLength = 7
        Me.TxtI21Cod.Name = "TxtI21Cod"
        Me.TxtI21Cod.Size = New System.Drawing.Size(66, 22)
        Me.TxtI21Cod.TabIndex = 1
        Me.TxtI21Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Prv
        '
        Me.TxtI21Prv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Prv.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Prv.Location = New System.Drawing.Point(162, 110)
        Me.TxtI21Prv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Prv.MaxLength = 7
        Me.TxtI21Prv.Name = "TxtI21Prv"
        Me.TxtI21Prv.Size = New System.Drawing.Size(60, 22)
        Me.TxtI21Prv.TabIndex = 2
        Me.TxtI21Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.ToolTipText = "Tipo de Producto"
        Me.I21Tip.Width = 36
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Width = 70
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle5
        Me.I21Prv.HeaderText = "Prv."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Width = 66
        '
        'I21Sor
        '
        Me.I21Sor.DataPropertyName = "I21Sor"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sor.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Sor.HeaderText = "CF"
        Me.I21Sor.Name = "I21Sor"
        Me.I21Sor.ReadOnly = True
        Me.I21Sor.ToolTipText = "0:Codigo Vigente"
        Me.I21Sor.Width = 30
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle7
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo del fabricante"
        Me.I21Fab.Width = 120
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle8
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.ToolTipText = "Descripcion del Producto"
        Me.I21Nam.Width = 370
        '
        'I11Cmt
        '
        Me.I11Cmt.DataPropertyName = "I11Cmt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Cmt.DefaultCellStyle = DataGridViewCellStyle9
        Me.I11Cmt.HeaderText = "Comm."
        Me.I11Cmt.MaxInputLength = 3
        Me.I11Cmt.Name = "I11Cmt"
        Me.I11Cmt.ReadOnly = True
        Me.I11Cmt.ToolTipText = "Agrupacion por Commoditie"
        Me.I11Cmt.Width = 50
        '
        'I21Lin
        '
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle10
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        Me.I21Lin.ToolTipText = "Codigo de Linea"
        Me.I21Lin.Width = 50
        '
        'I21Sln
        '
        Me.I21Sln.DataPropertyName = "I21Sln"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sln.DefaultCellStyle = DataGridViewCellStyle11
        Me.I21Sln.HeaderText = "Sub-L."
        Me.I21Sln.Name = "I21Sln"
        Me.I21Sln.ReadOnly = True
        Me.I21Sln.ToolTipText = "Codigo de Sub-Linea"
        Me.I21Sln.Width = 50
        '
        'I21Pvd
        '
        Me.I21Pvd.DataPropertyName = "I21Pvd"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Pvd.DefaultCellStyle = DataGridViewCellStyle12
        Me.I21Pvd.HeaderText = "Ult. Venta"
        Me.I21Pvd.MaxInputLength = 10
        Me.I21Pvd.Name = "I21Pvd"
        Me.I21Pvd.ReadOnly = True
        Me.I21Pvd.Width = 70
        '
        'I21Cpa
        '
        Me.I21Cpa.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Cpa.DataPropertyName = "I21Cpa"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Cpa.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21Cpa.HeaderText = "Ult. Compra"
        Me.I21Cpa.Name = "I21Cpa"
        Me.I21Cpa.ReadOnly = True
        '
        'BtnAcu
        '
        Me.BtnAcu.DataPropertyName = "BtnAcu"
        Me.BtnAcu.HeaderText = ""
        Me.BtnAcu.Name = "BtnAcu"
        Me.BtnAcu.ReadOnly = True
        Me.BtnAcu.Text = "His."
        Me.BtnAcu.ToolTipText = "Acumulado Historico"
        Me.BtnAcu.UseColumnTextForButtonValue = True
        Me.BtnAcu.Width = 35
        '
        'BtnExi
        '
        Me.BtnExi.DataPropertyName = "BtnExi"
        Me.BtnExi.HeaderText = ""
        Me.BtnExi.Name = "BtnExi"
        Me.BtnExi.ReadOnly = True
        Me.BtnExi.Text = "Exi."
        Me.BtnExi.ToolTipText = "Ver Existencia"
        Me.BtnExi.UseColumnTextForButtonValue = True
        Me.BtnExi.Width = 35
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Mod., Agregar Alias"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 35
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.ToolTipText = "Seleccionar"
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 35
        '
        'IN2106a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1280, 717)
        Me.Controls.Add(Me.TxtI21Prv)
        Me.Controls.Add(Me.TxtI21Cod)
        Me.Controls.Add(Me.TxtI21Tip)
        Me.Controls.Add(Me.BtnVerCommo)
        Me.Controls.Add(Me.TxtI11Cmt)
        Me.Controls.Add(Me.BtnVerLineas)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.ComboI21Sor)
        Me.Controls.Add(Me.TxtI21Fab)
        Me.Controls.Add(Me.TxtI21Sln)
        Me.Controls.Add(Me.TxtI21Lin)
        Me.Controls.Add(Me.TxtI21Nam)
        Me.Controls.Add(Me.ComboSit)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2106a - (Sagu) Facturacion e Inventario de Productos para la Venta"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtI21Sln As TextBox
    Friend WithEvents TxtI21Lin As TextBox
    Friend WithEvents TxtI21Nam As TextBox
    Friend WithEvents ComboSit As ComboBox
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtI21Fab As TextBox
    Friend WithEvents ComboI21Sor As ComboBox
    Public WithEvents DG21 As DataGridView
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnVerLineas As Button
    Friend WithEvents TxtI11Cmt As TextBox
    Friend WithEvents BtnVerCommo As Button
    Friend WithEvents TxtI21Tip As TextBox
    Friend WithEvents TxtI21Cod As TextBox
    Friend WithEvents TxtI21Prv As TextBox
    Friend WithEvents I21Tip As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Sor As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I11Cmt As DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As DataGridViewTextBoxColumn
    Friend WithEvents I21Sln As DataGridViewTextBoxColumn
    Friend WithEvents I21Pvd As DataGridViewTextBoxColumn
    Friend WithEvents I21Cpa As DataGridViewTextBoxColumn
    Friend WithEvents BtnAcu As DataGridViewButtonColumn
    Friend WithEvents BtnExi As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
