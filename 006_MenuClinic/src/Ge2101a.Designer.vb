<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge2101a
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblG19 = New System.Windows.Forms.Label()
        Me.DgG20 = New System.Windows.Forms.DataGridView()
        Me.G10sSoc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Grup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Serv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Tran = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20MinP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G20Mont = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtG22Pag = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG22Gru = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtG22Trn = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG22Min = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG22Mon = New System.Windows.Forms.TextBox()
        Me.BtnCalcular = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG21Mon = New System.Windows.Forms.TextBox()
        Me.DgG22 = New System.Windows.Forms.DataGridView()
        Me.G22Pag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamPag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Gru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Min = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Rat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G22Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        CType(Me.DgG20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(776, 40)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Rate per Service"
        '
        'LblG19
        '
        Me.LblG19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblG19.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblG19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblG19.Location = New System.Drawing.Point(12, 55)
        Me.LblG19.Name = "LblG19"
        Me.LblG19.Size = New System.Drawing.Size(776, 40)
        Me.LblG19.TabIndex = 1
        Me.LblG19.Text = ""
        '
        'DgG20
        '
        Me.DgG20.AllowUserToAddRows = False
        Me.DgG20.AllowUserToDeleteRows = False
        Me.DgG20.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG20.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G10sSoc, Me.G20Grup, Me.G20Serv, Me.G20Tran, Me.G20MinP, Me.G20Mont})
        Me.DgG20.ReadOnly = True
        Me.DgG20.RowHeadersVisible = False
        Me.DgG20.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG20.Location = New System.Drawing.Point(12, 100)
        Me.DgG20.Name = "DgG20"
        Me.DgG20.Size = New System.Drawing.Size(776, 150)
        Me.DgG20.TabIndex = 2
        '
        'G10sSoc
        '
        Me.G10sSoc.DataPropertyName = "G10sSoc"
        Me.G10sSoc.HeaderText = "Payer"
        Me.G10sSoc.Name = "G10sSoc"
        Me.G10sSoc.Width = 90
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
        Me.G20Serv.Width = 150
        '
        'G20Tran
        '
        Me.G20Tran.DataPropertyName = "G20Tran"
        Me.G20Tran.HeaderText = "Transaction"
        Me.G20Tran.Name = "G20Tran"
        Me.G20Tran.Width = 150
        '
        'G20MinP
        '
        Me.G20MinP.DataPropertyName = "G20MinP"
        Me.G20MinP.HeaderText = "Min."
        Me.G20MinP.Name = "G20MinP"
        Me.G20MinP.Width = 80
        '
        'G20Mont
        '
        Me.G20Mont.DataPropertyName = "G20Mont"
        Me.G20Mont.HeaderText = "Amount"
        Me.G20Mont.Name = "G20Mont"
        Me.G20Mont.Width = 100
        Me.G20Mont.DefaultCellStyle.Format = "N2"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 260)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Payer:"
        '
        'TxtG22Pag
        '
        Me.TxtG22Pag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Pag.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG22Pag.ReadOnly = True
        Me.TxtG22Pag.Location = New System.Drawing.Point(95, 260)
        Me.TxtG22Pag.Name = "TxtG22Pag"
        Me.TxtG22Pag.Size = New System.Drawing.Size(70, 24)
        Me.TxtG22Pag.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(170, 260)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Group:"
        '
        'TxtG22Gru
        '
        Me.TxtG22Gru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Gru.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG22Gru.ReadOnly = True
        Me.TxtG22Gru.Location = New System.Drawing.Point(233, 260)
        Me.TxtG22Gru.Name = "TxtG22Gru"
        Me.TxtG22Gru.Size = New System.Drawing.Size(70, 24)
        Me.TxtG22Gru.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(308, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Trans.:"
        '
        'TxtG22Trn
        '
        Me.TxtG22Trn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Trn.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG22Trn.ReadOnly = True
        Me.TxtG22Trn.Location = New System.Drawing.Point(371, 260)
        Me.TxtG22Trn.Name = "TxtG22Trn"
        Me.TxtG22Trn.Size = New System.Drawing.Size(120, 24)
        Me.TxtG22Trn.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(496, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Min.:"
        '
        'TxtG22Min
        '
        Me.TxtG22Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Min.MaxLength = 5
        Me.TxtG22Min.Location = New System.Drawing.Point(559, 260)
        Me.TxtG22Min.Name = "TxtG22Min"
        Me.TxtG22Min.Size = New System.Drawing.Size(60, 24)
        Me.TxtG22Min.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(624, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 24)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Amount:"
        '
        'TxtG22Mon
        '
        Me.TxtG22Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG22Mon.MaxLength = 12
        Me.TxtG22Mon.Location = New System.Drawing.Point(687, 260)
        Me.TxtG22Mon.Name = "TxtG22Mon"
        Me.TxtG22Mon.Size = New System.Drawing.Size(100, 24)
        Me.TxtG22Mon.TabIndex = 12
        '
        'BtnCalcular
        '
        Me.BtnCalcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalcular.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnCalcular.UseVisualStyleBackColor = False
        Me.BtnCalcular.Location = New System.Drawing.Point(12, 290)
        Me.BtnCalcular.Name = "BtnCalcular"
        Me.BtnCalcular.Size = New System.Drawing.Size(120, 30)
        Me.BtnCalcular.TabIndex = 13
        Me.BtnCalcular.Text = "Calculate"
        '
        'BtnGrabar
        '
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnGrabar.UseVisualStyleBackColor = False
        Me.BtnGrabar.Location = New System.Drawing.Point(140, 290)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(120, 30)
        Me.BtnGrabar.TabIndex = 14
        Me.BtnGrabar.Text = "Save"
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEliminar.UseVisualStyleBackColor = False
        Me.BtnEliminar.Location = New System.Drawing.Point(268, 290)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(120, 30)
        Me.BtnEliminar.TabIndex = 15
        Me.BtnEliminar.Text = "Delete"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(520, 293)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Total Rate:"
        '
        'TxtG21Mon
        '
        Me.TxtG21Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG21Mon.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG21Mon.ReadOnly = True
        Me.TxtG21Mon.Location = New System.Drawing.Point(643, 293)
        Me.TxtG21Mon.Name = "TxtG21Mon"
        Me.TxtG21Mon.Size = New System.Drawing.Size(144, 24)
        Me.TxtG21Mon.TabIndex = 17
        '
        'DgG22
        '
        Me.DgG22.AllowUserToAddRows = False
        Me.DgG22.AllowUserToDeleteRows = False
        Me.DgG22.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG22.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG22.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G22Pag, Me.G11NamPag, Me.G22Gru, Me.G22Trn, Me.G22Min, Me.G22Mon, Me.G22Rat, Me.G22Fac})
        Me.DgG22.ReadOnly = True
        Me.DgG22.RowHeadersVisible = False
        Me.DgG22.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG22.Location = New System.Drawing.Point(12, 330)
        Me.DgG22.Name = "DgG22"
        Me.DgG22.Size = New System.Drawing.Size(776, 170)
        Me.DgG22.TabIndex = 18
        '
        'G22Pag
        '
        Me.G22Pag.DataPropertyName = "G22Pag"
        Me.G22Pag.HeaderText = "Pay.Code"
        Me.G22Pag.Name = "G22Pag"
        Me.G22Pag.Width = 80
        '
        'G11NamPag
        '
        Me.G11NamPag.DataPropertyName = "G11NamPag"
        Me.G11NamPag.HeaderText = "Payer Name"
        Me.G11NamPag.Name = "G11NamPag"
        Me.G11NamPag.Width = 200
        '
        'G22Gru
        '
        Me.G22Gru.DataPropertyName = "G22Gru"
        Me.G22Gru.HeaderText = "Group"
        Me.G22Gru.Name = "G22Gru"
        Me.G22Gru.Width = 60
        '
        'G22Trn
        '
        Me.G22Trn.DataPropertyName = "G22Trn"
        Me.G22Trn.HeaderText = "Transaction"
        Me.G22Trn.Name = "G22Trn"
        Me.G22Trn.Width = 110
        '
        'G22Min
        '
        Me.G22Min.DataPropertyName = "G22Min"
        Me.G22Min.HeaderText = "Min."
        Me.G22Min.Name = "G22Min"
        Me.G22Min.Width = 60
        '
        'G22Mon
        '
        Me.G22Mon.DataPropertyName = "G22Mon"
        Me.G22Mon.HeaderText = "Amount"
        Me.G22Mon.Name = "G22Mon"
        Me.G22Mon.Width = 90
        Me.G22Mon.DefaultCellStyle.Format = "N2"
        '
        'G22Rat
        '
        Me.G22Rat.DataPropertyName = "G22Rat"
        Me.G22Rat.HeaderText = "Rate %"
        Me.G22Rat.Name = "G22Rat"
        Me.G22Rat.Width = 70
        Me.G22Rat.DefaultCellStyle.Format = "N2"
        '
        'G22Fac
        '
        Me.G22Fac.DataPropertyName = "G22Fac"
        Me.G22Fac.HeaderText = "Invoice"
        Me.G22Fac.Name = "G22Fac"
        Me.G22Fac.Width = 80
        '
        'TxtMsg
        '
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Location = New System.Drawing.Point(12, 510)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(650, 30)
        Me.TxtMsg.TabIndex = 19
        '
        'BtnSalir
        '
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.UseVisualStyleBackColor = False
        Me.BtnSalir.Location = New System.Drawing.Point(668, 510)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 30)
        Me.BtnSalir.TabIndex = 20
        Me.BtnSalir.Text = "Exit"
        '
        'Ge2101a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.LblG19)
        Me.Controls.Add(Me.DgG20)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtG22Pag)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtG22Gru)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtG22Trn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG22Min)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG22Mon)
        Me.Controls.Add(Me.BtnCalcular)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtG21Mon)
        Me.Controls.Add(Me.DgG22)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "Ge2101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge2101a"
        CType(Me.DgG20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents LblG19 As System.Windows.Forms.Label
    Friend WithEvents DgG20 As System.Windows.Forms.DataGridView
    Friend WithEvents G10sSoc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Grup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Serv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Tran As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20MinP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G20Mont As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtG22Pag As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG22Gru As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtG22Trn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG22Min As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG22Mon As System.Windows.Forms.TextBox
    Friend WithEvents BtnCalcular As System.Windows.Forms.Button
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG21Mon As System.Windows.Forms.TextBox
    Friend WithEvents DgG22 As System.Windows.Forms.DataGridView
    Friend WithEvents G22Pag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamPag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Gru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Min As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Rat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G22Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
