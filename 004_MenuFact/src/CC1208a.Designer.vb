<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1208a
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1208a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DtpHasta = New System.Windows.Forms.DateTimePicker()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DGClt12 = New System.Windows.Forms.DataGridView()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Abr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12MonUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12AjuBs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12AjuUs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.LblMonUs = New System.Windows.Forms.Label()
        Me.LblAjuBs = New System.Windows.Forms.Label()
        Me.LblAjuUs = New System.Windows.Forms.Label()
        CType(Me.DGClt12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 8)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(560, 44)
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Age.:"
        '
        'TxtAge
        '
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(70, 60)
        Me.TxtAge.MaxLength = 3
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(45, 20)
        Me.TxtAge.TabIndex = 2
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(130, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cliente:"
        '
        'TxtClt
        '
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(200, 60)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(80, 20)
        Me.TxtClt.TabIndex = 4
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.White
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.Color.Black
        Me.LblCltNam.Location = New System.Drawing.Point(290, 60)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(330, 22)
        Me.LblCltNam.TabIndex = 5
        Me.LblCltNam.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Desde:"
        '
        'DtpDesde
        '
        Me.DtpDesde.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpDesde.Location = New System.Drawing.Point(80, 92)
        Me.DtpDesde.Name = "DtpDesde"
        Me.DtpDesde.Size = New System.Drawing.Size(100, 20)
        Me.DtpDesde.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(200, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Hasta:"
        '
        'DtpHasta
        '
        Me.DtpHasta.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpHasta.Location = New System.Drawing.Point(260, 92)
        Me.DtpHasta.Name = "DtpHasta"
        Me.DtpHasta.Size = New System.Drawing.Size(100, 20)
        Me.DtpHasta.TabIndex = 9
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(640, 10)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 10
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Location = New System.Drawing.Point(725, 10)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExit.Size = New System.Drawing.Size(75, 60)
        Me.BtnExit.TabIndex = 11
        Me.BtnExit.Text = ""
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'DGClt12
        '
        Me.DGClt12.AllowUserToAddRows = False
        Me.DGClt12.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGClt12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGClt12.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGClt12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGClt12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGClt12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Trn, Me.I05Nom, Me.I05Abr, Me.C12MonBs, Me.C12MonUs, Me.C12AjuBs, Me.C12AjuUs})
        Me.DGClt12.Location = New System.Drawing.Point(20, 125)
        Me.DGClt12.Name = "DGClt12"
        Me.DGClt12.ReadOnly = True
        Me.DGClt12.RowHeadersWidth = 21
        Me.DGClt12.Size = New System.Drawing.Size(780, 330)
        Me.DGClt12.TabIndex = 12
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C12Trn.DefaultCellStyle = DataGridViewCellStyle3
        Me.C12Trn.HeaderText = "Trn"
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.ReadOnly = True
        Me.C12Trn.Width = 45
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.ReadOnly = True
        Me.I05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I05Abr
        '
        Me.I05Abr.DataPropertyName = "I05Abr"
        Me.I05Abr.HeaderText = "Forma"
        Me.I05Abr.Name = "I05Abr"
        Me.I05Abr.ReadOnly = True
        Me.I05Abr.Width = 80
        '
        'C12MonBs
        '
        Me.C12MonBs.DataPropertyName = "C12MonBs"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.C12MonBs.DefaultCellStyle = DataGridViewCellStyle4
        Me.C12MonBs.HeaderText = "Cobrado Bs."
        Me.C12MonBs.Name = "C12MonBs"
        Me.C12MonBs.ReadOnly = True
        Me.C12MonBs.Width = 120
        '
        'C12MonUs
        '
        Me.C12MonUs.DataPropertyName = "C12MonUs"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C12MonUs.DefaultCellStyle = DataGridViewCellStyle5
        Me.C12MonUs.HeaderText = "Cobrado US$"
        Me.C12MonUs.Name = "C12MonUs"
        Me.C12MonUs.ReadOnly = True
        Me.C12MonUs.Width = 100
        '
        'C12AjuBs
        '
        Me.C12AjuBs.DataPropertyName = "C12AjuBs"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C12AjuBs.DefaultCellStyle = DataGridViewCellStyle6
        Me.C12AjuBs.HeaderText = "Ajustes Bs."
        Me.C12AjuBs.Name = "C12AjuBs"
        Me.C12AjuBs.ReadOnly = True
        Me.C12AjuBs.Width = 110
        '
        'C12AjuUs
        '
        Me.C12AjuUs.DataPropertyName = "C12AjuUs"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C12AjuUs.DefaultCellStyle = DataGridViewCellStyle7
        Me.C12AjuUs.HeaderText = "Ajustes US$"
        Me.C12AjuUs.Name = "C12AjuUs"
        Me.C12AjuUs.ReadOnly = True
        Me.C12AjuUs.Width = 100
        '
        'LblMonBs
        '
        Me.LblMonBs.BackColor = System.Drawing.Color.White
        Me.LblMonBs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.ForeColor = System.Drawing.Color.Black
        Me.LblMonBs.Location = New System.Drawing.Point(330, 465)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(120, 22)
        Me.LblMonBs.TabIndex = 13
        Me.LblMonBs.Text = " "
        '
        'LblMonUs
        '
        Me.LblMonUs.BackColor = System.Drawing.Color.White
        Me.LblMonUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblMonUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonUs.ForeColor = System.Drawing.Color.Black
        Me.LblMonUs.Location = New System.Drawing.Point(455, 465)
        Me.LblMonUs.Name = "LblMonUs"
        Me.LblMonUs.Size = New System.Drawing.Size(100, 22)
        Me.LblMonUs.TabIndex = 14
        Me.LblMonUs.Text = " "
        '
        'LblAjuBs
        '
        Me.LblAjuBs.BackColor = System.Drawing.Color.White
        Me.LblAjuBs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAjuBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAjuBs.ForeColor = System.Drawing.Color.Black
        Me.LblAjuBs.Location = New System.Drawing.Point(560, 465)
        Me.LblAjuBs.Name = "LblAjuBs"
        Me.LblAjuBs.Size = New System.Drawing.Size(110, 22)
        Me.LblAjuBs.TabIndex = 15
        Me.LblAjuBs.Text = " "
        '
        'LblAjuUs
        '
        Me.LblAjuUs.BackColor = System.Drawing.Color.White
        Me.LblAjuUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAjuUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAjuUs.ForeColor = System.Drawing.Color.Black
        Me.LblAjuUs.Location = New System.Drawing.Point(675, 465)
        Me.LblAjuUs.Name = "LblAjuUs"
        Me.LblAjuUs.Size = New System.Drawing.Size(100, 22)
        Me.LblAjuUs.TabIndex = 16
        Me.LblAjuUs.Text = " "
        '
        'CC1208a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(820, 500)
        Me.Controls.Add(Me.LblAjuUs)
        Me.Controls.Add(Me.LblAjuBs)
        Me.Controls.Add(Me.LblMonUs)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.DGClt12)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.DtpHasta)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpDesde)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1208a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1208a"
        CType(Me.DGClt12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DtpHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents DGClt12 As System.Windows.Forms.DataGridView
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Abr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12MonUs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12AjuBs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12AjuUs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents LblMonUs As System.Windows.Forms.Label
    Friend WithEvents LblAjuBs As System.Windows.Forms.Label
    Friend WithEvents LblAjuUs As System.Windows.Forms.Label
End Class
