<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2206b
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
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtCant = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtCodAge = New System.Windows.Forms.TextBox()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtI21Nam = New System.Windows.Forms.TextBox()
        Me.ComboTipoPrd = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCodCia = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(302, 59)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 21)
        Me.Label9.TabIndex = 141
        Me.Label9.Text = "Cliente:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.ForeColor = System.Drawing.Color.Navy
        Me.TxtCodClt.Location = New System.Drawing.Point(369, 59)
        Me.TxtCodClt.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.ReadOnly = True
        Me.TxtCodClt.Size = New System.Drawing.Size(96, 21)
        Me.TxtCodClt.TabIndex = 140
        Me.TxtCodClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(258, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(453, 13)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Para Ver la Existencia y el Precio, Coloque la Cantidad y haga Click sobre el Cod" & _
    "igo de Fabrica"
        '
        'TxtCant
        '
        Me.TxtCant.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCant.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCant.ForeColor = System.Drawing.Color.Navy
        Me.TxtCant.Location = New System.Drawing.Point(167, 112)
        Me.TxtCant.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCant.Name = "TxtCant"
        Me.TxtCant.Size = New System.Drawing.Size(87, 22)
        Me.TxtCant.TabIndex = 122
        Me.TxtCant.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 112)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 21)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "Cantidad:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(469, 59)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 21)
        Me.Label10.TabIndex = 137
        Me.Label10.Text = "Tipo De Producto:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(210, 58)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 21)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "Age.:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodAge
        '
        Me.TxtCodAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtCodAge.Location = New System.Drawing.Point(257, 58)
        Me.TxtCodAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCodAge.Name = "TxtCodAge"
        Me.TxtCodAge.ReadOnly = True
        Me.TxtCodAge.Size = New System.Drawing.Size(37, 21)
        Me.TxtCodAge.TabIndex = 135
        Me.TxtCodAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(166, 624)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(72, 22)
        Me.TxtCanReg.TabIndex = 134
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 629)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Can. de Registros:"
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Fab.Location = New System.Drawing.Point(166, 83)
        Me.TxtI21Fab.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.Size = New System.Drawing.Size(199, 22)
        Me.TxtI21Fab.TabIndex = 121
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 83)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 21)
        Me.Label6.TabIndex = 132
        Me.Label6.Text = "Cod. Fabrica:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI21Nam
        '
        Me.TxtI21Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Nam.ForeColor = System.Drawing.Color.Navy
        Me.TxtI21Nam.Location = New System.Drawing.Point(469, 83)
        Me.TxtI21Nam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI21Nam.Name = "TxtI21Nam"
        Me.TxtI21Nam.Size = New System.Drawing.Size(362, 22)
        Me.TxtI21Nam.TabIndex = 123
        '
        'ComboTipoPrd
        '
        Me.ComboTipoPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboTipoPrd.FormattingEnabled = True
        Me.ComboTipoPrd.Items.AddRange(New Object() {"01: Repuestos", "02: Electricos", "03: Maquinarias", "04: Herramientas", "99: Servicios"})
        Me.ComboTipoPrd.Location = New System.Drawing.Point(568, 59)
        Me.ComboTipoPrd.Name = "ComboTipoPrd"
        Me.ComboTipoPrd.Size = New System.Drawing.Size(263, 21)
        Me.ComboTipoPrd.TabIndex = 124
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(370, 83)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 21)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "Descripcion:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(67, 58)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 21)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Compañía:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodCia
        '
        Me.TxtCodCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCodCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCia.ForeColor = System.Drawing.Color.Navy
        Me.TxtCodCia.Location = New System.Drawing.Point(166, 58)
        Me.TxtCodCia.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCodCia.Name = "TxtCodCia"
        Me.TxtCodCia.ReadOnly = True
        Me.TxtCodCia.Size = New System.Drawing.Size(37, 21)
        Me.TxtCodCia.TabIndex = 129
        Me.TxtCodCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(64, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(767, 21)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Lista de Productos para la Venta  - Requiere Cantidad para almacenar FALLA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Info
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle28
        Me.DG21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Fab, Me.I21Nam, Me.I21Cod, Me.I21Prv, Me.I21Sor})
        Me.DG21.Location = New System.Drawing.Point(65, 146)
        Me.DG21.Margin = New System.Windows.Forms.Padding(2)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DG21.RowTemplate.Height = 24
        Me.DG21.Size = New System.Drawing.Size(766, 461)
        Me.DG21.TabIndex = 125
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(660, 624)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 50)
        Me.BtnBuscar.TabIndex = 126
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.Back
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(756, 624)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 50)
        Me.BtnSalir.TabIndex = 127
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle29
        Me.I21Fab.HeaderText = "Codigo Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.Width = 150
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Nam.DefaultCellStyle = DataGridViewCellStyle30
        Me.I21Nam.HeaderText = "D e s c r i p c i o n "
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N0"
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle31
        Me.I21Cod.HeaderText = "Codigo"
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
        Me.I21Cod.Width = 60
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N0"
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle32
        Me.I21Prv.HeaderText = "Prv."
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.Width = 50
        '
        'I21Sor
        '
        Me.I21Sor.DataPropertyName = "I21Sor"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sor.DefaultCellStyle = DataGridViewCellStyle27
        Me.I21Sor.HeaderText = "CF"
        Me.I21Sor.Name = "I21Sor"
        Me.I21Sor.ReadOnly = True
        Me.I21Sor.ToolTipText = "0:Codigo Vigente, 5:Alias"
        Me.I21Sor.Width = 30
        '
        'IN2206b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 691)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtCodClt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtCant)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtCodAge)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtI21Fab)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtI21Nam)
        Me.Controls.Add(Me.ComboTipoPrd)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtCodCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DG21)
        Me.Name = "IN2206b"
        Me.Text = "IN2206b"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label9 As Label
    Friend WithEvents TxtCodClt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtCant As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtCodAge As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtI21Fab As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtI21Nam As TextBox
    Friend WithEvents ComboTipoPrd As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents TxtCodCia As TextBox
    Friend WithEvents Label1 As Label
    Public WithEvents DG21 As DataGridView
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Sor As DataGridViewTextBoxColumn
End Class
