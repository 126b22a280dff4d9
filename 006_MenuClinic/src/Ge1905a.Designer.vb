<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1905a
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
        Me.TxtG19Ide = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG19Date = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtG19Tim1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG19Min1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtNamAtt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG19StepG = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG19Tipo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtG19Lugar = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtG19Tex1 = New System.Windows.Forms.TextBox()
        Me.DgG19Cus = New System.Windows.Forms.DataGridView()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Step = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Fact = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgG19Att = New System.Windows.Forms.DataGridView()
        Me.G19AttSeq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Att = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19PagoC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG19Cus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG19Att, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(936, 30)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Appointment Detail"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Id:"
        '
        'TxtG19Ide
        '
        Me.TxtG19Ide.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Ide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Ide.ReadOnly = True
        Me.TxtG19Ide.Location = New System.Drawing.Point(106, 50)
        Me.TxtG19Ide.Name = "TxtG19Ide"
        Me.TxtG19Ide.Size = New System.Drawing.Size(100, 24)
        Me.TxtG19Ide.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(220, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Date:"
        '
        'TxtG19Date
        '
        Me.TxtG19Date.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Date.ReadOnly = True
        Me.TxtG19Date.Location = New System.Drawing.Point(294, 50)
        Me.TxtG19Date.Name = "TxtG19Date"
        Me.TxtG19Date.Size = New System.Drawing.Size(150, 24)
        Me.TxtG19Date.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(458, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Time:"
        '
        'TxtG19Tim1
        '
        Me.TxtG19Tim1.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim1.ReadOnly = True
        Me.TxtG19Tim1.Location = New System.Drawing.Point(532, 50)
        Me.TxtG19Tim1.Name = "TxtG19Tim1"
        Me.TxtG19Tim1.Size = New System.Drawing.Size(130, 24)
        Me.TxtG19Tim1.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(676, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Minutes:"
        '
        'TxtG19Min1
        '
        Me.TxtG19Min1.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min1.ReadOnly = True
        Me.TxtG19Min1.Location = New System.Drawing.Point(770, 50)
        Me.TxtG19Min1.Name = "TxtG19Min1"
        Me.TxtG19Min1.Size = New System.Drawing.Size(80, 24)
        Me.TxtG19Min1.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Attendant:"
        '
        'TxtNamAtt
        '
        Me.TxtNamAtt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamAtt.ReadOnly = True
        Me.TxtNamAtt.Location = New System.Drawing.Point(106, 80)
        Me.TxtNamAtt.Name = "TxtNamAtt"
        Me.TxtNamAtt.Size = New System.Drawing.Size(338, 24)
        Me.TxtNamAtt.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(458, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Status:"
        '
        'TxtG19StepG
        '
        Me.TxtG19StepG.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19StepG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19StepG.ReadOnly = True
        Me.TxtG19StepG.Location = New System.Drawing.Point(532, 80)
        Me.TxtG19StepG.Name = "TxtG19StepG"
        Me.TxtG19StepG.Size = New System.Drawing.Size(318, 24)
        Me.TxtG19StepG.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Service:"
        '
        'TxtG19Tipo
        '
        Me.TxtG19Tipo.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tipo.ReadOnly = True
        Me.TxtG19Tipo.Location = New System.Drawing.Point(106, 110)
        Me.TxtG19Tipo.Name = "TxtG19Tipo"
        Me.TxtG19Tipo.Size = New System.Drawing.Size(338, 24)
        Me.TxtG19Tipo.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(458, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 24)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Place:"
        '
        'TxtG19Lugar
        '
        Me.TxtG19Lugar.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Lugar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Lugar.ReadOnly = True
        Me.TxtG19Lugar.Location = New System.Drawing.Point(532, 110)
        Me.TxtG19Lugar.Name = "TxtG19Lugar"
        Me.TxtG19Lugar.Size = New System.Drawing.Size(318, 24)
        Me.TxtG19Lugar.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(12, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Notes:"
        '
        'TxtG19Tex1
        '
        Me.TxtG19Tex1.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex1.ReadOnly = True
        Me.TxtG19Tex1.Location = New System.Drawing.Point(106, 140)
        Me.TxtG19Tex1.Name = "TxtG19Tex1"
        Me.TxtG19Tex1.Size = New System.Drawing.Size(744, 24)
        Me.TxtG19Tex1.TabIndex = 18
        '
        'DgG19Cus
        '
        Me.DgG19Cus.AllowUserToAddRows = False
        Me.DgG19Cus.AllowUserToDeleteRows = False
        Me.DgG19Cus.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG19Cus.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19Cus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19Cus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Cus, Me.G11NamCus, Me.G19Tim2, Me.G19Tim3, Me.G19Tim4, Me.G19Min2, Me.G19Min3, Me.G19Step, Me.G19Tex0, Me.G19Fact, Me.G19Tex2})
        Me.DgG19Cus.ReadOnly = True
        Me.DgG19Cus.RowHeadersVisible = False
        Me.DgG19Cus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG19Cus.Location = New System.Drawing.Point(12, 175)
        Me.DgG19Cus.Name = "DgG19Cus"
        Me.DgG19Cus.Size = New System.Drawing.Size(936, 200)
        Me.DgG19Cus.TabIndex = 19
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Customer"
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.Width = 70
        '
        'G11NamCus
        '
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.Width = 200
        '
        'G19Tim2
        '
        Me.G19Tim2.DataPropertyName = "G19Tim2"
        Me.G19Tim2.HeaderText = "Arrival"
        Me.G19Tim2.Name = "G19Tim2"
        Me.G19Tim2.Width = 60
        '
        'G19Tim3
        '
        Me.G19Tim3.DataPropertyName = "G19Tim3"
        Me.G19Tim3.HeaderText = "Start"
        Me.G19Tim3.Name = "G19Tim3"
        Me.G19Tim3.Width = 60
        '
        'G19Tim4
        '
        Me.G19Tim4.DataPropertyName = "G19Tim4"
        Me.G19Tim4.HeaderText = "End"
        Me.G19Tim4.Name = "G19Tim4"
        Me.G19Tim4.Width = 60
        '
        'G19Min2
        '
        Me.G19Min2.DataPropertyName = "G19Min2"
        Me.G19Min2.HeaderText = "Min.Serv"
        Me.G19Min2.Name = "G19Min2"
        Me.G19Min2.Width = 60
        '
        'G19Min3
        '
        Me.G19Min3.DataPropertyName = "G19Min3"
        Me.G19Min3.HeaderText = "Min.Inv"
        Me.G19Min3.Name = "G19Min3"
        Me.G19Min3.Width = 60
        '
        'G19Step
        '
        Me.G19Step.DataPropertyName = "G19Step"
        Me.G19Step.HeaderText = "Step"
        Me.G19Step.Name = "G19Step"
        Me.G19Step.Width = 45
        '
        'G19Tex0
        '
        Me.G19Tex0.DataPropertyName = "G19Tex0"
        Me.G19Tex0.HeaderText = "Status"
        Me.G19Tex0.Name = "G19Tex0"
        Me.G19Tex0.Width = 110
        '
        'G19Fact
        '
        Me.G19Fact.DataPropertyName = "G19Fact"
        Me.G19Fact.HeaderText = "Invoice"
        Me.G19Fact.Name = "G19Fact"
        Me.G19Fact.Width = 70
        '
        'G19Tex2
        '
        Me.G19Tex2.DataPropertyName = "G19Tex2"
        Me.G19Tex2.HeaderText = "Remarks"
        Me.G19Tex2.Name = "G19Tex2"
        Me.G19Tex2.Width = 180
        '
        'DgG19Att
        '
        Me.DgG19Att.AllowUserToAddRows = False
        Me.DgG19Att.AllowUserToDeleteRows = False
        Me.DgG19Att.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG19Att.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19Att.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19Att.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19AttSeq, Me.G19Att, Me.G11NamAtt, Me.G19PagoC})
        Me.DgG19Att.ReadOnly = True
        Me.DgG19Att.RowHeadersVisible = False
        Me.DgG19Att.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG19Att.Location = New System.Drawing.Point(12, 385)
        Me.DgG19Att.Name = "DgG19Att"
        Me.DgG19Att.Size = New System.Drawing.Size(600, 150)
        Me.DgG19Att.TabIndex = 20
        '
        'G19AttSeq
        '
        Me.G19AttSeq.DataPropertyName = "G19AttSeq"
        Me.G19AttSeq.HeaderText = "Seq"
        Me.G19AttSeq.Name = "G19AttSeq"
        Me.G19AttSeq.Width = 50
        '
        'G19Att
        '
        Me.G19Att.DataPropertyName = "G19Att"
        Me.G19Att.HeaderText = "Attendant"
        Me.G19Att.Name = "G19Att"
        Me.G19Att.Width = 80
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        Me.G11NamAtt.HeaderText = "Name"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.Width = 300
        '
        'G19PagoC
        '
        Me.G19PagoC.DataPropertyName = "G19PagoC"
        Me.G19PagoC.HeaderText = "PayRoll"
        Me.G19PagoC.Name = "G19PagoC"
        Me.G19PagoC.Width = 80
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(630, 385)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(318, 24)
        Me.LblCanReg.TabIndex = 21
        Me.LblCanReg.Text = ""
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.Maroon
        Me.BtnEliminar.Location = New System.Drawing.Point(630, 460)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(150, 30)
        Me.BtnEliminar.TabIndex = 22
        Me.BtnEliminar.Text = "DELETE"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(798, 460)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 23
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 550)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(936, 24)
        Me.TxtMsg.TabIndex = 24
        '
        'Ge1905a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(960, 620)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgG19Att)
        Me.Controls.Add(Me.DgG19Cus)
        Me.Controls.Add(Me.TxtG19Tex1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtG19Lugar)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtG19Tipo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtG19StepG)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtNamAtt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG19Min1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG19Tim1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtG19Date)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtG19Ide)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1905a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1905a"
        CType(Me.DgG19Cus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG19Att, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Ide As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Date As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtNamAtt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG19StepG As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tipo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Lugar As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tex1 As System.Windows.Forms.TextBox
    Friend WithEvents DgG19Cus As System.Windows.Forms.DataGridView
    Friend WithEvents G19Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Step As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Fact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgG19Att As System.Windows.Forms.DataGridView
    Friend WithEvents G19AttSeq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Att As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19PagoC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
