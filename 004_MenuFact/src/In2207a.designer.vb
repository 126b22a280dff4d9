<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2207a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2207a))
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.ComboTipoPrd = New System.Windows.Forms.ComboBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG22 = New System.Windows.Forms.DataGridView()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Exi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Dat2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.TxtLinNro = New System.Windows.Forms.TextBox()
        Me.BtnLineas = New System.Windows.Forms.Button()
        Me.CBExiConE = New System.Windows.Forms.CheckBox()
        Me.CBConVenta = New System.Windows.Forms.CheckBox()
        Me.CBExiSinE = New System.Windows.Forms.CheckBox()
        Me.DateFrom = New System.Windows.Forms.DateTimePicker()
        Me.LblTotUni = New System.Windows.Forms.Label()
        CType(Me.DG22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(1263, 39)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 40)
        Me.BtnBuscar.TabIndex = 11
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(1272, 82)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(94, 13)
        Me.LblCanReg.TabIndex = 84
        Me.LblCanReg.Text = "Can. de Registros:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnSalir.Location = New System.Drawing.Point(1339, 39)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'ComboTipoPrd
        '
        Me.ComboTipoPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboTipoPrd.FormattingEnabled = True
        Me.ComboTipoPrd.Items.AddRange(New Object() {"00: Todos", "01: Repuestos", "02: Electricos", "03: Maquinarias", "04: Herramientas", "99: Servicios"})
        Me.ComboTipoPrd.Location = New System.Drawing.Point(770, 69)
        Me.ComboTipoPrd.Name = "ComboTipoPrd"
        Me.ComboTipoPrd.Size = New System.Drawing.Size(164, 21)
        Me.ComboTipoPrd.TabIndex = 5
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(40, 64)
        Me.LblCia.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(720, 22)
        Me.LblCia.TabIndex = 76
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(40, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(720, 22)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Productos: Existencia Por Agencia y Fecha de Ultima Venta "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG22
        '
        Me.DG22.AllowUserToAddRows = False
        Me.DG22.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG22.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG22.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DG22.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG22.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Fab, Me.I21Nam, Me.I22Exi, Me.I22Dat2, Me.I22Tip, Me.I22Cod, Me.I22Prv})
        Me.DG22.Location = New System.Drawing.Point(20, 109)
        Me.DG22.Margin = New System.Windows.Forms.Padding(2)
        Me.DG22.Name = "DG22"
        Me.DG22.ReadOnly = True
        Me.DG22.RowHeadersWidth = 21
        Me.DG22.RowTemplate.Height = 24
        Me.DG22.Size = New System.Drawing.Size(1447, 657)
        Me.DG22.TabIndex = 6
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.Width = 250
        '
        'I22Exi
        '
        Me.I22Exi.DataPropertyName = "I22Exi"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.I22Exi.DefaultCellStyle = DataGridViewCellStyle5
        Me.I22Exi.HeaderText = "Exi.Cia"
        Me.I22Exi.Name = "I22Exi"
        Me.I22Exi.ReadOnly = True
        Me.I22Exi.ToolTipText = "Existencia Total de la Cia."
        Me.I22Exi.Width = 50
        '
        'I22Dat2
        '
        Me.I22Dat2.DataPropertyName = "I22Dat2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Dat2.DefaultCellStyle = DataGridViewCellStyle6
        Me.I22Dat2.HeaderText = "Ult.Vta"
        Me.I22Dat2.Name = "I22Dat2"
        Me.I22Dat2.ReadOnly = True
        Me.I22Dat2.ToolTipText = "Fecha de Ultima Venta"
        Me.I22Dat2.Width = 70
        '
        'I22Tip
        '
        Me.I22Tip.DataPropertyName = "I22Tip"
        Me.I22Tip.HeaderText = "Tipo"
        Me.I22Tip.Name = "I22Tip"
        Me.I22Tip.ReadOnly = True
        Me.I22Tip.ToolTipText = "Tipo de Producto"
        Me.I22Tip.Visible = False
        Me.I22Tip.Width = 30
        '
        'I22Cod
        '
        Me.I22Cod.DataPropertyName = "I22Cod"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I22Cod.DefaultCellStyle = DataGridViewCellStyle7
        Me.I22Cod.HeaderText = "Codigo"
        Me.I22Cod.Name = "I22Cod"
        Me.I22Cod.ReadOnly = True
        Me.I22Cod.ToolTipText = "Codigo Interno de Producto"
        Me.I22Cod.Visible = False
        Me.I22Cod.Width = 70
        '
        'I22Prv
        '
        Me.I22Prv.DataPropertyName = "I22Prv"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I22Prv.DefaultCellStyle = DataGridViewCellStyle8
        Me.I22Prv.HeaderText = "Prv."
        Me.I22Prv.Name = "I22Prv"
        Me.I22Prv.ReadOnly = True
        Me.I22Prv.ToolTipText = "Proveedor Asociado"
        Me.I22Prv.Visible = False
        Me.I22Prv.Width = 50
        '
        'LblLinNam
        '
        Me.LblLinNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLinNam.Location = New System.Drawing.Point(906, 45)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(248, 22)
        Me.LblLinNam.TabIndex = 88
        Me.LblLinNam.Text = "0=Todas las Lineas"
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtLinNro
        '
        Me.TxtLinNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtLinNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLinNro.ForeColor = System.Drawing.Color.Navy
        Me.TxtLinNro.Location = New System.Drawing.Point(849, 43)
        Me.TxtLinNro.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtLinNro.Name = "TxtLinNro"
        Me.TxtLinNro.Size = New System.Drawing.Size(52, 22)
        Me.TxtLinNro.TabIndex = 4
        Me.TxtLinNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnLineas
        '
        Me.BtnLineas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnLineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLineas.Location = New System.Drawing.Point(770, 42)
        Me.BtnLineas.Name = "BtnLineas"
        Me.BtnLineas.Size = New System.Drawing.Size(78, 23)
        Me.BtnLineas.TabIndex = 89
        Me.BtnLineas.Text = "Ver Lineas"
        Me.BtnLineas.UseVisualStyleBackColor = True
        '
        'CBExiConE
        '
        Me.CBExiConE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBExiConE.AutoSize = True
        Me.CBExiConE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBExiConE.Location = New System.Drawing.Point(314, 17)
        Me.CBExiConE.Name = "CBExiConE"
        Me.CBExiConE.Size = New System.Drawing.Size(226, 19)
        Me.CBExiConE.TabIndex = 312
        Me.CBExiConE.Text = "Solo Productos CON Existencia"
        Me.CBExiConE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBExiConE.UseVisualStyleBackColor = True
        '
        'CBConVenta
        '
        Me.CBConVenta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBConVenta.AutoSize = True
        Me.CBConVenta.Checked = True
        Me.CBConVenta.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBConVenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBConVenta.Location = New System.Drawing.Point(602, 17)
        Me.CBConVenta.Name = "CBConVenta"
        Me.CBConVenta.Size = New System.Drawing.Size(246, 19)
        Me.CBConVenta.TabIndex = 313
        Me.CBConVenta.Text = "Solo Con Fecha de Venta Mayor a:"
        Me.CBConVenta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBConVenta.UseVisualStyleBackColor = True
        '
        'CBExiSinE
        '
        Me.CBExiSinE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBExiSinE.AutoSize = True
        Me.CBExiSinE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBExiSinE.Location = New System.Drawing.Point(40, 17)
        Me.CBExiSinE.Name = "CBExiSinE"
        Me.CBExiSinE.Size = New System.Drawing.Size(220, 19)
        Me.CBExiSinE.TabIndex = 314
        Me.CBExiSinE.Text = "Solo Productos SIN Existencia"
        Me.CBExiSinE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBExiSinE.UseVisualStyleBackColor = True
        '
        'DateFrom
        '
        Me.DateFrom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DateFrom.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFrom.CustomFormat = "dd-MMM-yyyy"
        Me.DateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateFrom.Location = New System.Drawing.Point(849, 17)
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Size = New System.Drawing.Size(85, 20)
        Me.DateFrom.TabIndex = 315
        '
        'LblTotUni
        '
        Me.LblTotUni.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTotUni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotUni.Location = New System.Drawing.Point(365, 92)
        Me.LblTotUni.Name = "LblTotUni"
        Me.LblTotUni.Size = New System.Drawing.Size(146, 15)
        Me.LblTotUni.TabIndex = 316
        Me.LblTotUni.Text = "Unidades:"
        Me.LblTotUni.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In2207a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1484, 781)
        Me.Controls.Add(Me.LblTotUni)
        Me.Controls.Add(Me.DateFrom)
        Me.Controls.Add(Me.CBExiSinE)
        Me.Controls.Add(Me.CBConVenta)
        Me.Controls.Add(Me.CBExiConE)
        Me.Controls.Add(Me.BtnLineas)
        Me.Controls.Add(Me.LblLinNam)
        Me.Controls.Add(Me.TxtLinNro)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.ComboTipoPrd)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG22)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2207a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2207a"
        CType(Me.DG22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnBuscar As Button
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents ComboTipoPrd As ComboBox
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Public WithEvents DG22 As DataGridView
    Friend WithEvents LblLinNam As Label
    Friend WithEvents TxtLinNro As TextBox
    Friend WithEvents BtnLineas As Button
    Friend WithEvents CBExiConE As CheckBox
    Friend WithEvents CBConVenta As CheckBox
    Friend WithEvents CBExiSinE As CheckBox
    Friend WithEvents DateFrom As DateTimePicker
    Friend WithEvents LblTotUni As Label
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I22Exi As DataGridViewTextBoxColumn
    Friend WithEvents I22Dat2 As DataGridViewTextBoxColumn
    Friend WithEvents I22Tip As DataGridViewTextBoxColumn
    Friend WithEvents I22Cod As DataGridViewTextBoxColumn
    Friend WithEvents I22Prv As DataGridViewTextBoxColumn
End Class
