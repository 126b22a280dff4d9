<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1105a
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
        Me.TxtG11Nam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtG11Ape = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtG11BusNam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtG11Nac = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtG11Sex = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtG11Edc = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtG11Gru = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtG10Que = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtG10Sit = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtG10Dpt = New System.Windows.Forms.TextBox()
        Me.DgG12 = New System.Windows.Forms.DataGridView()
        Me.G12Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Dir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Apt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Ciu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Edo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Zip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G12Pais = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgG13 = New System.Windows.Forms.DataGridView()
        Me.G13Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G13Extc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgG14 = New System.Windows.Forms.DataGridView()
        Me.G14Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G14MailDom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgG14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(876, 44)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "First Name:"
        '
        'TxtG11Nam
        '
        Me.TxtG11Nam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Nam.ReadOnly = True
        Me.TxtG11Nam.Location = New System.Drawing.Point(126, 62)
        Me.TxtG11Nam.Name = "TxtG11Nam"
        Me.TxtG11Nam.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Nam.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(452, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Last Name:"
        '
        'TxtG11Ape
        '
        Me.TxtG11Ape.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Ape.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Ape.ReadOnly = True
        Me.TxtG11Ape.Location = New System.Drawing.Point(566, 62)
        Me.TxtG11Ape.Name = "TxtG11Ape"
        Me.TxtG11Ape.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Ape.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Business:"
        '
        'TxtG11BusNam
        '
        Me.TxtG11BusNam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11BusNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11BusNam.ReadOnly = True
        Me.TxtG11BusNam.Location = New System.Drawing.Point(126, 92)
        Me.TxtG11BusNam.Name = "TxtG11BusNam"
        Me.TxtG11BusNam.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11BusNam.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(452, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Birth Date:"
        '
        'TxtG11Nac
        '
        Me.TxtG11Nac.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Nac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Nac.ReadOnly = True
        Me.TxtG11Nac.Location = New System.Drawing.Point(566, 92)
        Me.TxtG11Nac.Name = "TxtG11Nac"
        Me.TxtG11Nac.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Nac.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Sex:"
        '
        'TxtG11Sex
        '
        Me.TxtG11Sex.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Sex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Sex.ReadOnly = True
        Me.TxtG11Sex.Location = New System.Drawing.Point(126, 122)
        Me.TxtG11Sex.Name = "TxtG11Sex"
        Me.TxtG11Sex.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Sex.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(452, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Civil Status:"
        '
        'TxtG11Edc
        '
        Me.TxtG11Edc.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Edc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Edc.ReadOnly = True
        Me.TxtG11Edc.Location = New System.Drawing.Point(566, 122)
        Me.TxtG11Edc.Name = "TxtG11Edc"
        Me.TxtG11Edc.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Edc.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Group:"
        '
        'TxtG11Gru
        '
        Me.TxtG11Gru.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG11Gru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG11Gru.ReadOnly = True
        Me.TxtG11Gru.Location = New System.Drawing.Point(126, 152)
        Me.TxtG11Gru.Name = "TxtG11Gru"
        Me.TxtG11Gru.Size = New System.Drawing.Size(310, 24)
        Me.TxtG11Gru.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(452, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 24)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Class:"
        '
        'TxtG10Que
        '
        Me.TxtG10Que.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG10Que.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Que.ReadOnly = True
        Me.TxtG10Que.Location = New System.Drawing.Point(566, 152)
        Me.TxtG10Que.Name = "TxtG10Que"
        Me.TxtG10Que.Size = New System.Drawing.Size(310, 24)
        Me.TxtG10Que.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(12, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Situation:"
        '
        'TxtG10Sit
        '
        Me.TxtG10Sit.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG10Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Sit.ReadOnly = True
        Me.TxtG10Sit.Location = New System.Drawing.Point(126, 182)
        Me.TxtG10Sit.Name = "TxtG10Sit"
        Me.TxtG10Sit.Size = New System.Drawing.Size(310, 24)
        Me.TxtG10Sit.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(452, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 24)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Department:"
        '
        'TxtG10Dpt
        '
        Me.TxtG10Dpt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtG10Dpt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG10Dpt.ReadOnly = True
        Me.TxtG10Dpt.Location = New System.Drawing.Point(566, 182)
        Me.TxtG10Dpt.Name = "TxtG10Dpt"
        Me.TxtG10Dpt.Size = New System.Drawing.Size(310, 24)
        Me.TxtG10Dpt.TabIndex = 20
        '
        'DgG12
        '
        Me.DgG12.AllowUserToAddRows = False
        Me.DgG12.AllowUserToDeleteRows = False
        Me.DgG12.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG12.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G12Que, Me.G12Dir, Me.G12Apt, Me.G12Ciu, Me.G12Edo, Me.G12Zip, Me.G12Pais})
        Me.DgG12.ReadOnly = True
        Me.DgG12.RowHeadersVisible = False
        Me.DgG12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG12.Location = New System.Drawing.Point(12, 212)
        Me.DgG12.Name = "DgG12"
        Me.DgG12.Size = New System.Drawing.Size(876, 110)
        Me.DgG12.TabIndex = 21
        '
        'G12Que
        '
        Me.G12Que.DataPropertyName = "G12Que"
        Me.G12Que.HeaderText = "Type"
        Me.G12Que.Name = "G12Que"
        Me.G12Que.Width = 50
        '
        'G12Dir
        '
        Me.G12Dir.DataPropertyName = "G12Dir"
        Me.G12Dir.HeaderText = "Address"
        Me.G12Dir.Name = "G12Dir"
        Me.G12Dir.Width = 300
        '
        'G12Apt
        '
        Me.G12Apt.DataPropertyName = "G12Apt"
        Me.G12Apt.HeaderText = "Apt"
        Me.G12Apt.Name = "G12Apt"
        Me.G12Apt.Width = 70
        '
        'G12Ciu
        '
        Me.G12Ciu.DataPropertyName = "G12Ciu"
        Me.G12Ciu.HeaderText = "City"
        Me.G12Ciu.Name = "G12Ciu"
        Me.G12Ciu.Width = 180
        '
        'G12Edo
        '
        Me.G12Edo.DataPropertyName = "G12Edo"
        Me.G12Edo.HeaderText = "State"
        Me.G12Edo.Name = "G12Edo"
        Me.G12Edo.Width = 60
        '
        'G12Zip
        '
        Me.G12Zip.DataPropertyName = "G12Zip"
        Me.G12Zip.HeaderText = "Zip"
        Me.G12Zip.Name = "G12Zip"
        Me.G12Zip.Width = 70
        '
        'G12Pais
        '
        Me.G12Pais.DataPropertyName = "G12Pais"
        Me.G12Pais.HeaderText = "Country"
        Me.G12Pais.Name = "G12Pais"
        Me.G12Pais.Width = 60
        '
        'DgG13
        '
        Me.DgG13.AllowUserToAddRows = False
        Me.DgG13.AllowUserToDeleteRows = False
        Me.DgG13.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG13.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG13.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG13.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G13Que, Me.G13Phone, Me.G13Extc})
        Me.DgG13.ReadOnly = True
        Me.DgG13.RowHeadersVisible = False
        Me.DgG13.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG13.Location = New System.Drawing.Point(12, 330)
        Me.DgG13.Name = "DgG13"
        Me.DgG13.Size = New System.Drawing.Size(430, 150)
        Me.DgG13.TabIndex = 22
        '
        'G13Que
        '
        Me.G13Que.DataPropertyName = "G13Que"
        Me.G13Que.HeaderText = "Type"
        Me.G13Que.Name = "G13Que"
        Me.G13Que.Width = 50
        '
        'G13Phone
        '
        Me.G13Phone.DataPropertyName = "G13Phone"
        Me.G13Phone.HeaderText = "Phone"
        Me.G13Phone.Name = "G13Phone"
        Me.G13Phone.Width = 220
        '
        'G13Extc
        '
        Me.G13Extc.DataPropertyName = "G13Extc"
        Me.G13Extc.HeaderText = "Ext."
        Me.G13Extc.Name = "G13Extc"
        Me.G13Extc.Width = 60
        '
        'DgG14
        '
        Me.DgG14.AllowUserToAddRows = False
        Me.DgG14.AllowUserToDeleteRows = False
        Me.DgG14.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgG14.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgG14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G14Que, Me.G14MailDom})
        Me.DgG14.ReadOnly = True
        Me.DgG14.RowHeadersVisible = False
        Me.DgG14.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgG14.Location = New System.Drawing.Point(458, 330)
        Me.DgG14.Name = "DgG14"
        Me.DgG14.Size = New System.Drawing.Size(430, 150)
        Me.DgG14.TabIndex = 23
        '
        'G14Que
        '
        Me.G14Que.DataPropertyName = "G14Que"
        Me.G14Que.HeaderText = "Type"
        Me.G14Que.Name = "G14Que"
        Me.G14Que.Width = 50
        '
        'G14MailDom
        '
        Me.G14MailDom.DataPropertyName = "G14MailDom"
        Me.G14MailDom.HeaderText = "E-Mail"
        Me.G14MailDom.Name = "G14MailDom"
        Me.G14MailDom.Width = 330
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(738, 490)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 24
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
        Me.TxtMsg.Location = New System.Drawing.Point(12, 530)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(876, 24)
        Me.TxtMsg.TabIndex = 25
        '
        'Ge1105a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgG14)
        Me.Controls.Add(Me.DgG13)
        Me.Controls.Add(Me.DgG12)
        Me.Controls.Add(Me.TxtG10Dpt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtG10Sit)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtG10Que)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtG11Gru)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtG11Edc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtG11Sex)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtG11Nac)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtG11BusNam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtG11Ape)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtG11Nam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Ge1105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1105a"
        CType(Me.DgG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgG14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Nam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Ape As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtG11BusNam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Nac As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Sex As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Edc As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtG11Gru As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtG10Que As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtG10Sit As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtG10Dpt As System.Windows.Forms.TextBox
    Friend WithEvents DgG12 As System.Windows.Forms.DataGridView
    Friend WithEvents G12Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Dir As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Apt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Ciu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Edo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Zip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G12Pais As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgG13 As System.Windows.Forms.DataGridView
    Friend WithEvents G13Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G13Extc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DgG14 As System.Windows.Forms.DataGridView
    Friend WithEvents G14Que As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G14MailDom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
