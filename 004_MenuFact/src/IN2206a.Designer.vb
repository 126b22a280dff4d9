<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2206a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2206a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtCodCia = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtCodAge = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtTipNro = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtLprNro = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtI21Nam = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.I21Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52Pvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I52Usd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnExi = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Existencia y Lista de Precio de Productos"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(20, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Compañía:"
        '
        'TxtCodCia
        '
        Me.TxtCodCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCia.Location = New System.Drawing.Point(110, 48)
        Me.TxtCodCia.Name = "TxtCodCia"
        Me.TxtCodCia.ReadOnly = True
        Me.TxtCodCia.Size = New System.Drawing.Size(50, 20)
        Me.TxtCodCia.TabIndex = 2
        Me.TxtCodCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(180, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Age.:"
        '
        'TxtCodAge
        '
        Me.TxtCodAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAge.Location = New System.Drawing.Point(230, 48)
        Me.TxtCodAge.Name = "TxtCodAge"
        Me.TxtCodAge.ReadOnly = True
        Me.TxtCodAge.Size = New System.Drawing.Size(50, 20)
        Me.TxtCodAge.TabIndex = 4
        Me.TxtCodAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(300, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Tipo:"
        '
        'TxtTipNro
        '
        Me.TxtTipNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTipNro.Location = New System.Drawing.Point(350, 48)
        Me.TxtTipNro.MaxLength = 2
        Me.TxtTipNro.Name = "TxtTipNro"
        Me.TxtTipNro.Size = New System.Drawing.Size(50, 20)
        Me.TxtTipNro.TabIndex = 6
        Me.TxtTipNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(420, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Lista de Precio:"
        '
        'TxtLprNro
        '
        Me.TxtLprNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLprNro.Location = New System.Drawing.Point(550, 48)
        Me.TxtLprNro.MaxLength = 3
        Me.TxtLprNro.Name = "TxtLprNro"
        Me.TxtLprNro.Size = New System.Drawing.Size(50, 20)
        Me.TxtLprNro.TabIndex = 8
        Me.TxtLprNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 84)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Cod. Fabrica:"
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.Location = New System.Drawing.Point(130, 82)
        Me.TxtI21Fab.MaxLength = 25
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.Size = New System.Drawing.Size(200, 20)
        Me.TxtI21Fab.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(350, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Descripcion:"
        '
        'TxtI21Nam
        '
        Me.TxtI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Nam.Location = New System.Drawing.Point(460, 82)
        Me.TxtI21Nam.MaxLength = 60
        Me.TxtI21Nam.Name = "TxtI21Nam"
        Me.TxtI21Nam.Size = New System.Drawing.Size(330, 20)
        Me.TxtI21Nam.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(620, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Can. de Registros:"
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.Location = New System.Drawing.Point(770, 48)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(60, 20)
        Me.TxtCanReg.TabIndex = 14
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.Color.White
        Me.BtnBuscar.Location = New System.Drawing.Point(840, 30)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 60)
        Me.BtnBuscar.TabIndex = 15
        Me.BtnBuscar.Text = ""
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(925, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 16
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG21.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG21.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Tip, Me.I21Fab, Me.I21Nam, Me.I21Cod, Me.I21Prv, Me.I21Sor, Me.I22Ex1, Me.I52Pvp, Me.I52Usd, Me.BtnExi, Me.BtnSel})
        Me.DG21.Location = New System.Drawing.Point(20, 120)
        Me.DG21.Name = "DG21"
        Me.DG21.ReadOnly = True
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.Size = New System.Drawing.Size(980, 520)
        Me.DG21.TabIndex = 17
        '
        'I21Tip
        '
        Me.I21Tip.DataPropertyName = "I21Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Tip.HeaderText = "Tip"
        Me.I21Tip.Name = "I21Tip"
        Me.I21Tip.ReadOnly = True
        Me.I21Tip.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.Width = 150
        '
        'I21Nam
        '
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I21Cod
        '
        Me.I21Cod.DataPropertyName = "I21Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Cod.HeaderText = "Cod."
        Me.I21Cod.Name = "I21Cod"
        Me.I21Cod.ReadOnly = True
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
        Me.I21Prv.Width = 60
        '
        'I21Sor
        '
        Me.I21Sor.DataPropertyName = "I21Sor"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sor.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Sor.HeaderText = "Sor"
        Me.I21Sor.Name = "I21Sor"
        Me.I21Sor.ReadOnly = True
        Me.I21Sor.Width = 40
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle7
        Me.I22Ex1.HeaderText = "Existencia"
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.Width = 80
        '
        'I52Pvp
        '
        Me.I52Pvp.DataPropertyName = "I52Pvp"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I52Pvp.DefaultCellStyle = DataGridViewCellStyle8
        Me.I52Pvp.HeaderText = "PVP Bs."
        Me.I52Pvp.Name = "I52Pvp"
        Me.I52Pvp.ReadOnly = True
        Me.I52Pvp.Width = 110
        '
        'I52Usd
        '
        Me.I52Usd.DataPropertyName = "I52Usd"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        Me.I52Usd.DefaultCellStyle = DataGridViewCellStyle9
        Me.I52Usd.HeaderText = "PVP US$"
        Me.I52Usd.Name = "I52Usd"
        Me.I52Usd.ReadOnly = True
        Me.I52Usd.Width = 100
        '
        'BtnExi
        '
        Me.BtnExi.HeaderText = ""
        Me.BtnExi.Name = "BtnExi"
        Me.BtnExi.ReadOnly = True
        Me.BtnExi.Text = "Exi."
        Me.BtnExi.UseColumnTextForButtonValue = True
        Me.BtnExi.Width = 45
        '
        'BtnSel
        '
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'IN2206a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1020, 660)
        Me.Controls.Add(Me.DG21)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtI21Nam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtI21Fab)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtLprNro)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtTipNro)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtCodAge)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtCodCia)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2206a"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtCodCia As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtCodAge As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtTipNro As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtLprNro As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtI21Fab As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtI21Nam As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtCanReg As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DG21 As System.Windows.Forms.DataGridView
    Friend WithEvents I21Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Sor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Pvp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I52Usd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnExi As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
