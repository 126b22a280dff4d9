<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901e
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
        Me.TxtApp = New System.Windows.Forms.TextBox()
        Me.DgCus = New System.Windows.Forms.DataGridView()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tex0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtHoraHH = New System.Windows.Forms.TextBox()
        Me.TxtHoraMM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG19Min2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG19Min2a = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG19Min3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG19Tex2 = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnIns19 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgCus, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTitulo.Text = "End of the Service"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Appointment:"
        '
        'TxtApp
        '
        Me.TxtApp.BackColor = System.Drawing.SystemColors.Info
        Me.TxtApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtApp.ReadOnly = True
        Me.TxtApp.Location = New System.Drawing.Point(166, 50)
        Me.TxtApp.Name = "TxtApp"
        Me.TxtApp.Size = New System.Drawing.Size(682, 24)
        Me.TxtApp.TabIndex = 2
        '
        'DgCus
        '
        Me.DgCus.AllowUserToAddRows = False
        Me.DgCus.AllowUserToDeleteRows = False
        Me.DgCus.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgCus.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCus.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Cus, Me.G11NamCus, Me.G19Tim2, Me.G19Tim3, Me.G19Tex0})
        Me.DgCus.ReadOnly = True
        Me.DgCus.RowHeadersVisible = False
        Me.DgCus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgCus.Location = New System.Drawing.Point(12, 80)
        Me.DgCus.Name = "DgCus"
        Me.DgCus.Size = New System.Drawing.Size(836, 150)
        Me.DgCus.TabIndex = 3
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        Me.G19Cus.HeaderText = "Customer"
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.Width = 80
        '
        'G11NamCus
        '
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "Name"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.Width = 250
        '
        'G19Tim2
        '
        Me.G19Tim2.DataPropertyName = "G19Tim2"
        Me.G19Tim2.HeaderText = "Arrival"
        Me.G19Tim2.Name = "G19Tim2"
        Me.G19Tim2.Width = 70
        '
        'G19Tim3
        '
        Me.G19Tim3.DataPropertyName = "G19Tim3"
        Me.G19Tim3.HeaderText = "Start"
        Me.G19Tim3.Name = "G19Tim3"
        Me.G19Tim3.Width = 70
        '
        'G19Tex0
        '
        Me.G19Tex0.DataPropertyName = "G19Tex0"
        Me.G19Tex0.HeaderText = "Status"
        Me.G19Tex0.Name = "G19Tex0"
        Me.G19Tex0.Width = 150
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Service End:"
        '
        'TxtHoraHH
        '
        Me.TxtHoraHH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHoraHH.MaxLength = 2
        Me.TxtHoraHH.Location = New System.Drawing.Point(166, 240)
        Me.TxtHoraHH.Name = "TxtHoraHH"
        Me.TxtHoraHH.Size = New System.Drawing.Size(40, 24)
        Me.TxtHoraHH.TabIndex = 5
        '
        'TxtHoraMM
        '
        Me.TxtHoraMM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHoraMM.MaxLength = 2
        Me.TxtHoraMM.Location = New System.Drawing.Point(210, 240)
        Me.TxtHoraMM.Name = "TxtHoraMM"
        Me.TxtHoraMM.Size = New System.Drawing.Size(40, 24)
        Me.TxtHoraMM.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(12, 270)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Min. in Service:"
        '
        'TxtG19Min2
        '
        Me.TxtG19Min2.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min2.ReadOnly = True
        Me.TxtG19Min2.Location = New System.Drawing.Point(166, 270)
        Me.TxtG19Min2.Name = "TxtG19Min2"
        Me.TxtG19Min2.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min2.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(280, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Additional Min.:"
        '
        'TxtG19Min2a
        '
        Me.TxtG19Min2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min2a.MaxLength = 4
        Me.TxtG19Min2a.Location = New System.Drawing.Point(434, 270)
        Me.TxtG19Min2a.Name = "TxtG19Min2a"
        Me.TxtG19Min2a.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min2a.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(548, 270)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Min. to Invoice:"
        '
        'TxtG19Min3
        '
        Me.TxtG19Min3.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min3.ReadOnly = True
        Me.TxtG19Min3.Location = New System.Drawing.Point(702, 270)
        Me.TxtG19Min3.Name = "TxtG19Min3"
        Me.TxtG19Min3.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min3.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Remarks:"
        '
        'TxtG19Tex2
        '
        Me.TxtG19Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex2.MaxLength = 100
        Me.TxtG19Tex2.Location = New System.Drawing.Point(166, 300)
        Me.TxtG19Tex2.Name = "TxtG19Tex2"
        Me.TxtG19Tex2.Size = New System.Drawing.Size(682, 24)
        Me.TxtG19Tex2.TabIndex = 14
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.Location = New System.Drawing.Point(378, 340)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(150, 30)
        Me.BtnEnter.TabIndex = 15
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnIns19
        '
        Me.BtnIns19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnIns19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns19.Location = New System.Drawing.Point(538, 340)
        Me.BtnIns19.Name = "BtnIns19"
        Me.BtnIns19.Size = New System.Drawing.Size(150, 30)
        Me.BtnIns19.TabIndex = 16
        Me.BtnIns19.Text = "END SERVICE"
        Me.BtnIns19.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(698, 340)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 17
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 420)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(836, 24)
        Me.TxtMsg.TabIndex = 18
        '
        'Ge1901e
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(860, 500)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnIns19)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtG19Tex2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtG19Min3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtG19Min2a)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG19Min2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtHoraMM)
        Me.Controls.Add(Me.TxtHoraHH)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DgCus)
        Me.Controls.Add(Me.TxtApp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1901e"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901e"
        CType(Me.DgCus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtApp As System.Windows.Forms.TextBox
    Friend WithEvents DgCus As System.Windows.Forms.DataGridView
    Friend WithEvents G19Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tim3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G19Tex0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtHoraHH As System.Windows.Forms.TextBox
    Friend WithEvents TxtHoraMM As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min2a As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min3 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tex2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnIns19 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
