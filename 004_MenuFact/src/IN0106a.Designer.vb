<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0106a
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents OpcionesDatagrid As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents I01CIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I01NOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I01USO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DGInv01 As System.Windows.Forms.DataGridView
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.OpcionesDatagrid = New System.Windows.Forms.ContextMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGInv01 = New System.Windows.Forms.DataGridView()
        Me.I01CIA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I01NOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I01USO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGInv01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.Color.MidnightBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTitulo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTitulo.Location = New System.Drawing.Point(35, 31)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(467, 25)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = " Directorio de Compañías"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpcionesDatagrid
        '
        Me.OpcionesDatagrid.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "1.- Consulta Compañía"
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(516, 31)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 30)
        Me.BtnSalir.TabIndex = 18
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGInv01
        '
        Me.DGInv01.AllowUserToAddRows = False
        Me.DGInv01.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DGInv01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGInv01.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGInv01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGInv01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I01CIA, Me.I01NOM, Me.I01USO, Me.BtnVer, Me.BtnSel})
        Me.DGInv01.Location = New System.Drawing.Point(35, 71)
        Me.DGInv01.Name = "DGInv01"
        Me.DGInv01.ReadOnly = True
        Me.DGInv01.RowHeadersWidth = 21
        Me.DGInv01.RowTemplate.Height = 24
        Me.DGInv01.Size = New System.Drawing.Size(556, 191)
        Me.DGInv01.TabIndex = 20
        '
        'I01CIA
        '
        Me.I01CIA.DataPropertyName = "I01CIA"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I01CIA.DefaultCellStyle = DataGridViewCellStyle3
        Me.I01CIA.HeaderText = "Codigo"
        Me.I01CIA.Name = "I01CIA"
        Me.I01CIA.ReadOnly = True
        Me.I01CIA.Width = 50
        '
        'I01NOM
        '
        Me.I01NOM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I01NOM.DataPropertyName = "I01NOM"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I01NOM.DefaultCellStyle = DataGridViewCellStyle4
        Me.I01NOM.HeaderText = "N o m b r e "
        Me.I01NOM.Name = "I01NOM"
        Me.I01NOM.ReadOnly = True
        '
        'I01USO
        '
        Me.I01USO.DataPropertyName = "I01USO"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I01USO.DefaultCellStyle = DataGridViewCellStyle5
        Me.I01USO.HeaderText = "Sit."
        Me.I01USO.Name = "I01USO"
        Me.I01USO.ReadOnly = True
        Me.I01USO.ToolTipText = "1:Cierre Dia, 2:Cierre Mes"
        Me.I01USO.Width = 60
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
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'IN0106a
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(624, 295)
        Me.Controls.Add(Me.DGInv01)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitulo)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "IN0106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN0106 - (OBTARIX) Facturacion e Inventario"
        CType(Me.DGInv01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
