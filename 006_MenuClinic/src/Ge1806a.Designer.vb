<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1806a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1806a))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.TxtCt3 = New System.Windows.Forms.TextBox()
        Me.TxtCt2 = New System.Windows.Forms.TextBox()
        Me.LblLeidos = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DgGes18 = New System.Windows.Forms.DataGridView()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.TxtG181Tex = New System.Windows.Forms.TextBox()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.G181Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G182Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G182Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Mod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgGes18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnRefresh.Location = New System.Drawing.Point(1090, 56)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(60, 30)
        Me.BtnRefresh.TabIndex = 241
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'TxtCt3
        '
        Me.TxtCt3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt3.Location = New System.Drawing.Point(123, 66)
        Me.TxtCt3.MaxLength = 3
        Me.TxtCt3.Name = "TxtCt3"
        Me.TxtCt3.Size = New System.Drawing.Size(30, 24)
        Me.TxtCt3.TabIndex = 239
        Me.TxtCt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCt2
        '
        Me.TxtCt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt2.Location = New System.Drawing.Point(88, 66)
        Me.TxtCt2.MaxLength = 3
        Me.TxtCt2.Name = "TxtCt2"
        Me.TxtCt2.Size = New System.Drawing.Size(30, 24)
        Me.TxtCt2.TabIndex = 238
        Me.TxtCt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLeidos
        '
        Me.LblLeidos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLeidos.BackColor = System.Drawing.Color.OliveDrab
        Me.LblLeidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLeidos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblLeidos.Location = New System.Drawing.Point(679, 39)
        Me.LblLeidos.Name = "LblLeidos"
        Me.LblLeidos.Size = New System.Drawing.Size(125, 25)
        Me.LblLeidos.TabIndex = 247
        Me.LblLeidos.Text = "Lines: "
        Me.LblLeidos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(1190, 56)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 30)
        Me.BtnSalir.TabIndex = 242
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCt1
        '
        Me.TxtCt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt1.Location = New System.Drawing.Point(56, 66)
        Me.TxtCt1.MaxLength = 2
        Me.TxtCt1.Name = "TxtCt1"
        Me.TxtCt1.Size = New System.Drawing.Size(25, 24)
        Me.TxtCt1.TabIndex = 244
        Me.TxtCt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.OliveDrab
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(56, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 25)
        Me.Label2.TabIndex = 246
        Me.Label2.Text = "Levels"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgGes18
        '
        Me.DgGes18.AllowUserToAddRows = False
        Me.DgGes18.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgGes18.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgGes18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgGes18.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgGes18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DgGes18.ColumnHeadersHeight = 26
        Me.DgGes18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G181Ct1, Me.G181Ct2, Me.G182Ct3, Me.G181Tex, Me.G182Tex, Me.G181Mod, Me.BtnVer, Me.BtnSel})
        Me.DgGes18.Location = New System.Drawing.Point(31, 95)
        Me.DgGes18.Name = "DgGes18"
        Me.DgGes18.ReadOnly = True
        Me.DgGes18.RowHeadersWidth = 15
        Me.DgGes18.Size = New System.Drawing.Size(1222, 626)
        Me.DgGes18.TabIndex = 243
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(163, 39)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(510, 24)
        Me.LblTit.TabIndex = 245
        Me.LblTit.Text = "Therapies / Categories / Documents"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtG181Tex
        '
        Me.TxtG181Tex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtG181Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtG181Tex.Location = New System.Drawing.Point(163, 66)
        Me.TxtG181Tex.MaxLength = 32767
        Me.TxtG181Tex.Name = "TxtG181Tex"
        Me.TxtG181Tex.Size = New System.Drawing.Size(641, 24)
        Me.TxtG181Tex.TabIndex = 248
        Me.TxtG181Tex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBack
        '
        Me.BtnBack.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBack.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnBack.BackgroundImage = My.Resources.Resources.Back
        Me.BtnBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBack.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBack.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnBack.Location = New System.Drawing.Point(990, 56)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(60, 30)
        Me.BtnBack.TabIndex = 249
        Me.BtnBack.UseVisualStyleBackColor = False
        '
        'G181Ct1
        '
        Me.G181Ct1.DataPropertyName = "G181Ct1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G181Ct1.DefaultCellStyle = DataGridViewCellStyle2
        Me.G181Ct1.HeaderText = "L:1"
        Me.G181Ct1.Name = "G181Ct1"
        Me.G181Ct1.ReadOnly = True
        Me.G181Ct1.ToolTipText = "Level 1"
        Me.G181Ct1.Width = 36
        '
        'G181Ct2
        '
        Me.G181Ct2.DataPropertyName = "G181Ct2"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G181Ct2.DefaultCellStyle = DataGridViewCellStyle3
        Me.G181Ct2.HeaderText = "L:2"
        Me.G181Ct2.Name = "G181Ct2"
        Me.G181Ct2.ReadOnly = True
        Me.G181Ct2.ToolTipText = "Level 2"
        Me.G181Ct2.Width = 36
        '
        'G182Ct3
        '
        Me.G182Ct3.DataPropertyName = "G182Ct3"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G182Ct3.DefaultCellStyle = DataGridViewCellStyle4
        Me.G182Ct3.HeaderText = "L:3"
        Me.G182Ct3.Name = "G182Ct3"
        Me.G182Ct3.ReadOnly = True
        Me.G182Ct3.ToolTipText = "Level 3"
        Me.G182Ct3.Width = 36
        '
        'G181Tex
        '
        Me.G181Tex.DataPropertyName = "G181Tex"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G181Tex.DefaultCellStyle = DataGridViewCellStyle5
        Me.G181Tex.HeaderText = "T I T L E"
        Me.G181Tex.Name = "G181Tex"
        Me.G181Tex.ReadOnly = True
        Me.G181Tex.ToolTipText = "Descripcion o Nombre de la Cuenta o del Titulo"
        Me.G181Tex.Width = 350
        '
        'G182Tex
        '
        Me.G182Tex.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G182Tex.DataPropertyName = "G182Tex"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G182Tex.DefaultCellStyle = DataGridViewCellStyle7
        Me.G182Tex.HeaderText = "D E S C R I P T I O N"
        Me.G182Tex.Name = "G182Tex"
        Me.G182Tex.ReadOnly = True
        Me.G182Tex.ToolTipText = "D:Solo acepta Mov. Debe, H:Solo acepta Mov. Haber"
        '
        'G181Mod
        '
        Me.G181Mod.DataPropertyName = "G181Mod"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G181Mod.DefaultCellStyle = DataGridViewCellStyle8
        Me.G181Mod.HeaderText = "Date Mod."
        Me.G181Mod.Name = "G181Mod"
        Me.G181Mod.ReadOnly = True
        Me.G181Mod.Visible = False
        Me.G181Mod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'Ge1806a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1284, 761)
        Me.Controls.Add(Me.BtnBack)
        Me.Controls.Add(Me.TxtG181Tex)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.TxtCt3)
        Me.Controls.Add(Me.TxtCt2)
        Me.Controls.Add(Me.LblLeidos)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCt1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DgGes18)
        Me.Controls.Add(Me.LblTit)
        Me.Name = "Ge1806a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1806a"
        CType(Me.DgGes18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents TxtCt3 As TextBox
    Friend WithEvents TxtCt2 As TextBox
    Friend WithEvents LblLeidos As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents TxtCt1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DgGes18 As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents TxtG181Tex As TextBox
    Friend WithEvents BtnBack As Button
    Friend WithEvents G181Ct1 As DataGridViewTextBoxColumn
    Friend WithEvents G181Ct2 As DataGridViewTextBoxColumn
    Friend WithEvents G182Ct3 As DataGridViewTextBoxColumn
    Friend WithEvents G181Tex As DataGridViewTextBoxColumn
    Friend WithEvents G182Tex As DataGridViewTextBoxColumn
    Friend WithEvents G181Mod As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
