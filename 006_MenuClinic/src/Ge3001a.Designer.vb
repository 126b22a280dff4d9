<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge3001a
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
        Me.DgG30 = New System.Windows.Forms.DataGridView()
        Me.G30Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G30Ctto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G30Mon1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G30Mon2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G30FMod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtG30Att = New System.Windows.Forms.TextBox()
        Me.BtnDirAtt = New System.Windows.Forms.Button()
        Me.TxtNamAtt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG30Ctto = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtG30Mon1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG30Mon2 = New System.Windows.Forms.TextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnUpd = New System.Windows.Forms.Button()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(736, 30)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "PayRoll: Rate by Attendants"
        '
        'DgG30
        '
        Me.DgG30.AllowUserToAddRows = False
        Me.DgG30.AllowUserToDeleteRows = False
        Me.DgG30.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG30.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG30.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG30.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G30Att, Me.G11NamAtt, Me.G30Ctto, Me.G30Mon1, Me.G30Mon2, Me.G30FMod})
        Me.DgG30.ReadOnly = True
        Me.DgG30.RowHeadersVisible = False
        Me.DgG30.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG30.Location = New System.Drawing.Point(12, 50)
        Me.DgG30.Name = "DgG30"
        Me.DgG30.Size = New System.Drawing.Size(736, 300)
        Me.DgG30.TabIndex = 1
        '
        'G30Att
        '
        Me.G30Att.DataPropertyName = "G30Att"
        Me.G30Att.HeaderText = "Attendant"
        Me.G30Att.Name = "G30Att"
        Me.G30Att.Width = 80
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        Me.G11NamAtt.HeaderText = "Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.Width = 250
        '
        'G30Ctto
        '
        Me.G30Ctto.DataPropertyName = "G30Ctto"
        Me.G30Ctto.HeaderText = "Contract"
        Me.G30Ctto.Name = "G30Ctto"
        Me.G30Ctto.Width = 100
        '
        'G30Mon1
        '
        Me.G30Mon1.DataPropertyName = "G30Mon1"
        Me.G30Mon1.DefaultCellStyle.Format = "N2"
        Me.G30Mon1.HeaderText = "Rate 1"
        Me.G30Mon1.Name = "G30Mon1"
        Me.G30Mon1.Width = 90
        '
        'G30Mon2
        '
        Me.G30Mon2.DataPropertyName = "G30Mon2"
        Me.G30Mon2.DefaultCellStyle.Format = "N2"
        Me.G30Mon2.HeaderText = "Rate 2"
        Me.G30Mon2.Name = "G30Mon2"
        Me.G30Mon2.Width = 90
        '
        'G30FMod
        '
        Me.G30FMod.DataPropertyName = "G30FMod"
        Me.G30FMod.HeaderText = "Modified"
        Me.G30FMod.Name = "G30FMod"
        Me.G30FMod.Width = 90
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
        Me.Label1.Size = New System.Drawing.Size(110, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Attendant:"
        '
        'TxtG30Att
        '
        Me.TxtG30Att.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG30Att.MaxLength = 7
        Me.TxtG30Att.Location = New System.Drawing.Point(126, 385)
        Me.TxtG30Att.Name = "TxtG30Att"
        Me.TxtG30Att.Size = New System.Drawing.Size(80, 24)
        Me.TxtG30Att.TabIndex = 4
        '
        'BtnDirAtt
        '
        Me.BtnDirAtt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDirAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirAtt.Location = New System.Drawing.Point(210, 382)
        Me.BtnDirAtt.Name = "BtnDirAtt"
        Me.BtnDirAtt.Size = New System.Drawing.Size(40, 30)
        Me.BtnDirAtt.TabIndex = 5
        Me.BtnDirAtt.Text = "..."
        Me.BtnDirAtt.UseVisualStyleBackColor = False
        '
        'TxtNamAtt
        '
        Me.TxtNamAtt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamAtt.ReadOnly = True
        Me.TxtNamAtt.Location = New System.Drawing.Point(254, 385)
        Me.TxtNamAtt.Name = "TxtNamAtt"
        Me.TxtNamAtt.Size = New System.Drawing.Size(300, 24)
        Me.TxtNamAtt.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 415)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Contract:"
        '
        'TxtG30Ctto
        '
        Me.TxtG30Ctto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG30Ctto.MaxLength = 20
        Me.TxtG30Ctto.Location = New System.Drawing.Point(126, 415)
        Me.TxtG30Ctto.Name = "TxtG30Ctto"
        Me.TxtG30Ctto.Size = New System.Drawing.Size(200, 24)
        Me.TxtG30Ctto.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 445)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Rate 1 (Hour):"
        '
        'TxtG30Mon1
        '
        Me.TxtG30Mon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG30Mon1.MaxLength = 12
        Me.TxtG30Mon1.Location = New System.Drawing.Point(126, 445)
        Me.TxtG30Mon1.Name = "TxtG30Mon1"
        Me.TxtG30Mon1.Size = New System.Drawing.Size(120, 24)
        Me.TxtG30Mon1.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(260, 445)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Rate 2 (Hour):"
        '
        'TxtG30Mon2
        '
        Me.TxtG30Mon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG30Mon2.MaxLength = 12
        Me.TxtG30Mon2.Location = New System.Drawing.Point(374, 445)
        Me.TxtG30Mon2.Name = "TxtG30Mon2"
        Me.TxtG30Mon2.Size = New System.Drawing.Size(120, 24)
        Me.TxtG30Mon2.TabIndex = 12
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Location = New System.Drawing.Point(12, 485)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(140, 30)
        Me.BtnAdd.TabIndex = 13
        Me.BtnAdd.Text = "ADD"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnUpd
        '
        Me.BtnUpd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnUpd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUpd.Location = New System.Drawing.Point(166, 485)
        Me.BtnUpd.Name = "BtnUpd"
        Me.BtnUpd.Size = New System.Drawing.Size(140, 30)
        Me.BtnUpd.TabIndex = 14
        Me.BtnUpd.Text = "UPDATE"
        Me.BtnUpd.UseVisualStyleBackColor = False
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Location = New System.Drawing.Point(320, 485)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(140, 30)
        Me.BtnDel.TabIndex = 15
        Me.BtnDel.Text = "DELETE"
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(608, 485)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(140, 30)
        Me.BtnSalir.TabIndex = 16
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 540)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(736, 24)
        Me.TxtMsg.TabIndex = 17
        '
        'Ge3001a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(760, 600)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.BtnUpd)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.TxtG30Mon2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG30Mon1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtG30Ctto)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNamAtt)
        Me.Controls.Add(Me.BtnDirAtt)
        Me.Controls.Add(Me.TxtG30Att)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgG30)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge3001a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge3001a"
        CType(Me.DgG30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents DgG30 As System.Windows.Forms.DataGridView
    Friend WithEvents G30Att As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G30Ctto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G30Mon1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G30Mon2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G30FMod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtG30Att As System.Windows.Forms.TextBox
    Friend WithEvents BtnDirAtt As System.Windows.Forms.Button
    Friend WithEvents TxtNamAtt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG30Ctto As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtG30Mon1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG30Mon2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnUpd As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
