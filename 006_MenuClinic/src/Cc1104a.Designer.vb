<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1104a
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
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.DgC11 = New System.Windows.Forms.DataGridView()
        Me.C11Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamClt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Bru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11IVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Mov = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnRecalcular = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(976, 44)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = ""
        '
        'DgC11
        '
        Me.DgC11.AllowUserToAddRows = False
        Me.DgC11.AllowUserToDeleteRows = False
        Me.DgC11.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgC11.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C11Ide, Me.C11Feh, Me.I05Abr, Me.G11NamClt, Me.G11NamCus, Me.C11Bru, Me.C11IVA, Me.C11Net, Me.C11Mov, Me.C11Sal})
        Me.DgC11.ReadOnly = True
        Me.DgC11.RowHeadersVisible = False
        Me.DgC11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgC11.Location = New System.Drawing.Point(12, 62)
        Me.DgC11.Name = "DgC11"
        Me.DgC11.Size = New System.Drawing.Size(976, 330)
        Me.DgC11.TabIndex = 1
        '
        'C11Ide
        '
        Me.C11Ide.DataPropertyName = "C11Ide"
        Me.C11Ide.HeaderText = "Id"
        Me.C11Ide.Name = "C11Ide"
        Me.C11Ide.Width = 60
        '
        'C11Feh
        '
        Me.C11Feh.DataPropertyName = "C11Feh"
        Me.C11Feh.HeaderText = "Fecha"
        Me.C11Feh.Name = "C11Feh"
        Me.C11Feh.Width = 90
        '
        'I05Abr
        '
        Me.I05Abr.DataPropertyName = "I05Abr"
        Me.I05Abr.HeaderText = "Trn"
        Me.I05Abr.Name = "I05Abr"
        Me.I05Abr.Width = 60
        '
        'G11NamClt
        '
        Me.G11NamClt.DataPropertyName = "G11NamClt"
        Me.G11NamClt.HeaderText = "Pagador"
        Me.G11NamClt.Name = "G11NamClt"
        Me.G11NamClt.Width = 180
        '
        'G11NamCus
        '
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "Cliente"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.Width = 180
        '
        'C11Bru
        '
        Me.C11Bru.DataPropertyName = "C11Bru"
        Me.C11Bru.DefaultCellStyle.Format = "N2"
        Me.C11Bru.HeaderText = "Bruto"
        Me.C11Bru.Name = "C11Bru"
        Me.C11Bru.Width = 90
        '
        'C11IVA
        '
        Me.C11IVA.DataPropertyName = "C11IVA"
        Me.C11IVA.DefaultCellStyle.Format = "N2"
        Me.C11IVA.HeaderText = "Impuesto"
        Me.C11IVA.Name = "C11IVA"
        Me.C11IVA.Width = 80
        '
        'C11Net
        '
        Me.C11Net.DataPropertyName = "C11Net"
        Me.C11Net.DefaultCellStyle.Format = "N2"
        Me.C11Net.HeaderText = "Neto"
        Me.C11Net.Name = "C11Net"
        Me.C11Net.Width = 90
        '
        'C11Mov
        '
        Me.C11Mov.DataPropertyName = "C11Mov"
        Me.C11Mov.DefaultCellStyle.Format = "N2"
        Me.C11Mov.HeaderText = "Pagos"
        Me.C11Mov.Name = "C11Mov"
        Me.C11Mov.Width = 90
        '
        'C11Sal
        '
        Me.C11Sal.DataPropertyName = "C11Sal"
        Me.C11Sal.DefaultCellStyle.Format = "N2"
        Me.C11Sal.HeaderText = "Saldo"
        Me.C11Sal.Name = "C11Sal"
        Me.C11Sal.Width = 90
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 397)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(976, 24)
        Me.LblCanReg.TabIndex = 2
        Me.LblCanReg.Text = ""
        '
        'BtnRecalcular
        '
        Me.BtnRecalcular.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnRecalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecalcular.Location = New System.Drawing.Point(522, 430)
        Me.BtnRecalcular.Name = "BtnRecalcular"
        Me.BtnRecalcular.Size = New System.Drawing.Size(150, 30)
        Me.BtnRecalcular.TabIndex = 3
        Me.BtnRecalcular.Text = "RECALCULAR"
        Me.BtnRecalcular.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.Maroon
        Me.BtnEliminar.Location = New System.Drawing.Point(680, 430)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(150, 30)
        Me.BtnEliminar.TabIndex = 4
        Me.BtnEliminar.Text = "ELIMINAR"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(838, 430)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtMsg.Location = New System.Drawing.Point(12, 475)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(976, 24)
        Me.TxtMsg.TabIndex = 6
        '
        'Cc1104a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1000, 520)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnRecalcular)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgC11)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Cc1104a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1104a"
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents DgC11 As System.Windows.Forms.DataGridView
    Friend WithEvents C11Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Abr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamClt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Bru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11IVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Mov As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Sal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnRecalcular As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
