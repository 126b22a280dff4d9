<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge0301D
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
        Me.DgG03d = New System.Windows.Forms.DataGridView()
        Me.G03dDpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G03dNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtG03dDpt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG03dNam = New System.Windows.Forms.TextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG03d, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(616, 30)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Departments Organization"
        '
        'DgG03d
        '
        Me.DgG03d.AllowUserToAddRows = False
        Me.DgG03d.AllowUserToDeleteRows = False
        Me.DgG03d.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG03d.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG03d.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG03d.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G03dDpt, Me.G03dNam})
        Me.DgG03d.ReadOnly = True
        Me.DgG03d.RowHeadersVisible = False
        Me.DgG03d.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG03d.Location = New System.Drawing.Point(12, 50)
        Me.DgG03d.Name = "DgG03d"
        Me.DgG03d.Size = New System.Drawing.Size(616, 300)
        Me.DgG03d.TabIndex = 1
        '
        'G03dDpt
        '
        Me.G03dDpt.DataPropertyName = "G03dDpt"
        Me.G03dDpt.HeaderText = "Department"
        Me.G03dDpt.Name = "G03dDpt"
        Me.G03dDpt.Width = 120
        '
        'G03dNam
        '
        Me.G03dNam.DataPropertyName = "G03dNam"
        Me.G03dNam.HeaderText = "Name"
        Me.G03dNam.Name = "G03dNam"
        Me.G03dNam.Width = 400
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 355)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(200, 24)
        Me.LblCanReg.TabIndex = 2
        Me.LblCanReg.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 385)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Department:"
        '
        'TxtG03dDpt
        '
        Me.TxtG03dDpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG03dDpt.MaxLength = 7
        Me.TxtG03dDpt.Location = New System.Drawing.Point(116, 385)
        Me.TxtG03dDpt.Name = "TxtG03dDpt"
        Me.TxtG03dDpt.Size = New System.Drawing.Size(100, 24)
        Me.TxtG03dDpt.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Name:"
        '
        'TxtG03dNam
        '
        Me.TxtG03dNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG03dNam.MaxLength = 50
        Me.TxtG03dNam.Location = New System.Drawing.Point(116, 415)
        Me.TxtG03dNam.Name = "TxtG03dNam"
        Me.TxtG03dNam.Size = New System.Drawing.Size(400, 24)
        Me.TxtG03dNam.TabIndex = 6
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Location = New System.Drawing.Point(12, 450)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(140, 30)
        Me.BtnAdd.TabIndex = 7
        Me.BtnAdd.Text = "ADD"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Location = New System.Drawing.Point(166, 450)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(140, 30)
        Me.BtnDel.TabIndex = 8
        Me.BtnDel.Text = "DELETE"
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(488, 450)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(140, 30)
        Me.BtnSalir.TabIndex = 9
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 500)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(616, 24)
        Me.TxtMsg.TabIndex = 10
        '
        'Ge0301D
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(640, 560)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.TxtG03dNam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtG03dDpt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgG03d)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge0301D"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge0301D"
        CType(Me.DgG03d, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents DgG03d As System.Windows.Forms.DataGridView
    Friend WithEvents G03dDpt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G03dNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtG03dDpt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG03dNam As System.Windows.Forms.TextBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
