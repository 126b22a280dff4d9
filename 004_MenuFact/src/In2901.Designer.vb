<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2901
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2901))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtLin = New System.Windows.Forms.TextBox()
        Me.CBSin_Costo = New System.Windows.Forms.CheckBox()
        Me.CBExi = New System.Windows.Forms.CheckBox()
        Me.TxtPrd = New System.Windows.Forms.TextBox()
        Me.TxtPrv = New System.Windows.Forms.TextBox()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtFab = New System.Windows.Forms.TextBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DG29 = New System.Windows.Forms.DataGridView()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Ex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21CopD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtLin)
        Me.Panel1.Controls.Add(Me.CBSin_Costo)
        Me.Panel1.Controls.Add(Me.CBExi)
        Me.Panel1.Controls.Add(Me.TxtPrd)
        Me.Panel1.Controls.Add(Me.TxtPrv)
        Me.Panel1.Controls.Add(Me.LblCanReg)
        Me.Panel1.Controls.Add(Me.BtnBuscar)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.TxtFab)
        Me.Panel1.Controls.Add(Me.TxtTip)
        Me.Panel1.Controls.Add(Me.TxtNam)
        Me.Panel1.Controls.Add(Me.LblTit)
        Me.Panel1.Controls.Add(Me.DG29)
        Me.Panel1.Location = New System.Drawing.Point(18, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1420, 730)
        Me.Panel1.TabIndex = 98
        '
        'TxtLin
        '
        Me.TxtLin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLin.ForeColor = System.Drawing.Color.Navy
        Me.TxtLin.Location = New System.Drawing.Point(1339, 88)
        Me.TxtLin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLin.MaxLength = 5
        Me.TxtLin.Name = "TxtLin"
        Me.TxtLin.Size = New System.Drawing.Size(47, 22)
        Me.TxtLin.TabIndex = 6
        Me.TxtLin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBSin_Costo
        '
        Me.CBSin_Costo.AutoSize = True
        Me.CBSin_Costo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBSin_Costo.Location = New System.Drawing.Point(745, 43)
        Me.CBSin_Costo.Name = "CBSin_Costo"
        Me.CBSin_Costo.Size = New System.Drawing.Size(166, 19)
        Me.CBSin_Costo.TabIndex = 116
        Me.CBSin_Costo.Text = "Solo Con Costo CERO"
        Me.CBSin_Costo.UseVisualStyleBackColor = True
        '
        'CBExi
        '
        Me.CBExi.AutoSize = True
        Me.CBExi.Checked = True
        Me.CBExi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBExi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBExi.Location = New System.Drawing.Point(745, 21)
        Me.CBExi.Name = "CBExi"
        Me.CBExi.Size = New System.Drawing.Size(154, 19)
        Me.CBExi.TabIndex = 11
        Me.CBExi.Text = "Solo Con Existencia"
        Me.CBExi.UseVisualStyleBackColor = True
        '
        'TxtPrd
        '
        Me.TxtPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrd.ForeColor = System.Drawing.Color.Navy
        Me.TxtPrd.Location = New System.Drawing.Point(69, 88)
        Me.TxtPrd.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtPrd.MaxLength = 7
        Me.TxtPrd.Name = "TxtPrd"
        Me.TxtPrd.Size = New System.Drawing.Size(70, 22)
        Me.TxtPrd.TabIndex = 2
        Me.TxtPrd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtPrv
        '
        Me.TxtPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrv.ForeColor = System.Drawing.Color.Navy
        Me.TxtPrv.Location = New System.Drawing.Point(140, 88)
        Me.TxtPrv.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtPrv.MaxLength = 7
        Me.TxtPrv.Name = "TxtPrv"
        Me.TxtPrv.Size = New System.Drawing.Size(47, 22)
        Me.TxtPrv.TabIndex = 3
        Me.TxtPrv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(922, 21)
        Me.LblCanReg.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(131, 21)
        Me.LblCanReg.TabIndex = 115
        Me.LblCanReg.Text = "Registros:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1204, 20)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 40)
        Me.BtnBuscar.TabIndex = 18
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1311, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 40)
        Me.BtnSalir.TabIndex = 19
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtFab
        '
        Me.TxtFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFab.ForeColor = System.Drawing.Color.Navy
        Me.TxtFab.Location = New System.Drawing.Point(189, 88)
        Me.TxtFab.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtFab.MaxLength = 13
        Me.TxtFab.Name = "TxtFab"
        Me.TxtFab.Size = New System.Drawing.Size(120, 22)
        Me.TxtFab.TabIndex = 4
        Me.TxtFab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.ForeColor = System.Drawing.Color.Navy
        Me.TxtTip.Location = New System.Drawing.Point(31, 88)
        Me.TxtTip.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.Size = New System.Drawing.Size(36, 22)
        Me.TxtTip.TabIndex = 1
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtNam
        '
        Me.TxtNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNam.ForeColor = System.Drawing.Color.Navy
        Me.TxtNam.Location = New System.Drawing.Point(317, 88)
        Me.TxtNam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtNam.MaxLength = 40
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(330, 22)
        Me.TxtNam.TabIndex = 5
        Me.TxtNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(32, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(694, 57)
        Me.LblTit.TabIndex = 110
        Me.LblTit.Text = "COSTOS CONSOLIDADOS POR CIA.. Capas de cada Producto"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG29
        '
        Me.DG29.AllowUserToAddRows = False
        Me.DG29.AllowUserToDeleteRows = False
        Me.DG29.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG29.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG29.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Cod, Me.I21Prv, Me.I21Fab, Me.I21Nam, Me.I29Ex1, Me.I29Cos, Me.I29Cus, Me.I29Ex2, Me.I21Cos, Me.I21Cus, Me.I21Cop, Me.I21CopD, Me.I21Lin})
        Me.DG29.Location = New System.Drawing.Point(7, 111)
        Me.DG29.Margin = New System.Windows.Forms.Padding(2)
        Me.DG29.Name = "DG29"
        Me.DG29.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG29.RowHeadersWidth = 21
        Me.DG29.RowTemplate.Height = 24
        Me.DG29.Size = New System.Drawing.Size(1400, 600)
        Me.DG29.TabIndex = 10
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Tip.HeaderText = "Tipo"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.ToolTipText = "Tipo de Producto / Division"
        Me.I21Tip.Width = 40
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle5
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.ToolTipText = "Codigo Interno"
        Me.I21Cod.Width = 70
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Prv.HeaderText = "Provee."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Width = 50
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle7
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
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
        Me.I21Nam.Width = 350
        '
        'I29Ex1
        '
        Me.I29Ex1.DataPropertyName = "I29Ex1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.I29Ex1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I29Ex1.HeaderText = "ENTRADA"
        Me.I29Ex1.Name = "I29Ex1"
        Me.I29Ex1.ReadOnly = True
        Me.I29Ex1.ToolTipText = "Cantidad Inicial Entrada"
        Me.I29Ex1.Width = 70
        '
        'I29Cos
        '
        Me.I29Cos.DataPropertyName = "I29Cos"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.Format = "N2"
        Me.I29Cos.DefaultCellStyle = DataGridViewCellStyle10
        Me.I29Cos.HeaderText = "Costo Unit. Bs."
        Me.I29Cos.Name = "I29Cos"
        Me.I29Cos.ReadOnly = True
        Me.I29Cos.ToolTipText = "Cisto Unitario de esta Capa (Bs.)"
        Me.I29Cos.Width = 110
        '
        'I29Cus
        '
        Me.I29Cus.DataPropertyName = "I29Cus"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N4"
        Me.I29Cus.DefaultCellStyle = DataGridViewCellStyle11
        Me.I29Cus.HeaderText = "Costo Unit. US$"
        Me.I29Cus.Name = "I29Cus"
        Me.I29Cus.ReadOnly = True
        Me.I29Cus.ToolTipText = "Cisto Unitario de esta Capa (USD)"
        Me.I29Cus.Width = 110
        '
        'I29Ex2
        '
        Me.I29Ex2.DataPropertyName = "I29Ex2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle12.Format = "N0"
        Me.I29Ex2.DefaultCellStyle = DataGridViewCellStyle12
        Me.I29Ex2.HeaderText = "Existencia"
        Me.I29Ex2.Name = "I29Ex2"
        Me.I29Ex2.ReadOnly = True
        Me.I29Ex2.ToolTipText = "Existencia Actual de la Capa"
        Me.I29Ex2.Width = 70
        '
        'I21Cos
        '
        Me.I21Cos.DataPropertyName = "I21Cos"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I21Cos.DefaultCellStyle = DataGridViewCellStyle13
        Me.I21Cos.HeaderText = "Cos/Ult/Bs."
        Me.I21Cos.Name = "I21Cos"
        Me.I21Cos.ReadOnly = True
        Me.I21Cos.ToolTipText = "Costo Unitario Ultimo Bs."
        Me.I21Cos.Width = 80
        '
        'I21Cus
        '
        Me.I21Cus.DataPropertyName = "I21Cus"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I21Cus.DefaultCellStyle = DataGridViewCellStyle14
        Me.I21Cus.HeaderText = "Cos/Ult/USd"
        Me.I21Cus.Name = "I21Cus"
        Me.I21Cus.ReadOnly = True
        Me.I21Cus.ToolTipText = "Costo Unitario Ultimo USD"
        Me.I21Cus.Width = 80
        '
        'I21Cop
        '
        Me.I21Cop.DataPropertyName = "I21Cop"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I21Cop.DefaultCellStyle = DataGridViewCellStyle15
        Me.I21Cop.HeaderText = "Cos/Pro/Bs."
        Me.I21Cop.Name = "I21Cop"
        Me.I21Cop.ReadOnly = True
        Me.I21Cop.ToolTipText = "Costo Promedio Bs."
        Me.I21Cop.Width = 80
        '
        'I21CopD
        '
        Me.I21CopD.DataPropertyName = "I21CopD"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I21CopD.DefaultCellStyle = DataGridViewCellStyle16
        Me.I21CopD.HeaderText = "Cos/Pro/Usd"
        Me.I21CopD.Name = "I21CopD"
        Me.I21CopD.ReadOnly = True
        Me.I21CopD.ToolTipText = "Costo Promedio USd"
        Me.I21CopD.Width = 80
        '
        'I21Lin
        '
        Me.I21Lin.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Lin.DataPropertyName = "I21Lin"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Lin.DefaultCellStyle = DataGridViewCellStyle17
        Me.I21Lin.HeaderText = "Linea"
        Me.I21Lin.Name = "I21Lin"
        Me.I21Lin.ReadOnly = True
        Me.I21Lin.ToolTipText = "Agrupacion x Linea"
        '
        'In2901
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1454, 761)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2901"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2901"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CBExi As System.Windows.Forms.CheckBox
    Friend WithEvents TxtPrd As System.Windows.Forms.TextBox
    Friend WithEvents TxtPrv As System.Windows.Forms.TextBox
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtFab As System.Windows.Forms.TextBox
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents TxtNam As System.Windows.Forms.TextBox
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Public WithEvents DG29 As System.Windows.Forms.DataGridView
    Friend WithEvents CBSin_Costo As System.Windows.Forms.CheckBox
    Friend WithEvents TxtLin As System.Windows.Forms.TextBox
    Friend WithEvents I21Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I29Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I29Cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I29Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I29Ex2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21CopD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Lin As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
