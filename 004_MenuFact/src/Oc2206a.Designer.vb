<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc2206a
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
        Me.LblUsrNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtO22Tip = New System.Windows.Forms.TextBox()
        Me.LblO21Sub = New System.Windows.Forms.Label()
        Me.LblO21Lin = New System.Windows.Forms.Label()
        Me.TxtO22Fab = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtO22Sub = New System.Windows.Forms.TextBox()
        Me.TxtO22Lin = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboTipoPrd = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtO22Cia = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DG22 = New System.Windows.Forms.DataGridView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuOc2211j = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtO22CanPed = New System.Windows.Forms.TextBox()
        Me.TxtO22PrvPed = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnModCan = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtO22Cod = New System.Windows.Forms.TextBox()
        Me.TxtO22Prv = New System.Windows.Forms.TextBox()
        Me.O22Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22canSug = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22CanPed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22PrvPed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21Exist = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O21PrmVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22Mod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O22User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblUsrNam
        '
        Me.LblUsrNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblUsrNam.AutoSize = True
        Me.LblUsrNam.Location = New System.Drawing.Point(957, 43)
        Me.LblUsrNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblUsrNam.Name = "LblUsrNam"
        Me.LblUsrNam.Size = New System.Drawing.Size(57, 17)
        Me.LblUsrNam.TabIndex = 113
        Me.LblUsrNam.Text = "Usuario"
        Me.LblUsrNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.Location = New System.Drawing.Point(216, 73)
        Me.LblCiaNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(288, 27)
        Me.LblCiaNam.TabIndex = 110
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 105)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 22)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "Tipo Producto:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO22Tip
        '
        Me.TxtO22Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Tip.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Tip.Location = New System.Drawing.Point(168, 105)
        Me.TxtO22Tip.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Tip.Name = "TxtO22Tip"
        Me.TxtO22Tip.ReadOnly = True
        Me.TxtO22Tip.Size = New System.Drawing.Size(41, 24)
        Me.TxtO22Tip.TabIndex = 108
        Me.TxtO22Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblO21Sub
        '
        Me.LblO21Sub.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblO21Sub.Location = New System.Drawing.Point(1153, 71)
        Me.LblO21Sub.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblO21Sub.Name = "LblO21Sub"
        Me.LblO21Sub.Size = New System.Drawing.Size(269, 27)
        Me.LblO21Sub.TabIndex = 107
        Me.LblO21Sub.Text = "0=Todas las Sub-Lineas"
        Me.LblO21Sub.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblO21Lin
        '
        Me.LblO21Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblO21Lin.Location = New System.Drawing.Point(693, 70)
        Me.LblO21Lin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblO21Lin.Name = "LblO21Lin"
        Me.LblO21Lin.Size = New System.Drawing.Size(269, 27)
        Me.LblO21Lin.TabIndex = 106
        Me.LblO21Lin.Text = "0=Todas las Lineas"
        Me.LblO21Lin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO22Fab
        '
        Me.TxtO22Fab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Fab.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Fab.Location = New System.Drawing.Point(168, 135)
        Me.TxtO22Fab.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Fab.Name = "TxtO22Fab"
        Me.TxtO22Fab.Size = New System.Drawing.Size(335, 26)
        Me.TxtO22Fab.TabIndex = 104
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(35, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 22)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Cod. Fabrica:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1267, 763)
        Me.BtnBuscar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(163, 34)
        Me.BtnBuscar.TabIndex = 103
        Me.BtnBuscar.Text = "&Buscar Datos"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(160, 763)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(80, 26)
        Me.TxtCanReg.TabIndex = 102
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(31, 769)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 17)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Can. de Registros:"
        '
        'TxtO22Sub
        '
        Me.TxtO22Sub.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Sub.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Sub.Location = New System.Drawing.Point(1091, 74)
        Me.TxtO22Sub.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Sub.Name = "TxtO22Sub"
        Me.TxtO22Sub.Size = New System.Drawing.Size(56, 26)
        Me.TxtO22Sub.TabIndex = 92
        Me.TxtO22Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO22Lin
        '
        Me.TxtO22Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Lin.Location = New System.Drawing.Point(631, 74)
        Me.TxtO22Lin.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Lin.Name = "TxtO22Lin"
        Me.TxtO22Lin.Size = New System.Drawing.Size(56, 26)
        Me.TxtO22Lin.TabIndex = 91
        Me.TxtO22Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(975, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 22)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "Sub Linea:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(516, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 22)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Linea:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboTipoPrd
        '
        Me.ComboTipoPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboTipoPrd.FormattingEnabled = True
        Me.ComboTipoPrd.Items.AddRange(New Object() {"01: Repuestos", "02: Electricos", "03: Maquinarias", "04: Herramientas", "99: Servicios"})
        Me.ComboTipoPrd.Location = New System.Drawing.Point(216, 105)
        Me.ComboTipoPrd.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboTipoPrd.Name = "ComboTipoPrd"
        Me.ComboTipoPrd.Size = New System.Drawing.Size(288, 24)
        Me.ComboTipoPrd.TabIndex = 90
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(35, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 22)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Compañía:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO22Cia
        '
        Me.TxtO22Cia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Cia.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Cia.Location = New System.Drawing.Point(168, 74)
        Me.TxtO22Cia.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Cia.Name = "TxtO22Cia"
        Me.TxtO22Cia.ReadOnly = True
        Me.TxtO22Cia.Size = New System.Drawing.Size(41, 24)
        Me.TxtO22Cia.TabIndex = 95
        Me.TxtO22Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(35, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(898, 25)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Productos con FALLA de Existencia"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1449, 763)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 34)
        Me.BtnSalir.TabIndex = 98
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DG22
        '
        Me.DG22.AllowUserToAddRows = False
        Me.DG22.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Info
        Me.DG22.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG22.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DG22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG22.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.O22Fab, Me.I21Nam, Me.O22canSug, Me.O22CanPed, Me.O22PrvPed, Me.O21Exist, Me.O21PrmVta, Me.O22Cod, Me.O22Prv, Me.O22Mod, Me.O22User})
        Me.DG22.Location = New System.Drawing.Point(31, 170)
        Me.DG22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DG22.Name = "DG22"
        Me.DG22.ReadOnly = True
        Me.DG22.RowTemplate.Height = 24
        Me.DG22.Size = New System.Drawing.Size(1519, 566)
        Me.DG22.TabIndex = 94
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuOc2211j})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1579, 28)
        Me.MenuStrip1.TabIndex = 114
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuOc2211j
        '
        Me.MenuOc2211j.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MenuOc2211j.Font = New System.Drawing.Font("Arial Rounded MT Bold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuOc2211j.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.MenuOc2211j.Name = "MenuOc2211j"
        Me.MenuOc2211j.Size = New System.Drawing.Size(287, 24)
        Me.MenuOc2211j.Text = "Imprime: Productos a COMPRAR"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(516, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(172, 22)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Cantidad a Comprar:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO22CanPed
        '
        Me.TxtO22CanPed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22CanPed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22CanPed.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22CanPed.Location = New System.Drawing.Point(697, 135)
        Me.TxtO22CanPed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22CanPed.Name = "TxtO22CanPed"
        Me.TxtO22CanPed.Size = New System.Drawing.Size(108, 26)
        Me.TxtO22CanPed.TabIndex = 116
        Me.TxtO22CanPed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO22PrvPed
        '
        Me.TxtO22PrvPed.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22PrvPed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22PrvPed.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22PrvPed.Location = New System.Drawing.Point(1091, 135)
        Me.TxtO22PrvPed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22PrvPed.Name = "TxtO22PrvPed"
        Me.TxtO22PrvPed.Size = New System.Drawing.Size(108, 26)
        Me.TxtO22PrvPed.TabIndex = 118
        Me.TxtO22PrvPed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(827, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(255, 22)
        Me.Label9.TabIndex = 117
        Me.Label9.Text = "Proveedor que recibira la Orden:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnModCan
        '
        Me.BtnModCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnModCan.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModCan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModCan.Location = New System.Drawing.Point(1267, 127)
        Me.BtnModCan.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnModCan.Name = "BtnModCan"
        Me.BtnModCan.Size = New System.Drawing.Size(283, 34)
        Me.BtnModCan.TabIndex = 119
        Me.BtnModCan.Text = "&Modificar Cantidad"
        Me.BtnModCan.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(516, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 22)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "Codigo Interno:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO22Cod
        '
        Me.TxtO22Cod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Cod.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Cod.Location = New System.Drawing.Point(697, 105)
        Me.TxtO22Cod.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Cod.Name = "TxtO22Cod"
        Me.TxtO22Cod.ReadOnly = True
        Me.TxtO22Cod.Size = New System.Drawing.Size(108, 26)
        Me.TxtO22Cod.TabIndex = 121
        Me.TxtO22Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO22Prv
        '
        Me.TxtO22Prv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO22Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO22Prv.ForeColor = System.Drawing.Color.Navy
        Me.TxtO22Prv.Location = New System.Drawing.Point(824, 105)
        Me.TxtO22Prv.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtO22Prv.Name = "TxtO22Prv"
        Me.TxtO22Prv.ReadOnly = True
        Me.TxtO22Prv.Size = New System.Drawing.Size(108, 26)
        Me.TxtO22Prv.TabIndex = 122
        Me.TxtO22Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'O22Fab
        '
        Me.O22Fab.DataPropertyName = "O22Fab"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Maroon
        Me.O22Fab.DefaultCellStyle = DataGridViewCellStyle3
        Me.O22Fab.HeaderText = "Codigo Fabrica"
        Me.O22Fab.Name = "O22Fab"
        Me.O22Fab.ReadOnly = True
        Me.O22Fab.Width = 130
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.Width = 350
        '
        'O22canSug
        '
        Me.O22canSug.DataPropertyName = "O22CanSug"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Purple
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.O22canSug.DefaultCellStyle = DataGridViewCellStyle5
        Me.O22canSug.HeaderText = "Cantidad Sugerida"
        Me.O22canSug.Name = "O22canSug"
        Me.O22canSug.ReadOnly = True
        '
        'O22CanPed
        '
        Me.O22CanPed.DataPropertyName = "O22CanPed"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.O22CanPed.DefaultCellStyle = DataGridViewCellStyle6
        Me.O22CanPed.HeaderText = "Cantidad a Comprar"
        Me.O22CanPed.Name = "O22CanPed"
        Me.O22CanPed.ReadOnly = True
        '
        'O22PrvPed
        '
        Me.O22PrvPed.DataPropertyName = "O22PrvPed"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.O22PrvPed.DefaultCellStyle = DataGridViewCellStyle7
        Me.O22PrvPed.HeaderText = "Proveedor Compra"
        Me.O22PrvPed.Name = "O22PrvPed"
        Me.O22PrvPed.ReadOnly = True
        '
        'O21Exist
        '
        Me.O21Exist.DataPropertyName = "O21Exist"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.O21Exist.DefaultCellStyle = DataGridViewCellStyle8
        Me.O21Exist.HeaderText = "Existencia Virtual"
        Me.O21Exist.Name = "O21Exist"
        Me.O21Exist.ReadOnly = True
        Me.O21Exist.Width = 80
        '
        'O21PrmVta
        '
        Me.O21PrmVta.DataPropertyName = "O21PrmVta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.O21PrmVta.DefaultCellStyle = DataGridViewCellStyle9
        Me.O21PrmVta.HeaderText = "Prom.Mens. Ventas"
        Me.O21PrmVta.Name = "O21PrmVta"
        Me.O21PrmVta.ReadOnly = True
        '
        'O22Cod
        '
        Me.O22Cod.DataPropertyName = "O22Cod"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.O22Cod.DefaultCellStyle = DataGridViewCellStyle10
        Me.O22Cod.HeaderText = "Codigo"
        Me.O22Cod.Name = "O22Cod"
        Me.O22Cod.ReadOnly = True
        Me.O22Cod.Width = 75
        '
        'O22Prv
        '
        Me.O22Prv.DataPropertyName = "O22Prv"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O22Prv.DefaultCellStyle = DataGridViewCellStyle11
        Me.O22Prv.HeaderText = "Prv."
        Me.O22Prv.Name = "O22Prv"
        Me.O22Prv.ReadOnly = True
        Me.O22Prv.Width = 60
        '
        'O22Mod
        '
        Me.O22Mod.DataPropertyName = "O22Mod"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O22Mod.DefaultCellStyle = DataGridViewCellStyle12
        Me.O22Mod.HeaderText = "Fecha de Mod."
        Me.O22Mod.Name = "O22Mod"
        Me.O22Mod.ReadOnly = True
        Me.O22Mod.Width = 120
        '
        'O22User
        '
        Me.O22User.DataPropertyName = "O22User"
        Me.O22User.HeaderText = "Operador"
        Me.O22User.Name = "O22User"
        Me.O22User.ReadOnly = True
        Me.O22User.Width = 250
        '
        'Oc2206a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1579, 815)
        Me.Controls.Add(Me.TxtO22Prv)
        Me.Controls.Add(Me.TxtO22Cod)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BtnModCan)
        Me.Controls.Add(Me.TxtO22PrvPed)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtO22CanPed)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblUsrNam)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtO22Tip)
        Me.Controls.Add(Me.LblO21Sub)
        Me.Controls.Add(Me.LblO21Lin)
        Me.Controls.Add(Me.TxtO22Fab)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtO22Sub)
        Me.Controls.Add(Me.TxtO22Lin)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboTipoPrd)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtO22Cia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DG22)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Oc2206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc2206a - (OBTARIX) Facturacion e Inventario"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DG22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblUsrNam As Label
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtO22Tip As TextBox
    Friend WithEvents LblO21Sub As Label
    Friend WithEvents LblO21Lin As Label
    Friend WithEvents TxtO22Fab As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtO22Sub As TextBox
    Friend WithEvents TxtO22Lin As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboTipoPrd As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtO22Cia As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnSalir As Button
    Public WithEvents DG22 As DataGridView
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MenuOc2211j As ToolStripMenuItem
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtO22CanPed As TextBox
    Friend WithEvents TxtO22PrvPed As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BtnModCan As Button
    Friend WithEvents Label10 As Label
    Friend WithEvents TxtO22Cod As TextBox
    Friend WithEvents TxtO22Prv As TextBox
    Friend WithEvents O22Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents O22canSug As DataGridViewTextBoxColumn
    Friend WithEvents O22CanPed As DataGridViewTextBoxColumn
    Friend WithEvents O22PrvPed As DataGridViewTextBoxColumn
    Friend WithEvents O21Exist As DataGridViewTextBoxColumn
    Friend WithEvents O21PrmVta As DataGridViewTextBoxColumn
    Friend WithEvents O22Cod As DataGridViewTextBoxColumn
    Friend WithEvents O22Prv As DataGridViewTextBoxColumn
    Friend WithEvents O22Mod As DataGridViewTextBoxColumn
    Friend WithEvents O22User As DataGridViewTextBoxColumn
End Class
