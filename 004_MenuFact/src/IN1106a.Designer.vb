<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1106a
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
    Friend WithEvents Label1 As System.Windows.Forms.Label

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1106a))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtI11Lin = New System.Windows.Forms.TextBox()
        Me.TxtI11Nam = New System.Windows.Forms.TextBox()
        Me.ComboSelec = New System.Windows.Forms.ComboBox()
        Me.DgInv11 = New System.Windows.Forms.DataGridView()
        Me.I11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Cmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I12Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I12Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgInv11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(644, 37)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Consulta: Lineas y Sub-Lineas (Para Organizar Productos)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(818, 23)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 40)
        Me.BtnSalir.TabIndex = 1
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.ForeColor = System.Drawing.Color.Navy
        Me.TxtCanReg.Location = New System.Drawing.Point(555, 66)
        Me.TxtCanReg.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(111, 22)
        Me.TxtCanReg.TabIndex = 40
        Me.TxtCanReg.TabStop = False
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(718, 23)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(90, 40)
        Me.BtnBuscar.TabIndex = 0
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtI11Lin
        '
        Me.TxtI11Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Lin.ForeColor = System.Drawing.Color.Navy
        Me.TxtI11Lin.Location = New System.Drawing.Point(56, 66)
        Me.TxtI11Lin.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI11Lin.Name = "TxtI11Lin"
        Me.TxtI11Lin.Size = New System.Drawing.Size(46, 22)
        Me.TxtI11Lin.TabIndex = 11
        Me.TxtI11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI11Nam
        '
        Me.TxtI11Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Nam.ForeColor = System.Drawing.Color.Navy
        Me.TxtI11Nam.Location = New System.Drawing.Point(133, 66)
        Me.TxtI11Nam.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtI11Nam.Name = "TxtI11Nam"
        Me.TxtI11Nam.Size = New System.Drawing.Size(231, 22)
        Me.TxtI11Nam.TabIndex = 12
        '
        'ComboSelec
        '
        Me.ComboSelec.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboSelec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSelec.FormattingEnabled = True
        Me.ComboSelec.Items.AddRange(New Object() {"L - Solo Lineas", "S - Lineas y  Sub-Linea"})
        Me.ComboSelec.Location = New System.Drawing.Point(720, 66)
        Me.ComboSelec.Name = "ComboSelec"
        Me.ComboSelec.Size = New System.Drawing.Size(189, 23)
        Me.ComboSelec.TabIndex = 14
        '
        'DgInv11
        '
        Me.DgInv11.AllowUserToAddRows = False
        Me.DgInv11.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgInv11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I11Lin, Me.I11Nam, Me.I11Cmt, Me.I12Sub, Me.I12Nam, Me.BtnSel})
        Me.DgInv11.Location = New System.Drawing.Point(22, 92)
        Me.DgInv11.Name = "DgInv11"
        Me.DgInv11.RowHeadersWidth = 21
        Me.DgInv11.Size = New System.Drawing.Size(889, 439)
        Me.DgInv11.TabIndex = 21
        '
        'I11Lin
        '
        Me.I11Lin.DataPropertyName = "I11Lin"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Purple
        Me.I11Lin.DefaultCellStyle = DataGridViewCellStyle3
        Me.I11Lin.HeaderText = "Linea"
        Me.I11Lin.Name = "I11Lin"
        Me.I11Lin.Width = 70
        '
        'I11Nam
        '
        Me.I11Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I11Nam.DataPropertyName = "I11Nam"
        Me.I11Nam.HeaderText = "Descripcion "
        Me.I11Nam.Name = "I11Nam"
        '
        'I11Cmt
        '
        Me.I11Cmt.DataPropertyName = "I11Cmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Cmt.DefaultCellStyle = DataGridViewCellStyle4
        Me.I11Cmt.HeaderText = "Comm."
        Me.I11Cmt.Name = "I11Cmt"
        Me.I11Cmt.ToolTipText = "Commoditie asociado."
        Me.I11Cmt.Width = 40
        '
        'I12Sub
        '
        Me.I12Sub.DataPropertyName = "I12Sub"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I12Sub.DefaultCellStyle = DataGridViewCellStyle5
        Me.I12Sub.HeaderText = "Sub-Lin."
        Me.I12Sub.Name = "I12Sub"
        Me.I12Sub.ToolTipText = "Sub Linea"
        Me.I12Sub.Width = 70
        '
        'I12Nam
        '
        Me.I12Nam.DataPropertyName = "I12Nam"
        Me.I12Nam.HeaderText = "Descripcion Sub-Linea"
        Me.I12Nam.Name = "I12Nam"
        Me.I12Nam.Width = 300
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'IN1106a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(930, 547)
        Me.Controls.Add(Me.DgInv11)
        Me.Controls.Add(Me.ComboSelec)
        Me.Controls.Add(Me.TxtI11Nam)
        Me.Controls.Add(Me.TxtI11Lin)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1106a - (OBTARIX) Facturacion e Inventario de Productos"
        CType(Me.DgInv11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents TxtI11Lin As TextBox
    Friend WithEvents TxtI11Nam As TextBox
    Friend WithEvents ComboSelec As ComboBox
    Friend WithEvents DgInv11 As DataGridView
    Friend WithEvents I11Lin As DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As DataGridViewTextBoxColumn
    Friend WithEvents I11Cmt As DataGridViewTextBoxColumn
    Friend WithEvents I12Sub As DataGridViewTextBoxColumn
    Friend WithEvents I12Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
