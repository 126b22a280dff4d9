<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1801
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
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1801))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTex = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.TxtCt3 = New System.Windows.Forms.TextBox()
        Me.TxtCt2 = New System.Windows.Forms.TextBox()
        Me.LblLeidos = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtCt1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DgGes18 = New System.Windows.Forms.DataGridView()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.G181Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G182Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G182Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G181Mod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgGes18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTex
        '
        Me.LblTex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTex.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTex.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTex.Location = New System.Drawing.Point(145, 44)
        Me.LblTex.Name = "LblTex"
        Me.LblTex.Size = New System.Drawing.Size(641, 22)
        Me.LblTex.TabIndex = 237
        Me.LblTex.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnRefresh.BackgroundImage = Global.MenuClinic.My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnRefresh.Location = New System.Drawing.Point(1075, 32)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(60, 30)
        Me.BtnRefresh.TabIndex = 13
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'TxtCt3
        '
        Me.TxtCt3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt3.Enabled = False
        Me.TxtCt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt3.Location = New System.Drawing.Point(108, 42)
        Me.TxtCt3.MaxLength = 3
        Me.TxtCt3.Name = "TxtCt3"
        Me.TxtCt3.Size = New System.Drawing.Size(30, 24)
        Me.TxtCt3.TabIndex = 1
        Me.TxtCt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCt2
        '
        Me.TxtCt2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt2.Enabled = False
        Me.TxtCt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt2.Location = New System.Drawing.Point(73, 42)
        Me.TxtCt2.MaxLength = 3
        Me.TxtCt2.Name = "TxtCt2"
        Me.TxtCt2.Size = New System.Drawing.Size(30, 24)
        Me.TxtCt2.TabIndex = 0
        Me.TxtCt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLeidos
        '
        Me.LblLeidos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLeidos.BackColor = System.Drawing.Color.OliveDrab
        Me.LblLeidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLeidos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblLeidos.Location = New System.Drawing.Point(661, 15)
        Me.LblLeidos.Name = "LblLeidos"
        Me.LblLeidos.Size = New System.Drawing.Size(125, 25)
        Me.LblLeidos.TabIndex = 234
        Me.LblLeidos.Text = "Lines: "
        Me.LblLeidos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAdd.BackColor = System.Drawing.Color.Red
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAdd.Location = New System.Drawing.Point(970, 32)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(73, 30)
        Me.BtnAdd.TabIndex = 11
        Me.BtnAdd.Text = "+ ADD"
        Me.BtnAdd.UseVisualStyleBackColor = False
        Me.BtnAdd.Visible = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(1170, 32)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 30)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtCt1
        '
        Me.TxtCt1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCt1.Location = New System.Drawing.Point(41, 42)
        Me.TxtCt1.MaxLength = 2
        Me.TxtCt1.Name = "TxtCt1"
        Me.TxtCt1.Size = New System.Drawing.Size(25, 24)
        Me.TxtCt1.TabIndex = 31
        Me.TxtCt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.Color.OliveDrab
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(41, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 25)
        Me.Label2.TabIndex = 233
        Me.Label2.Text = "Levels"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgGes18
        '
        Me.DgGes18.AllowUserToAddRows = False
        Me.DgGes18.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        Me.DgGes18.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgGes18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgGes18.BackgroundColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgGes18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgGes18.ColumnHeadersHeight = 26
        Me.DgGes18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G181Ct1, Me.G181Ct2, Me.G182Ct3, Me.G181Tex, Me.G182Tex, Me.G181Mod, Me.BtnDel, Me.BtnMod})
        Me.DgGes18.Location = New System.Drawing.Point(13, 71)
        Me.DgGes18.Name = "DgGes18"
        Me.DgGes18.ReadOnly = True
        Me.DgGes18.RowHeadersWidth = 25
        Me.DgGes18.Size = New System.Drawing.Size(1222, 626)
        Me.DgGes18.TabIndex = 21
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(145, 15)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(510, 24)
        Me.LblTit.TabIndex = 232
        Me.LblTit.Text = "Therapies Documents"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G181Ct1
        '
        Me.G181Ct1.DataPropertyName = "G181Ct1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G181Ct1.DefaultCellStyle = DataGridViewCellStyle3
        Me.G181Ct1.HeaderText = "L:1"
        Me.G181Ct1.Name = "G181Ct1"
        Me.G181Ct1.ReadOnly = True
        Me.G181Ct1.ToolTipText = "Level 1"
        Me.G181Ct1.Width = 36
        '
        'G181Ct2
        '
        Me.G181Ct2.DataPropertyName = "G181Ct2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G181Ct2.DefaultCellStyle = DataGridViewCellStyle4
        Me.G181Ct2.HeaderText = "L:2"
        Me.G181Ct2.Name = "G181Ct2"
        Me.G181Ct2.ReadOnly = True
        Me.G181Ct2.ToolTipText = "Level 2"
        Me.G181Ct2.Width = 36
        '
        'G182Ct3
        '
        Me.G182Ct3.DataPropertyName = "G182Ct3"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G182Ct3.DefaultCellStyle = DataGridViewCellStyle5
        Me.G182Ct3.HeaderText = "L:3"
        Me.G182Ct3.Name = "G182Ct3"
        Me.G182Ct3.ReadOnly = True
        Me.G182Ct3.ToolTipText = "Level 3"
        Me.G182Ct3.Visible = False
        Me.G182Ct3.Width = 36
        '
        'G181Tex
        '
        Me.G181Tex.DataPropertyName = "G181Tex"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.G181Tex.DefaultCellStyle = DataGridViewCellStyle6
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
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Del."
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'Ge1801
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1253, 709)
        Me.Controls.Add(Me.LblTex)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.TxtCt3)
        Me.Controls.Add(Me.TxtCt2)
        Me.Controls.Add(Me.LblLeidos)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtCt1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DgGes18)
        Me.Controls.Add(Me.LblTit)
        Me.Name = "Ge1801"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1801"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DgGes18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTex As System.Windows.Forms.Label
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents TxtCt3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtCt2 As System.Windows.Forms.TextBox
    Friend WithEvents LblLeidos As System.Windows.Forms.Label
    Friend WithEvents BtnAdd As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtCt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DgGes18 As System.Windows.Forms.DataGridView
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents G181Ct1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G181Ct2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G182Ct3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G181Tex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G182Tex As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G181Mod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
