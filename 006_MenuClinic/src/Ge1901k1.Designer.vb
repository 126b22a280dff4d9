<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901k1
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
        Me.TxtCodAtt = New System.Windows.Forms.TextBox()
        Me.TxtNamAtt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTPDate = New System.Windows.Forms.DateTimePicker()
        Me.LblDia = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtTim1HH = New System.Windows.Forms.TextBox()
        Me.TxtTim1MM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtTim1EHH = New System.Windows.Forms.TextBox()
        Me.TxtTim1EMM = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtMinutos = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG19Tex1 = New System.Windows.Forms.TextBox()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1E = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Min1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0G = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Lugar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnIns19 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(836, 30)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Attendant Time Unavailable"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Attendant:"
        '
        'TxtCodAtt
        '
        Me.TxtCodAtt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCodAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAtt.ReadOnly = True
        Me.TxtCodAtt.Location = New System.Drawing.Point(136, 50)
        Me.TxtCodAtt.Name = "TxtCodAtt"
        Me.TxtCodAtt.Size = New System.Drawing.Size(80, 24)
        Me.TxtCodAtt.TabIndex = 2
        '
        'TxtNamAtt
        '
        Me.TxtNamAtt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamAtt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamAtt.ReadOnly = True
        Me.TxtNamAtt.Location = New System.Drawing.Point(220, 50)
        Me.TxtNamAtt.Name = "TxtNamAtt"
        Me.TxtNamAtt.Size = New System.Drawing.Size(400, 24)
        Me.TxtNamAtt.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Date:"
        '
        'DTPDate
        '
        Me.DTPDate.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDate.Location = New System.Drawing.Point(136, 80)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(160, 24)
        Me.DTPDate.TabIndex = 5
        '
        'LblDia
        '
        Me.LblDia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDia.Location = New System.Drawing.Point(302, 80)
        Me.LblDia.Name = "LblDia"
        Me.LblDia.Size = New System.Drawing.Size(50, 24)
        Me.LblDia.TabIndex = 6
        Me.LblDia.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "From:"
        '
        'TxtTim1HH
        '
        Me.TxtTim1HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTim1HH.MaxLength = 2
        Me.TxtTim1HH.Location = New System.Drawing.Point(136, 110)
        Me.TxtTim1HH.Name = "TxtTim1HH"
        Me.TxtTim1HH.Size = New System.Drawing.Size(40, 24)
        Me.TxtTim1HH.TabIndex = 8
        '
        'TxtTim1MM
        '
        Me.TxtTim1MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTim1MM.MaxLength = 2
        Me.TxtTim1MM.Location = New System.Drawing.Point(180, 110)
        Me.TxtTim1MM.Name = "TxtTim1MM"
        Me.TxtTim1MM.Size = New System.Drawing.Size(40, 24)
        Me.TxtTim1MM.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(240, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "To:"
        '
        'TxtTim1EHH
        '
        Me.TxtTim1EHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTim1EHH.MaxLength = 2
        Me.TxtTim1EHH.Location = New System.Drawing.Point(304, 110)
        Me.TxtTim1EHH.Name = "TxtTim1EHH"
        Me.TxtTim1EHH.Size = New System.Drawing.Size(40, 24)
        Me.TxtTim1EHH.TabIndex = 11
        '
        'TxtTim1EMM
        '
        Me.TxtTim1EMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTim1EMM.MaxLength = 2
        Me.TxtTim1EMM.Location = New System.Drawing.Point(348, 110)
        Me.TxtTim1EMM.Name = "TxtTim1EMM"
        Me.TxtTim1EMM.Size = New System.Drawing.Size(40, 24)
        Me.TxtTim1EMM.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(408, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Minutes:"
        '
        'TxtMinutos
        '
        Me.TxtMinutos.BackColor = System.Drawing.SystemColors.Info
        Me.TxtMinutos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMinutos.ReadOnly = True
        Me.TxtMinutos.Location = New System.Drawing.Point(502, 110)
        Me.TxtMinutos.Name = "TxtMinutos"
        Me.TxtMinutos.Size = New System.Drawing.Size(60, 24)
        Me.TxtMinutos.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(12, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 24)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Cause:"
        '
        'TxtG19Tex1
        '
        Me.TxtG19Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex1.MaxLength = 100
        Me.TxtG19Tex1.Location = New System.Drawing.Point(136, 140)
        Me.TxtG19Tex1.Name = "TxtG19Tex1"
        Me.TxtG19Tex1.Size = New System.Drawing.Size(712, 24)
        Me.TxtG19Tex1.TabIndex = 16
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        Me.DgG19.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Date, Me.G19Tim1, Me.G19Tim1E, Me.G19Min1, Me.G19Tex0G, Me.G19Tex1, Me.G19Lugar, Me.BtnDel})
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersVisible = False
        Me.DgG19.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG19.Location = New System.Drawing.Point(12, 175)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.Size = New System.Drawing.Size(836, 250)
        Me.DgG19.TabIndex = 17
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        Me.G19Date.HeaderText = "Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.Width = 90
        '
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        Me.G19Tim1.HeaderText = "From"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.Width = 60
        '
        'G19Tim1E
        '
        Me.G19Tim1E.DataPropertyName = "G19Tim1E"
        Me.G19Tim1E.HeaderText = "To"
        Me.G19Tim1E.Name = "G19Tim1E"
        Me.G19Tim1E.Width = 60
        '
        'G19Min1
        '
        Me.G19Min1.DataPropertyName = "G19Min1"
        Me.G19Min1.HeaderText = "Min."
        Me.G19Min1.Name = "G19Min1"
        Me.G19Min1.Width = 50
        '
        'G19Tex0G
        '
        Me.G19Tex0G.DataPropertyName = "G19Tex0G"
        Me.G19Tex0G.HeaderText = "Status"
        Me.G19Tex0G.Name = "G19Tex0G"
        Me.G19Tex0G.Width = 120
        '
        'G19Tex1
        '
        Me.G19Tex1.DataPropertyName = "G19Tex1"
        Me.G19Tex1.HeaderText = "Cause"
        Me.G19Tex1.Name = "G19Tex1"
        Me.G19Tex1.Width = 250
        '
        'G19Lugar
        '
        Me.G19Lugar.DataPropertyName = "G19Lugar"
        Me.G19Lugar.HeaderText = "Clash"
        Me.G19Lugar.Name = "G19Lugar"
        Me.G19Lugar.Width = 70
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = "Del"
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Text = "Del"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 435)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(200, 24)
        Me.LblCanReg.TabIndex = 18
        Me.LblCanReg.Text = ""
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.Location = New System.Drawing.Point(378, 435)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(150, 30)
        Me.BtnEnter.TabIndex = 19
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnIns19
        '
        Me.BtnIns19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnIns19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns19.Location = New System.Drawing.Point(538, 435)
        Me.BtnIns19.Name = "BtnIns19"
        Me.BtnIns19.Size = New System.Drawing.Size(150, 30)
        Me.BtnIns19.TabIndex = 20
        Me.BtnIns19.Text = "ADD"
        Me.BtnIns19.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(698, 435)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 21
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 490)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(836, 24)
        Me.TxtMsg.TabIndex = 22
        '
        'Ge1901k1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(860, 560)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnIns19)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgG19)
        Me.Controls.Add(Me.TxtG19Tex1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtMinutos)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtTim1EMM)
        Me.Controls.Add(Me.TxtTim1EHH)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtTim1MM)
        Me.Controls.Add(Me.TxtTim1HH)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblDia)
        Me.Controls.Add(Me.DTPDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNamAtt)
        Me.Controls.Add(Me.TxtCodAtt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1901k1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901k1"
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCodAtt As System.Windows.Forms.TextBox
    Friend WithEvents TxtNamAtt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DTPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblDia As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtTim1HH As System.Windows.Forms.TextBox
    Friend WithEvents TxtTim1MM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtTim1EHH As System.Windows.Forms.TextBox
    Friend WithEvents TxtTim1EMM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtMinutos As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tex1 As System.Windows.Forms.TextBox
    Friend WithEvents DgG19 As System.Windows.Forms.DataGridView
    Friend WithEvents G19Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1E As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Min1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0G As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Lugar As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnIns19 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
