<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1901b1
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
        Me.PanelG11 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtG19Step = New System.Windows.Forms.TextBox()
        Me.TxtG19Tex0 = New System.Windows.Forms.TextBox()
        Me.TxtG19Fact = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtG19Tex2 = New System.Windows.Forms.TextBox()
        Me.ComboStep = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtG19Tim4MM = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim4HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Min3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtG19Tim3MM = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim3HH = New System.Windows.Forms.TextBox()
        Me.TxtG19Min2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtG19Tim2MM = New System.Windows.Forms.TextBox()
        Me.TxtG19Tim2HH = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnIns19 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNamCus = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtCodCus = New System.Windows.Forms.TextBox()
        Me.PanelG11.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelG11
        '
        Me.PanelG11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PanelG11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelG11.Controls.Add(Me.Label7)
        Me.PanelG11.Controls.Add(Me.TxtMsg)
        Me.PanelG11.Controls.Add(Me.Label6)
        Me.PanelG11.Controls.Add(Me.Label3)
        Me.PanelG11.Controls.Add(Me.Label1)
        Me.PanelG11.Controls.Add(Me.TxtG19Step)
        Me.PanelG11.Controls.Add(Me.TxtG19Tex0)
        Me.PanelG11.Controls.Add(Me.TxtG19Fact)
        Me.PanelG11.Controls.Add(Me.Label21)
        Me.PanelG11.Controls.Add(Me.TxtG19Tex2)
        Me.PanelG11.Controls.Add(Me.ComboStep)
        Me.PanelG11.Controls.Add(Me.Label17)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim4MM)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim4HH)
        Me.PanelG11.Controls.Add(Me.TxtG19Min3)
        Me.PanelG11.Controls.Add(Me.Label19)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim3MM)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim3HH)
        Me.PanelG11.Controls.Add(Me.TxtG19Min2)
        Me.PanelG11.Controls.Add(Me.Label5)
        Me.PanelG11.Controls.Add(Me.Label9)
        Me.PanelG11.Controls.Add(Me.Label8)
        Me.PanelG11.Controls.Add(Me.Label12)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim2MM)
        Me.PanelG11.Controls.Add(Me.TxtG19Tim2HH)
        Me.PanelG11.Controls.Add(Me.BtnEnter)
        Me.PanelG11.Controls.Add(Me.BtnIns19)
        Me.PanelG11.Controls.Add(Me.BtnSalir)
        Me.PanelG11.Controls.Add(Me.Label4)
        Me.PanelG11.Controls.Add(Me.TxtNamCus)
        Me.PanelG11.Controls.Add(Me.LblTit)
        Me.PanelG11.Controls.Add(Me.TxtCodCus)
        Me.PanelG11.Location = New System.Drawing.Point(29, 17)
        Me.PanelG11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PanelG11.Name = "PanelG11"
        Me.PanelG11.Size = New System.Drawing.Size(923, 309)
        Me.PanelG11.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(17, 203)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 27)
        Me.Label7.TabIndex = 660
        Me.Label7.Text = "Final Status: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(21, 271)
        Me.TxtMsg.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(872, 26)
        Me.TxtMsg.TabIndex = 566
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 172)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(187, 27)
        Me.Label6.TabIndex = 659
        Me.Label6.Text = "Time For Invoice: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 142)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 27)
        Me.Label3.TabIndex = 658
        Me.Label3.Text = "Time in Service: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(17, 111)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 27)
        Me.Label1.TabIndex = 657
        Me.Label1.Text = "Arrival Time: "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtG19Step
        '
        Me.TxtG19Step.AcceptsReturn = True
        Me.TxtG19Step.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Step.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Step.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Step.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Step.Location = New System.Drawing.Point(632, 236)
        Me.TxtG19Step.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Step.MaxLength = 5
        Me.TxtG19Step.Name = "TxtG19Step"
        Me.TxtG19Step.ReadOnly = True
        Me.TxtG19Step.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Step.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Step.TabIndex = 656
        Me.TxtG19Step.TabStop = False
        Me.TxtG19Step.Tag = ""
        Me.TxtG19Step.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Tex0
        '
        Me.TxtG19Tex0.AcceptsReturn = True
        Me.TxtG19Tex0.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tex0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tex0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tex0.Location = New System.Drawing.Point(208, 236)
        Me.TxtG19Tex0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tex0.MaxLength = 7
        Me.TxtG19Tex0.Name = "TxtG19Tex0"
        Me.TxtG19Tex0.ReadOnly = True
        Me.TxtG19Tex0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tex0.Size = New System.Drawing.Size(416, 26)
        Me.TxtG19Tex0.TabIndex = 653
        Me.TxtG19Tex0.TabStop = False
        Me.TxtG19Tex0.Tag = ""
        '
        'TxtG19Fact
        '
        Me.TxtG19Fact.AcceptsReturn = True
        Me.TxtG19Fact.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Fact.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Fact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Fact.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Fact.Location = New System.Drawing.Point(568, 172)
        Me.TxtG19Fact.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Fact.MaxLength = 7
        Me.TxtG19Fact.Name = "TxtG19Fact"
        Me.TxtG19Fact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Fact.Size = New System.Drawing.Size(104, 26)
        Me.TxtG19Fact.TabIndex = 12
        Me.TxtG19Fact.Tag = ""
        Me.TxtG19Fact.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(568, 74)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(107, 30)
        Me.Label21.TabIndex = 652
        Me.Label21.Text = "INVOICE Nr."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG19Tex2
        '
        Me.TxtG19Tex2.AcceptsReturn = True
        Me.TxtG19Tex2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Tex2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tex2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tex2.Location = New System.Drawing.Point(208, 43)
        Me.TxtG19Tex2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tex2.MaxLength = 100
        Me.TxtG19Tex2.Name = "TxtG19Tex2"
        Me.TxtG19Tex2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tex2.Size = New System.Drawing.Size(685, 26)
        Me.TxtG19Tex2.TabIndex = 1
        Me.TxtG19Tex2.Tag = ""
        '
        'ComboStep
        '
        Me.ComboStep.BackColor = System.Drawing.Color.LightGray
        Me.ComboStep.DisplayMember = "G03Stept"
        Me.ComboStep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboStep.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboStep.FormattingEnabled = True
        Me.ComboStep.Location = New System.Drawing.Point(208, 203)
        Me.ComboStep.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ComboStep.Name = "ComboStep"
        Me.ComboStep.Size = New System.Drawing.Size(465, 28)
        Me.ComboStep.TabIndex = 14
        Me.ComboStep.ValueMember = "G03StepN"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(493, 142)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(15, 30)
        Me.Label17.TabIndex = 646
        Me.Label17.Text = ":"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG19Tim4MM
        '
        Me.TxtG19Tim4MM.AcceptsReturn = True
        Me.TxtG19Tim4MM.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim4MM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim4MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim4MM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim4MM.Location = New System.Drawing.Point(511, 142)
        Me.TxtG19Tim4MM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim4MM.MaxLength = 5
        Me.TxtG19Tim4MM.Name = "TxtG19Tim4MM"
        Me.TxtG19Tim4MM.ReadOnly = True
        Me.TxtG19Tim4MM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim4MM.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim4MM.TabIndex = 8
        Me.TxtG19Tim4MM.TabStop = False
        Me.TxtG19Tim4MM.Tag = ""
        Me.TxtG19Tim4MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Tim4HH
        '
        Me.TxtG19Tim4HH.AcceptsReturn = True
        Me.TxtG19Tim4HH.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG19Tim4HH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim4HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim4HH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim4HH.Location = New System.Drawing.Point(448, 142)
        Me.TxtG19Tim4HH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim4HH.MaxLength = 5
        Me.TxtG19Tim4HH.Name = "TxtG19Tim4HH"
        Me.TxtG19Tim4HH.ReadOnly = True
        Me.TxtG19Tim4HH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim4HH.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim4HH.TabIndex = 7
        Me.TxtG19Tim4HH.TabStop = False
        Me.TxtG19Tim4HH.Tag = ""
        Me.TxtG19Tim4HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Min3
        '
        Me.TxtG19Min3.AcceptsReturn = True
        Me.TxtG19Min3.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Min3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Min3.Location = New System.Drawing.Point(347, 172)
        Me.TxtG19Min3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Min3.MaxLength = 5
        Me.TxtG19Min3.Name = "TxtG19Min3"
        Me.TxtG19Min3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Min3.Size = New System.Drawing.Size(49, 26)
        Me.TxtG19Min3.TabIndex = 11
        Me.TxtG19Min3.Tag = ""
        Me.TxtG19Min3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label19.Location = New System.Drawing.Point(255, 142)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 30)
        Me.Label19.TabIndex = 640
        Me.Label19.Text = ":"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG19Tim3MM
        '
        Me.TxtG19Tim3MM.AcceptsReturn = True
        Me.TxtG19Tim3MM.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Tim3MM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim3MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim3MM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim3MM.Location = New System.Drawing.Point(273, 142)
        Me.TxtG19Tim3MM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim3MM.MaxLength = 5
        Me.TxtG19Tim3MM.Name = "TxtG19Tim3MM"
        Me.TxtG19Tim3MM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim3MM.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim3MM.TabIndex = 5
        Me.TxtG19Tim3MM.Tag = ""
        Me.TxtG19Tim3MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Tim3HH
        '
        Me.TxtG19Tim3HH.AcceptsReturn = True
        Me.TxtG19Tim3HH.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Tim3HH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim3HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim3HH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim3HH.Location = New System.Drawing.Point(208, 142)
        Me.TxtG19Tim3HH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim3HH.MaxLength = 5
        Me.TxtG19Tim3HH.Name = "TxtG19Tim3HH"
        Me.TxtG19Tim3HH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim3HH.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim3HH.TabIndex = 4
        Me.TxtG19Tim3HH.Tag = ""
        Me.TxtG19Tim3HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Min2
        '
        Me.TxtG19Min2.AcceptsReturn = True
        Me.TxtG19Min2.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Min2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Min2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Min2.Location = New System.Drawing.Point(347, 142)
        Me.TxtG19Min2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Min2.MaxLength = 5
        Me.TxtG19Min2.Name = "TxtG19Min2"
        Me.TxtG19Min2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Min2.Size = New System.Drawing.Size(49, 26)
        Me.TxtG19Min2.TabIndex = 6
        Me.TxtG19Min2.Tag = ""
        Me.TxtG19Min2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(255, 111)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 30)
        Me.Label5.TabIndex = 627
        Me.Label5.Text = ":"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(448, 74)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 30)
        Me.Label9.TabIndex = 625
        Me.Label9.Text = "END"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(328, 74)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 30)
        Me.Label8.TabIndex = 623
        Me.Label8.Text = "MINUTES"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(208, 74)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(107, 30)
        Me.Label12.TabIndex = 619
        Me.Label12.Text = "START"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG19Tim2MM
        '
        Me.TxtG19Tim2MM.AcceptsReturn = True
        Me.TxtG19Tim2MM.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Tim2MM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim2MM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim2MM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim2MM.Location = New System.Drawing.Point(273, 111)
        Me.TxtG19Tim2MM.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim2MM.MaxLength = 5
        Me.TxtG19Tim2MM.Name = "TxtG19Tim2MM"
        Me.TxtG19Tim2MM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim2MM.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim2MM.TabIndex = 3
        Me.TxtG19Tim2MM.Tag = ""
        Me.TxtG19Tim2MM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtG19Tim2HH
        '
        Me.TxtG19Tim2HH.AcceptsReturn = True
        Me.TxtG19Tim2HH.BackColor = System.Drawing.SystemColors.Window
        Me.TxtG19Tim2HH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtG19Tim2HH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG19Tim2HH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtG19Tim2HH.Location = New System.Drawing.Point(208, 111)
        Me.TxtG19Tim2HH.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtG19Tim2HH.MaxLength = 5
        Me.TxtG19Tim2HH.Name = "TxtG19Tim2HH"
        Me.TxtG19Tim2HH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtG19Tim2HH.Size = New System.Drawing.Size(41, 26)
        Me.TxtG19Tim2HH.TabIndex = 2
        Me.TxtG19Tim2HH.Tag = ""
        Me.TxtG19Tim2HH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatAppearance.BorderSize = 0
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEnter.Location = New System.Drawing.Point(748, 84)
        Me.BtnEnter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(147, 49)
        Me.BtnEnter.TabIndex = 21
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'BtnIns19
        '
        Me.BtnIns19.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnIns19.BackgroundImage = My.Resources.Resources.LanmedexTecla2a
        Me.BtnIns19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIns19.FlatAppearance.BorderSize = 0
        Me.BtnIns19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnIns19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIns19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnIns19.Location = New System.Drawing.Point(748, 139)
        Me.BtnIns19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnIns19.Name = "BtnIns19"
        Me.BtnIns19.Size = New System.Drawing.Size(147, 49)
        Me.BtnIns19.TabIndex = 22
        Me.BtnIns19.Text = "UPDATE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AND EXIT"
        Me.BtnIns19.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.LanmedexTecla2a1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(748, 198)
        Me.BtnSalir.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(147, 49)
        Me.BtnSalir.TabIndex = 23
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 43)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 27)
        Me.Label4.TabIndex = 566
        Me.Label4.Text = "Remark: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNamCus
        '
        Me.TxtNamCus.AcceptsReturn = True
        Me.TxtNamCus.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamCus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamCus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtNamCus.Location = New System.Drawing.Point(323, 12)
        Me.TxtNamCus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtNamCus.MaxLength = 100
        Me.TxtNamCus.Name = "TxtNamCus"
        Me.TxtNamCus.ReadOnly = True
        Me.TxtNamCus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtNamCus.Size = New System.Drawing.Size(571, 26)
        Me.TxtNamCus.TabIndex = 52
        Me.TxtNamCus.TabStop = False
        Me.TxtNamCus.Tag = ""
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(17, 12)
        Me.LblTit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(187, 27)
        Me.LblTit.TabIndex = 552
        Me.LblTit.Text = "Customer: "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCodCus
        '
        Me.TxtCodCus.AcceptsReturn = True
        Me.TxtCodCus.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCodCus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtCodCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtCodCus.Location = New System.Drawing.Point(208, 12)
        Me.TxtCodCus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxtCodCus.MaxLength = 7
        Me.TxtCodCus.Name = "TxtCodCus"
        Me.TxtCodCus.ReadOnly = True
        Me.TxtCodCus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCodCus.Size = New System.Drawing.Size(105, 26)
        Me.TxtCodCus.TabIndex = 51
        Me.TxtCodCus.TabStop = False
        Me.TxtCodCus.Tag = ""
        Me.TxtCodCus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ge1901b1
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(981, 346)
        Me.Controls.Add(Me.PanelG11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Ge1901b1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1901b1"
        Me.PanelG11.ResumeLayout(False)
        Me.PanelG11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelG11 As System.Windows.Forms.Panel
    Public WithEvents TxtG19Step As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Tex0 As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Fact As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents TxtG19Tex2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboStep As System.Windows.Forms.ComboBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents TxtG19Tim4MM As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Tim4HH As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Min3 As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents TxtG19Tim3MM As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Tim3HH As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Min2 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents TxtG19Tim2MM As System.Windows.Forms.TextBox
    Public WithEvents TxtG19Tim2HH As System.Windows.Forms.TextBox
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnIns19 As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TxtNamCus As System.Windows.Forms.TextBox
    Public WithEvents LblTit As System.Windows.Forms.Label
    Public WithEvents TxtCodCus As System.Windows.Forms.TextBox
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
End Class
