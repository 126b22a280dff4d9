<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901b2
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.TxtNamCus = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboStep = New System.Windows.Forms.ComboBox()
        Me.TxtG19Step = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG19Tim2HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim2MM = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG19Tim3HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim3MM = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG19Tim4HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim4MM = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG19Min2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtG19Min2a = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtG19Min3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtG19Tex2 = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnIns19 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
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
        Me.LblTitulo.Text = "Customer Status in the Appointment"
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
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Customer:"
        '
        'TxtCodCus
        '
        Me.TxtCodCus.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.ReadOnly = True
        Me.TxtCodCus.Location = New System.Drawing.Point(166, 80)
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.Size = New System.Drawing.Size(80, 24)
        Me.TxtCodCus.TabIndex = 4
        '
        'TxtNamCus
        '
        Me.TxtNamCus.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamCus.ReadOnly = True
        Me.TxtNamCus.Location = New System.Drawing.Point(250, 80)
        Me.TxtNamCus.Name = "TxtNamCus"
        Me.TxtNamCus.Size = New System.Drawing.Size(598, 24)
        Me.TxtNamCus.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Status:"
        '
        'ComboStep
        '
        Me.ComboStep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboStep.Location = New System.Drawing.Point(166, 110)
        Me.ComboStep.Name = "ComboStep"
        Me.ComboStep.Size = New System.Drawing.Size(300, 24)
        Me.ComboStep.TabIndex = 7
        '
        'TxtG19Step
        '
        Me.TxtG19Step.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Step.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Step.ReadOnly = True
        Me.TxtG19Step.Location = New System.Drawing.Point(470, 110)
        Me.TxtG19Step.Name = "TxtG19Step"
        Me.TxtG19Step.Size = New System.Drawing.Size(378, 24)
        Me.TxtG19Step.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(12, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 24)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Arrival Time:"
        '
        'TxtG19Tim2HH
        '
        Me.TxtG19Tim2HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim2HH.MaxLength = 2
        Me.TxtG19Tim2HH.Location = New System.Drawing.Point(166, 140)
        Me.TxtG19Tim2HH.Name = "TxtG19Tim2HH"
        Me.TxtG19Tim2HH.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim2HH.TabIndex = 10
        '
        'TxtG19Tim2MM
        '
        Me.TxtG19Tim2MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim2MM.MaxLength = 2
        Me.TxtG19Tim2MM.Location = New System.Drawing.Point(210, 140)
        Me.TxtG19Tim2MM.Name = "TxtG19Tim2MM"
        Me.TxtG19Tim2MM.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim2MM.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(280, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Service Start:"
        '
        'TxtG19Tim3HH
        '
        Me.TxtG19Tim3HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim3HH.MaxLength = 2
        Me.TxtG19Tim3HH.Location = New System.Drawing.Point(434, 140)
        Me.TxtG19Tim3HH.Name = "TxtG19Tim3HH"
        Me.TxtG19Tim3HH.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim3HH.TabIndex = 13
        '
        'TxtG19Tim3MM
        '
        Me.TxtG19Tim3MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim3MM.MaxLength = 2
        Me.TxtG19Tim3MM.Location = New System.Drawing.Point(478, 140)
        Me.TxtG19Tim3MM.Name = "TxtG19Tim3MM"
        Me.TxtG19Tim3MM.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim3MM.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(548, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 24)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Service End:"
        '
        'TxtG19Tim4HH
        '
        Me.TxtG19Tim4HH.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim4HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim4HH.ReadOnly = True
        Me.TxtG19Tim4HH.Location = New System.Drawing.Point(702, 140)
        Me.TxtG19Tim4HH.Name = "TxtG19Tim4HH"
        Me.TxtG19Tim4HH.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim4HH.TabIndex = 16
        '
        'TxtG19Tim4MM
        '
        Me.TxtG19Tim4MM.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim4MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim4MM.ReadOnly = True
        Me.TxtG19Tim4MM.Location = New System.Drawing.Point(746, 140)
        Me.TxtG19Tim4MM.Name = "TxtG19Tim4MM"
        Me.TxtG19Tim4MM.Size = New System.Drawing.Size(40, 24)
        Me.TxtG19Tim4MM.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 24)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Min. in Service:"
        '
        'TxtG19Min2
        '
        Me.TxtG19Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min2.MaxLength = 4
        Me.TxtG19Min2.Location = New System.Drawing.Point(166, 170)
        Me.TxtG19Min2.Name = "TxtG19Min2"
        Me.TxtG19Min2.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min2.TabIndex = 19
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(280, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 24)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Additional Min.:"
        '
        'TxtG19Min2a
        '
        Me.TxtG19Min2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min2a.MaxLength = 4
        Me.TxtG19Min2a.Location = New System.Drawing.Point(434, 170)
        Me.TxtG19Min2a.Name = "TxtG19Min2a"
        Me.TxtG19Min2a.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min2a.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(548, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 24)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Min. to Invoice:"
        '
        'TxtG19Min3
        '
        Me.TxtG19Min3.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min3.ReadOnly = True
        Me.TxtG19Min3.Location = New System.Drawing.Point(702, 170)
        Me.TxtG19Min3.Name = "TxtG19Min3"
        Me.TxtG19Min3.Size = New System.Drawing.Size(84, 24)
        Me.TxtG19Min3.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(12, 200)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 24)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Remarks:"
        '
        'TxtG19Tex2
        '
        Me.TxtG19Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex2.MaxLength = 100
        Me.TxtG19Tex2.Location = New System.Drawing.Point(166, 200)
        Me.TxtG19Tex2.Name = "TxtG19Tex2"
        Me.TxtG19Tex2.Size = New System.Drawing.Size(682, 24)
        Me.TxtG19Tex2.TabIndex = 25
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.Location = New System.Drawing.Point(378, 250)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(150, 30)
        Me.BtnEnter.TabIndex = 26
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnIns19
        '
        Me.BtnIns19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnIns19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns19.Location = New System.Drawing.Point(538, 250)
        Me.BtnIns19.Name = "BtnIns19"
        Me.BtnIns19.Size = New System.Drawing.Size(150, 30)
        Me.BtnIns19.TabIndex = 27
        Me.BtnIns19.Text = "UPDATE"
        Me.BtnIns19.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(698, 250)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 28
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 320)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(836, 24)
        Me.TxtMsg.TabIndex = 29
        '
        'Ge1901b2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(860, 400)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnIns19)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtG19Tex2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtG19Min3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtG19Min2a)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtG19Min2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtG19Tim4MM)
        Me.Controls.Add(Me.TxtG19Tim4HH)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtG19Tim3MM)
        Me.Controls.Add(Me.TxtG19Tim3HH)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG19Tim2MM)
        Me.Controls.Add(Me.TxtG19Tim2HH)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG19Step)
        Me.Controls.Add(Me.ComboStep)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtNamCus)
        Me.Controls.Add(Me.TxtCodCus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtApp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1901b2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901b2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtApp As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents TxtNamCus As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboStep As System.Windows.Forms.ComboBox
    Friend WithEvents TxtG19Step As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim2HH As System.Windows.Forms.TextBox
    Friend WithEvents TxtG19Tim2MM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim3HH As System.Windows.Forms.TextBox
    Friend WithEvents TxtG19Tim3MM As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tim4HH As System.Windows.Forms.TextBox
    Friend WithEvents TxtG19Tim4MM As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min2a As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Min3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtG19Tex2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnIns19 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
