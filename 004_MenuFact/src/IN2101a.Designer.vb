<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IN2101a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2101a))
        Me.DG21 = New System.Windows.Forms.DataGridView()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Tec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsoInv32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsoInv34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnFab = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnPVP = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblI20Tip = New System.Windows.Forms.Label()
        Me.LblI20Cod = New System.Windows.Forms.Label()
        Me.LblI20Nam = New System.Windows.Forms.Label()
        Me.TxtI21Prv = New System.Windows.Forms.TextBox()
        Me.TxtI21Sor = New System.Windows.Forms.TextBox()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.TxtI21Tec = New System.Windows.Forms.TextBox()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG21
        '
        Me.DG21.AllowUserToAddRows = False
        Me.DG21.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DG21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Prv, Me.I21Sor, Me.I21Fab, Me.I21Tec, Me.UsoInv32, Me.UsoInv34, Me.BtnFab, Me.BtnPVP, Me.BtnEli, Me.BtnMod})
        Me.DG21.Location = New System.Drawing.Point(44, 145)
        Me.DG21.Name = "DG21"
        Me.DG21.RowHeadersWidth = 21
        Me.DG21.Size = New System.Drawing.Size(716, 279)
        Me.DG21.TabIndex = 11
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle1
        Me.I21Prv.HeaderText = "Proveedor"
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ToolTipText = "Proveedor"
        Me.I21Prv.Width = 70
        '
        'I21Sor
        '
        Me.I21Sor.DataPropertyName = "I21Sor"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sor.DefaultCellStyle = DataGridViewCellStyle2
        Me.I21Sor.HeaderText = "CF"
        Me.I21Sor.Name = "I21Sor"
        Me.I21Sor.ToolTipText = "0: Codigo Principal"
        Me.I21Sor.Width = 30
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle3
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ToolTipText = "Codigo de fabricante"
        '
        'I21Tec
        '
        Me.I21Tec.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Tec.DataPropertyName = "I21Tec"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Tec.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Tec.HeaderText = "Descripcion Tecnica Adicional"
        Me.I21Tec.Name = "I21Tec"
        Me.I21Tec.ToolTipText = "Caracteristicas, Nro. Parte"
        '
        'UsoInv32
        '
        Me.UsoInv32.DataPropertyName = "UsoInv32"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UsoInv32.DefaultCellStyle = DataGridViewCellStyle5
        Me.UsoInv32.HeaderText = "Inv32"
        Me.UsoInv32.Name = "UsoInv32"
        Me.UsoInv32.ToolTipText = "Usado en Inv32Mov"
        Me.UsoInv32.Visible = False
        Me.UsoInv32.Width = 40
        '
        'UsoInv34
        '
        Me.UsoInv34.DataPropertyName = "UsoInv34"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.UsoInv34.DefaultCellStyle = DataGridViewCellStyle6
        Me.UsoInv34.HeaderText = "Inv34"
        Me.UsoInv34.Name = "UsoInv34"
        Me.UsoInv34.ToolTipText = "Usado en Inv34Mov"
        Me.UsoInv34.Visible = False
        Me.UsoInv34.Width = 40
        '
        'BtnFab
        '
        Me.BtnFab.DataPropertyName = "BtnFab"
        Me.BtnFab.HeaderText = ""
        Me.BtnFab.Name = "BtnFab"
        Me.BtnFab.Text = "FAB"
        Me.BtnFab.ToolTipText = "Lo vuelve: Codigo Principal"
        Me.BtnFab.UseColumnTextForButtonValue = True
        Me.BtnFab.Width = 40
        '
        'BtnPVP
        '
        Me.BtnPVP.DataPropertyName = "BtnPVP"
        Me.BtnPVP.HeaderText = ""
        Me.BtnPVP.Name = "BtnPVP"
        Me.BtnPVP.Text = "PVP"
        Me.BtnPVP.ToolTipText = "Modificar PVP"
        Me.BtnPVP.UseColumnTextForButtonValue = True
        Me.BtnPVP.Width = 40
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.ToolTipText = "Eliminar Registro"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Modificar Registro"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(44, 24)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(542, 26)
        Me.LblTit.TabIndex = 229
        Me.LblTit.Text = "Mantenimiento: Codigo de Fabrica de un Producto"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(592, 28)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(80, 40)
        Me.BtnEnter.TabIndex = 21
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(680, 28)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 23
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(44, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(542, 22)
        Me.LblCia.TabIndex = 232
        Me.LblCia.Text = ControlChars.NewLine
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(44, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.TabIndex = 233
        Me.Label1.Text = "Producto : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblI20Tip
        '
        Me.LblI20Tip.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI20Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Tip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI20Tip.Location = New System.Drawing.Point(136, 74)
        Me.LblI20Tip.Name = "LblI20Tip"
        Me.LblI20Tip.Size = New System.Drawing.Size(30, 22)
        Me.LblI20Tip.TabIndex = 234
        Me.LblI20Tip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblI20Cod
        '
        Me.LblI20Cod.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI20Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Cod.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI20Cod.Location = New System.Drawing.Point(168, 74)
        Me.LblI20Cod.Name = "LblI20Cod"
        Me.LblI20Cod.Size = New System.Drawing.Size(76, 22)
        Me.LblI20Cod.TabIndex = 235
        Me.LblI20Cod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblI20Nam
        '
        Me.LblI20Nam.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Nam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI20Nam.Location = New System.Drawing.Point(247, 74)
        Me.LblI20Nam.Name = "LblI20Nam"
        Me.LblI20Nam.Size = New System.Drawing.Size(339, 22)
        Me.LblI20Nam.TabIndex = 236
        Me.LblI20Nam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI21Prv
        '
        Me.TxtI21Prv.Location = New System.Drawing.Point(66, 119)
        Me.TxtI21Prv.MaxLength = 7
        Me.TxtI21Prv.Name = "TxtI21Prv"
        Me.TxtI21Prv.Size = New System.Drawing.Size(69, 20)
        Me.TxtI21Prv.TabIndex = 0
        Me.TxtI21Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Sor
        '
        Me.TxtI21Sor.Location = New System.Drawing.Point(139, 119)
        Me.TxtI21Sor.MaxLength = 1
        Me.TxtI21Sor.Name = "TxtI21Sor"
        Me.TxtI21Sor.ReadOnly = True
        Me.TxtI21Sor.Size = New System.Drawing.Size(21, 20)
        Me.TxtI21Sor.TabIndex = 777
        Me.TxtI21Sor.TabStop = False
        Me.TxtI21Sor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Location = New System.Drawing.Point(164, 119)
        Me.TxtI21Fab.MaxLength = 12
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.Size = New System.Drawing.Size(101, 20)
        Me.TxtI21Fab.TabIndex = 2
        '
        'TxtI21Tec
        '
        Me.TxtI21Tec.Location = New System.Drawing.Point(272, 119)
        Me.TxtI21Tec.MaxLength = 40
        Me.TxtI21Tec.Name = "TxtI21Tec"
        Me.TxtI21Tec.Size = New System.Drawing.Size(345, 20)
        Me.TxtI21Tec.TabIndex = 3
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAgregar.Location = New System.Drawing.Point(635, 113)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(127, 28)
        Me.BtnAgregar.TabIndex = 5
        Me.BtnAgregar.Text = "Agregar"
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(44, 428)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblMsg.Size = New System.Drawing.Size(718, 42)
        Me.LblMsg.TabIndex = 778
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IN2101a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(800, 487)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.TxtI21Tec)
        Me.Controls.Add(Me.TxtI21Fab)
        Me.Controls.Add(Me.TxtI21Sor)
        Me.Controls.Add(Me.TxtI21Prv)
        Me.Controls.Add(Me.LblI20Nam)
        Me.Controls.Add(Me.LblI20Cod)
        Me.Controls.Add(Me.LblI20Tip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DG21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2101a"
        CType(Me.DG21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DG21 As DataGridView
    Friend WithEvents LblTit As Label
    Public WithEvents BtnEnter As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblI20Tip As Label
    Friend WithEvents LblI20Cod As Label
    Friend WithEvents LblI20Nam As Label
    Friend WithEvents TxtI21Prv As TextBox
    Friend WithEvents TxtI21Sor As TextBox
    Friend WithEvents TxtI21Fab As TextBox
    Friend WithEvents TxtI21Tec As TextBox
    Public WithEvents BtnAgregar As Button
    Friend WithEvents I21Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Sor As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Tec As DataGridViewTextBoxColumn
    Friend WithEvents UsoInv32 As DataGridViewTextBoxColumn
    Friend WithEvents UsoInv34 As DataGridViewTextBoxColumn
    Friend WithEvents BtnFab As DataGridViewButtonColumn
    Friend WithEvents BtnPVP As DataGridViewButtonColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents LblMsg As Label
End Class
