<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge2001a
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtFilGrup = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtFilServ = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtFilTran = New System.Windows.Forms.TextBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.DgG20 = New System.Windows.Forms.DataGridView()
        Me.G20Grup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Serv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Tran = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20MinP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Mont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG20Grup = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG20Serv = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG20Tran = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG20MinP = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtG20Mont = New System.Windows.Forms.TextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(736, 44)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Transactions by Appointments: Add / Delete"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Group:"
        '
        'TxtFilGrup
        '
        Me.TxtFilGrup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFilGrup.MaxLength = 4
        Me.TxtFilGrup.Location = New System.Drawing.Point(86, 62)
        Me.TxtFilGrup.Name = "TxtFilGrup"
        Me.TxtFilGrup.Size = New System.Drawing.Size(80, 24)
        Me.TxtFilGrup.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(180, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Service:"
        '
        'TxtFilServ
        '
        Me.TxtFilServ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFilServ.MaxLength = 30
        Me.TxtFilServ.Location = New System.Drawing.Point(254, 62)
        Me.TxtFilServ.Name = "TxtFilServ"
        Me.TxtFilServ.Size = New System.Drawing.Size(160, 24)
        Me.TxtFilServ.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(428, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Transaction:"
        '
        'TxtFilTran
        '
        Me.TxtFilTran.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFilTran.MaxLength = 10
        Me.TxtFilTran.Location = New System.Drawing.Point(532, 62)
        Me.TxtFilTran.Name = "TxtFilTran"
        Me.TxtFilTran.Size = New System.Drawing.Size(100, 24)
        Me.TxtFilTran.TabIndex = 6
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.Location = New System.Drawing.Point(646, 59)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(102, 30)
        Me.BtnRefresh.TabIndex = 7
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'DgG20
        '
        Me.DgG20.AllowUserToAddRows = False
        Me.DgG20.AllowUserToDeleteRows = False
        Me.DgG20.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG20.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G20Grup, Me.G20Serv, Me.G20Tran, Me.G20MinP, Me.G20Mont})
        Me.DgG20.ReadOnly = True
        Me.DgG20.RowHeadersVisible = False
        Me.DgG20.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG20.Location = New System.Drawing.Point(12, 95)
        Me.DgG20.Name = "DgG20"
        Me.DgG20.Size = New System.Drawing.Size(736, 330)
        Me.DgG20.TabIndex = 8
        '
        'G20Grup
        '
        Me.G20Grup.DataPropertyName = "G20Grup"
        Me.G20Grup.HeaderText = "Group"
        Me.G20Grup.Name = "G20Grup"
        Me.G20Grup.Width = 80
        '
        'G20Serv
        '
        Me.G20Serv.DataPropertyName = "G20Serv"
        Me.G20Serv.HeaderText = "Service"
        Me.G20Serv.Name = "G20Serv"
        Me.G20Serv.Width = 250
        '
        'G20Tran
        '
        Me.G20Tran.DataPropertyName = "G20Tran"
        Me.G20Tran.HeaderText = "Transaction"
        Me.G20Tran.Name = "G20Tran"
        Me.G20Tran.Width = 120
        '
        'G20MinP
        '
        Me.G20MinP.DataPropertyName = "G20MinP"
        Me.G20MinP.HeaderText = "Minutes"
        Me.G20MinP.Name = "G20MinP"
        Me.G20MinP.Width = 90
        '
        'G20Mont
        '
        Me.G20Mont.DataPropertyName = "G20Mont"
        Me.G20Mont.DefaultCellStyle.Format = "N2"
        Me.G20Mont.HeaderText = "Amount"
        Me.G20Mont.Name = "G20Mont"
        Me.G20Mont.Width = 110
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 430)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(200, 24)
        Me.LblCanReg.TabIndex = 9
        Me.LblCanReg.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(12, 460)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Group:"
        '
        'TxtG20Grup
        '
        Me.TxtG20Grup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG20Grup.MaxLength = 4
        Me.TxtG20Grup.Location = New System.Drawing.Point(86, 460)
        Me.TxtG20Grup.Name = "TxtG20Grup"
        Me.TxtG20Grup.Size = New System.Drawing.Size(80, 24)
        Me.TxtG20Grup.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(180, 460)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Service:"
        '
        'TxtG20Serv
        '
        Me.TxtG20Serv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG20Serv.MaxLength = 30
        Me.TxtG20Serv.Location = New System.Drawing.Point(254, 460)
        Me.TxtG20Serv.Name = "TxtG20Serv"
        Me.TxtG20Serv.Size = New System.Drawing.Size(160, 24)
        Me.TxtG20Serv.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(428, 460)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 24)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Transaction:"
        '
        'TxtG20Tran
        '
        Me.TxtG20Tran.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG20Tran.MaxLength = 10
        Me.TxtG20Tran.Location = New System.Drawing.Point(532, 460)
        Me.TxtG20Tran.Name = "TxtG20Tran"
        Me.TxtG20Tran.Size = New System.Drawing.Size(100, 24)
        Me.TxtG20Tran.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 490)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Minutes:"
        '
        'TxtG20MinP
        '
        Me.TxtG20MinP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG20MinP.MaxLength = 4
        Me.TxtG20MinP.Location = New System.Drawing.Point(86, 490)
        Me.TxtG20MinP.Name = "TxtG20MinP"
        Me.TxtG20MinP.Size = New System.Drawing.Size(80, 24)
        Me.TxtG20MinP.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(180, 490)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 24)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Amount:"
        '
        'TxtG20Mont
        '
        Me.TxtG20Mont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG20Mont.MaxLength = 12
        Me.TxtG20Mont.Location = New System.Drawing.Point(254, 490)
        Me.TxtG20Mont.Name = "TxtG20Mont"
        Me.TxtG20Mont.Size = New System.Drawing.Size(120, 24)
        Me.TxtG20Mont.TabIndex = 19
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Location = New System.Drawing.Point(12, 525)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(140, 30)
        Me.BtnAdd.TabIndex = 20
        Me.BtnAdd.Text = "ADD"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Location = New System.Drawing.Point(166, 525)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(140, 30)
        Me.BtnDel.TabIndex = 21
        Me.BtnDel.Text = "DELETE"
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(608, 525)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(140, 30)
        Me.BtnSalir.TabIndex = 22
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 570)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(736, 24)
        Me.TxtMsg.TabIndex = 23
        '
        'Ge2001a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(760, 640)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.TxtG20Mont)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtG20MinP)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtG20Tran)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtG20Serv)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG20Grup)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgG20)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.TxtFilTran)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtFilServ)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtFilGrup)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge2001a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge2001a"
        CType(Me.DgG20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtFilGrup As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtFilServ As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtFilTran As System.Windows.Forms.TextBox
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents DgG20 As System.Windows.Forms.DataGridView
    Friend WithEvents G20Grup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Serv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Tran As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20MinP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Mont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG20Grup As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG20Serv As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG20Tran As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG20MinP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtG20Mont As System.Windows.Forms.TextBox
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
