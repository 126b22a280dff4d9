<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge9106a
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG91 = New System.Windows.Forms.DataGridView()
        Me.G91sCia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G91sYea = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G91sNro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G91sIni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G91sFin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtYear = New System.Windows.Forms.TextBox()
        Me.TxtWeek = New System.Windows.Forms.TextBox()
        Me.DateTime1 = New System.Windows.Forms.DateTimePicker()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnNewYear = New System.Windows.Forms.Button()
        CType(Me.DG91, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG91
        '
        Me.DG91.AllowUserToAddRows = False
        Me.DG91.AllowUserToDeleteRows = False
        Me.DG91.AllowUserToResizeColumns = False
        Me.DG91.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG91.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DG91.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG91.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG91.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG91.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G91sCia, Me.G91sYea, Me.G91sNro, Me.G91sIni, Me.G91sFin, Me.BtnSel})
        Me.DG91.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.DG91.Location = New System.Drawing.Point(14, 85)
        Me.DG91.Name = "DG91"
        Me.DG91.ReadOnly = True
        Me.DG91.RowHeadersWidth = 20
        Me.DG91.Size = New System.Drawing.Size(422, 551)
        Me.DG91.TabIndex = 0
        '
        'G91sCia
        '
        Me.G91sCia.DataPropertyName = "G91sCia"
        Me.G91sCia.HeaderText = "Cia."
        Me.G91sCia.Name = "G91sCia"
        Me.G91sCia.ReadOnly = True
        Me.G91sCia.Visible = False
        '
        'G91sYea
        '
        Me.G91sYea.DataPropertyName = "G91sYea"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G91sYea.DefaultCellStyle = DataGridViewCellStyle4
        Me.G91sYea.HeaderText = "Year"
        Me.G91sYea.Name = "G91sYea"
        Me.G91sYea.ReadOnly = True
        Me.G91sYea.Width = 50
        '
        'G91sNro
        '
        Me.G91sNro.DataPropertyName = "G91sNro"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G91sNro.DefaultCellStyle = DataGridViewCellStyle5
        Me.G91sNro.HeaderText = "Week"
        Me.G91sNro.Name = "G91sNro"
        Me.G91sNro.ReadOnly = True
        Me.G91sNro.Width = 50
        '
        'G91sIni
        '
        Me.G91sIni.DataPropertyName = "G91sIni"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G91sIni.DefaultCellStyle = DataGridViewCellStyle6
        Me.G91sIni.HeaderText = "Date Ini."
        Me.G91sIni.Name = "G91sIni"
        Me.G91sIni.ReadOnly = True
        '
        'G91sFin
        '
        Me.G91sFin.DataPropertyName = "G91sFin"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G91sFin.DefaultCellStyle = DataGridViewCellStyle7
        Me.G91sFin.HeaderText = "Date End"
        Me.G91sFin.Name = "G91sFin"
        Me.G91sFin.ReadOnly = True
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(362, 12)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 23)
        Me.BtnExit.TabIndex = 1
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(14, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(319, 41)
        Me.LblTit.TabIndex = 567
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtYear
        '
        Me.TxtYear.Location = New System.Drawing.Point(39, 62)
        Me.TxtYear.MaxLength = 4
        Me.TxtYear.Name = "TxtYear"
        Me.TxtYear.Size = New System.Drawing.Size(44, 20)
        Me.TxtYear.TabIndex = 11
        Me.TxtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtWeek
        '
        Me.TxtWeek.Location = New System.Drawing.Point(94, 62)
        Me.TxtWeek.MaxLength = 2
        Me.TxtWeek.Name = "TxtWeek"
        Me.TxtWeek.Size = New System.Drawing.Size(31, 20)
        Me.TxtWeek.TabIndex = 12
        Me.TxtWeek.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DateTime1
        '
        Me.DateTime1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTime1.Location = New System.Drawing.Point(238, 62)
        Me.DateTime1.MaxDate = New Date(2031, 12, 31, 0, 0, 0, 0)
        Me.DateTime1.MinDate = New Date(2018, 1, 1, 0, 0, 0, 0)
        Me.DateTime1.Name = "DateTime1"
        Me.DateTime1.Size = New System.Drawing.Size(95, 20)
        Me.DateTime1.TabIndex = 13
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.Location = New System.Drawing.Point(361, 36)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.BtnRefresh.TabIndex = 571
        Me.BtnRefresh.UseVisualStyleBackColor = True
        '
        'BtnNewYear
        '
        Me.BtnNewYear.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewYear.Location = New System.Drawing.Point(361, 61)
        Me.BtnNewYear.Name = "BtnNewYear"
        Me.BtnNewYear.Size = New System.Drawing.Size(75, 23)
        Me.BtnNewYear.TabIndex = 14
        Me.BtnNewYear.Text = "New Year"
        Me.BtnNewYear.UseVisualStyleBackColor = True
        Me.BtnNewYear.Visible = False
        '
        'Ge9106a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(450, 647)
        Me.Controls.Add(Me.BtnNewYear)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.DateTime1)
        Me.Controls.Add(Me.TxtWeek)
        Me.Controls.Add(Me.TxtYear)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.DG91)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(10, 40)
        Me.Name = "Ge9106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ge9106a"
        CType(Me.DG91, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG91 As DataGridView
    Friend WithEvents G91sCia As DataGridViewTextBoxColumn
    Friend WithEvents G91sYea As DataGridViewTextBoxColumn
    Friend WithEvents G91sNro As DataGridViewTextBoxColumn
    Friend WithEvents G91sIni As DataGridViewTextBoxColumn
    Friend WithEvents G91sFin As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtYear As TextBox
    Friend WithEvents TxtWeek As TextBox
    Friend WithEvents DateTime1 As DateTimePicker
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents BtnNewYear As Button
End Class
