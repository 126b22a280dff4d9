<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In3105a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In3105a))
        Me.LblTrn = New System.Windows.Forms.Label()
        Me.LblAut = New System.Windows.Forms.Label()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.LblI31Ider = New System.Windows.Forms.Label()
        Me.DG32 = New System.Windows.Forms.DataGridView()
        Me.I32IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32CotD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32Clc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I32St2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblI31Cla = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TxtCosTotUs = New System.Windows.Forms.TextBox()
        Me.TxtCosNetUs = New System.Windows.Forms.TextBox()
        Me.TxtIvaTotUs = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TxtCosTotBs = New System.Windows.Forms.TextBox()
        Me.TxtCosNetBs = New System.Windows.Forms.TextBox()
        Me.TxtIvaTotBs = New System.Windows.Forms.TextBox()
        Me.LblMsg = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblCan = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.BtnMov = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnPrintR = New System.Windows.Forms.Button()
        CType(Me.DG32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTrn
        '
        Me.LblTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTrn.Location = New System.Drawing.Point(144, 136)
        Me.LblTrn.Name = "LblTrn"
        Me.LblTrn.Size = New System.Drawing.Size(440, 24)
        Me.LblTrn.TabIndex = 137
        Me.LblTrn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAut
        '
        Me.LblAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAut.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAut.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAut.Location = New System.Drawing.Point(144, 112)
        Me.LblAut.Name = "LblAut"
        Me.LblAut.Size = New System.Drawing.Size(440, 24)
        Me.LblAut.TabIndex = 134
        Me.LblAut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAge
        '
        Me.LblAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAge.Location = New System.Drawing.Point(144, 64)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(440, 24)
        Me.LblAge.TabIndex = 132
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI31Ider
        '
        Me.LblI31Ider.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI31Ider.BackColor = System.Drawing.Color.Brown
        Me.LblI31Ider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI31Ider.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI31Ider.Location = New System.Drawing.Point(590, 16)
        Me.LblI31Ider.Name = "LblI31Ider"
        Me.LblI31Ider.Size = New System.Drawing.Size(105, 44)
        Me.LblI31Ider.TabIndex = 131
        Me.LblI31Ider.Text = "ID. Unico"
        Me.LblI31Ider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG32
        '
        Me.DG32.AllowUserToAddRows = False
        Me.DG32.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG32.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG32.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG32.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG32.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG32.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I32IdeR1, Me.I32Fab, Me.I21Nam, Me.I32Can, Me.I32Cos, Me.I32Cot, Me.I32Cus, Me.I32CotD, Me.I32Clc, Me.I32St2, Me.BtnVer})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG32.DefaultCellStyle = DataGridViewCellStyle3
        Me.DG32.Location = New System.Drawing.Point(34, 190)
        Me.DG32.Name = "DG32"
        Me.DG32.ReadOnly = True
        Me.DG32.RowHeadersWidth = 21
        Me.DG32.Size = New System.Drawing.Size(1100, 450)
        Me.DG32.TabIndex = 0
        '
        'I32IdeR1
        '
        Me.I32IdeR1.DataPropertyName = "I32IdeR1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32IdeR1.DefaultCellStyle = DataGridViewCellStyle4
        Me.I32IdeR1.HeaderText = "I.D."
        Me.I32IdeR1.Name = "I32IdeR1"
        Me.I32IdeR1.ReadOnly = True
        Me.I32IdeR1.Visible = False
        Me.I32IdeR1.Width = 40
        '
        'I32Fab
        '
        Me.I32Fab.DataPropertyName = "I32Fab"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I32Fab.DefaultCellStyle = DataGridViewCellStyle5
        Me.I32Fab.HeaderText = "Cod. Fabrica"
        Me.I32Fab.Name = "I32Fab"
        Me.I32Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I32Can
        '
        Me.I32Can.DataPropertyName = "I32Can"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        Me.I32Can.DefaultCellStyle = DataGridViewCellStyle6
        Me.I32Can.HeaderText = "Cantidad"
        Me.I32Can.Name = "I32Can"
        Me.I32Can.ReadOnly = True
        Me.I32Can.Width = 60
        '
        'I32Cos
        '
        Me.I32Cos.DataPropertyName = "I32Cos"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I32Cos.DefaultCellStyle = DataGridViewCellStyle7
        Me.I32Cos.HeaderText = "Bs: Costo Unit."
        Me.I32Cos.Name = "I32Cos"
        Me.I32Cos.ReadOnly = True
        Me.I32Cos.ToolTipText = "Costo unitario en Bs."
        Me.I32Cos.Width = 110
        '
        'I32Cot
        '
        Me.I32Cot.DataPropertyName = "I32Cot"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I32Cot.DefaultCellStyle = DataGridViewCellStyle8
        Me.I32Cot.HeaderText = "Bs: Costo Total"
        Me.I32Cot.Name = "I32Cot"
        Me.I32Cot.ReadOnly = True
        Me.I32Cot.Width = 110
        '
        'I32Cus
        '
        Me.I32Cus.DataPropertyName = "I32Cus"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N4"
        Me.I32Cus.DefaultCellStyle = DataGridViewCellStyle9
        Me.I32Cus.HeaderText = "Us: Costo Unit."
        Me.I32Cus.Name = "I32Cus"
        Me.I32Cus.ReadOnly = True
        Me.I32Cus.Width = 110
        '
        'I32CotD
        '
        Me.I32CotD.DataPropertyName = "I32CotD"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N4"
        Me.I32CotD.DefaultCellStyle = DataGridViewCellStyle10
        Me.I32CotD.HeaderText = "US: Costo Total"
        Me.I32CotD.Name = "I32CotD"
        Me.I32CotD.ReadOnly = True
        Me.I32CotD.Width = 110
        '
        'I32Clc
        '
        Me.I32Clc.DataPropertyName = "I32Clc"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32Clc.DefaultCellStyle = DataGridViewCellStyle11
        Me.I32Clc.HeaderText = "Cf."
        Me.I32Clc.Name = "I32Clc"
        Me.I32Clc.ReadOnly = True
        Me.I32Clc.ToolTipText = "1:Conciliado Recibido"
        Me.I32Clc.Width = 26
        '
        'I32St2
        '
        Me.I32St2.DataPropertyName = "I32St2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I32St2.DefaultCellStyle = DataGridViewCellStyle12
        Me.I32St2.HeaderText = "St2"
        Me.I32St2.Name = "I32St2"
        Me.I32St2.ReadOnly = True
        Me.I32St2.ToolTipText = "1:Dev, 2:Devuelto, 3:Dev.Parcial"
        Me.I32St2.Width = 26
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'LblI31Cla
        '
        Me.LblI31Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI31Cla.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI31Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI31Cla.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI31Cla.Location = New System.Drawing.Point(34, 646)
        Me.LblI31Cla.Name = "LblI31Cla"
        Me.LblI31Cla.Size = New System.Drawing.Size(273, 21)
        Me.LblI31Cla.TabIndex = 109
        Me.LblI31Cla.Text = "Operador :"
        Me.LblI31Cla.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(11, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 21)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Costo Total :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(11, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(140, 21)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "I.V.A. :"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(11, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 21)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Total Neto :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox7.Location = New System.Drawing.Point(356, 10)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(170, 21)
        Me.TextBox7.TabIndex = 106
        Me.TextBox7.Text = "Monto en US$"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCosTotUs
        '
        Me.TxtCosTotUs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosTotUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosTotUs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosTotUs.Location = New System.Drawing.Point(357, 31)
        Me.TxtCosTotUs.Name = "TxtCosTotUs"
        Me.TxtCosTotUs.ReadOnly = True
        Me.TxtCosTotUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtCosTotUs.TabIndex = 101
        Me.TxtCosTotUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCosNetUs
        '
        Me.TxtCosNetUs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosNetUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosNetUs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosNetUs.Location = New System.Drawing.Point(357, 73)
        Me.TxtCosNetUs.Name = "TxtCosNetUs"
        Me.TxtCosNetUs.ReadOnly = True
        Me.TxtCosNetUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtCosNetUs.TabIndex = 102
        Me.TxtCosNetUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIvaTotUs
        '
        Me.TxtIvaTotUs.BackColor = System.Drawing.Color.Linen
        Me.TxtIvaTotUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIvaTotUs.ForeColor = System.Drawing.Color.Black
        Me.TxtIvaTotUs.Location = New System.Drawing.Point(357, 52)
        Me.TxtIvaTotUs.Name = "TxtIvaTotUs"
        Me.TxtIvaTotUs.ReadOnly = True
        Me.TxtIvaTotUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtIvaTotUs.TabIndex = 105
        Me.TxtIvaTotUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox6.Location = New System.Drawing.Point(157, 10)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(190, 21)
        Me.TextBox6.TabIndex = 60
        Me.TextBox6.Text = "Monto en Bs."
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCosTotBs
        '
        Me.TxtCosTotBs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosTotBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosTotBs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosTotBs.Location = New System.Drawing.Point(157, 31)
        Me.TxtCosTotBs.Name = "TxtCosTotBs"
        Me.TxtCosTotBs.ReadOnly = True
        Me.TxtCosTotBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtCosTotBs.TabIndex = 46
        Me.TxtCosTotBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCosNetBs
        '
        Me.TxtCosNetBs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosNetBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosNetBs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosNetBs.Location = New System.Drawing.Point(157, 73)
        Me.TxtCosNetBs.Name = "TxtCosNetBs"
        Me.TxtCosNetBs.ReadOnly = True
        Me.TxtCosNetBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtCosNetBs.TabIndex = 49
        Me.TxtCosNetBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIvaTotBs
        '
        Me.TxtIvaTotBs.BackColor = System.Drawing.Color.Linen
        Me.TxtIvaTotBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIvaTotBs.ForeColor = System.Drawing.Color.Black
        Me.TxtIvaTotBs.Location = New System.Drawing.Point(157, 52)
        Me.TxtIvaTotBs.Name = "TxtIvaTotBs"
        Me.TxtIvaTotBs.ReadOnly = True
        Me.TxtIvaTotBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtIvaTotBs.TabIndex = 59
        Me.TxtIvaTotBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.Color.Linen
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.Black
        Me.LblMsg.Location = New System.Drawing.Point(313, 646)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.ReadOnly = True
        Me.LblMsg.Size = New System.Drawing.Size(821, 21)
        Me.LblMsg.TabIndex = 100
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(34, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(550, 22)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = " Documento de Movimiento Interno de Productos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(34, 38)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(550, 22)
        Me.LblCia.TabIndex = 111
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDoc
        '
        Me.LblDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDoc.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDoc.Location = New System.Drawing.Point(144, 88)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(440, 24)
        Me.LblDoc.TabIndex = 144
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.LblCan)
        Me.Panel4.Controls.Add(Me.LblCanReg)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.TxtCosNetUs)
        Me.Panel4.Controls.Add(Me.TxtCosNetBs)
        Me.Panel4.Controls.Add(Me.TxtCosTotUs)
        Me.Panel4.Controls.Add(Me.TxtIvaTotUs)
        Me.Panel4.Controls.Add(Me.TxtCosTotBs)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.TxtIvaTotBs)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Location = New System.Drawing.Point(591, 64)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(540, 120)
        Me.Panel4.TabIndex = 145
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(11, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 21)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "____________________"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(11, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 21)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "____________________"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCan
        '
        Me.LblCan.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCan.Location = New System.Drawing.Point(157, 97)
        Me.LblCan.Name = "LblCan"
        Me.LblCan.Size = New System.Drawing.Size(190, 18)
        Me.LblCan.TabIndex = 108
        Me.LblCan.Text = "Unidades"
        Me.LblCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(357, 97)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(169, 18)
        Me.LblCanReg.TabIndex = 107
        Me.LblCanReg.Text = "Items :"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(35, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Documento:  "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(35, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "Transaccion:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(35, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "Nro. Interno:  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(35, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "Agencia:  "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(35, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 152
        Me.Label6.Text = "Cliente:  "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblClt.Location = New System.Drawing.Point(144, 160)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(440, 24)
        Me.LblClt.TabIndex = 151
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnMov
        '
        Me.BtnMov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMov.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnMov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMov.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMov.Location = New System.Drawing.Point(748, 16)
        Me.BtnMov.Name = "BtnMov"
        Me.BtnMov.Size = New System.Drawing.Size(94, 40)
        Me.BtnMov.TabIndex = 153
        Me.BtnMov.Text = "Revisar Documento"
        Me.BtnMov.UseVisualStyleBackColor = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(1051, 22)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 130
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnPrintR
        '
        Me.BtnPrintR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrintR.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnPrintR.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrintR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrintR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrintR.Location = New System.Drawing.Point(965, 20)
        Me.BtnPrintR.Name = "BtnPrintR"
        Me.BtnPrintR.Size = New System.Drawing.Size(80, 40)
        Me.BtnPrintR.TabIndex = 177
        Me.BtnPrintR.UseVisualStyleBackColor = False
        '
        'In3105a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1164, 681)
        Me.Controls.Add(Me.BtnPrintR)
        Me.Controls.Add(Me.BtnMov)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DG32)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.LblTrn)
        Me.Controls.Add(Me.LblAut)
        Me.Controls.Add(Me.LblAge)
        Me.Controls.Add(Me.LblI31Ider)
        Me.Controls.Add(Me.LblI31Cla)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In3105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In3105a"
        CType(Me.DG32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTrn As System.Windows.Forms.Label
    Friend WithEvents LblAut As System.Windows.Forms.Label
    Friend WithEvents LblAge As System.Windows.Forms.Label
    Friend WithEvents LblI31Ider As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DG32 As System.Windows.Forms.DataGridView
    Friend WithEvents LblI31Cla As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosTotUs As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosNetUs As System.Windows.Forms.TextBox
    Friend WithEvents TxtIvaTotUs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosTotBs As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosNetBs As System.Windows.Forms.TextBox
    Friend WithEvents TxtIvaTotBs As System.Windows.Forms.TextBox
    Friend WithEvents LblMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblCan As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblClt As System.Windows.Forms.Label
    Friend WithEvents BtnMov As System.Windows.Forms.Button
    Friend WithEvents I32IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Cot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32CotD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32Clc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I32St2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnPrintR As System.Windows.Forms.Button
End Class
