<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0301d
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0301d))
        Me.DGPar03c = New System.Windows.Forms.DataGridView()
        Me.P03cCia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03cSuc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03cDiv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03cCaj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03cCod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TxtASys = New System.Windows.Forms.TextBox()
        Me.TxtAUser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        Me.TxtSuc = New System.Windows.Forms.TextBox()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.TxtCaj = New System.Windows.Forms.TextBox()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnEli = New System.Windows.Forms.Button()
        CType(Me.DGPar03c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGPar03c
        '
        Me.DGPar03c.AllowUserToAddRows = False
        Me.DGPar03c.AllowUserToDeleteRows = False
        Me.DGPar03c.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPar03c.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGPar03c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPar03c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P03cCia, Me.P03cSuc, Me.P03cDiv, Me.P03cCaj, Me.P03cCod})
        Me.DGPar03c.Location = New System.Drawing.Point(411, 152)
        Me.DGPar03c.Name = "DGPar03c"
        Me.DGPar03c.Size = New System.Drawing.Size(416, 400)
        Me.DGPar03c.TabIndex = 11
        '
        'P03cCia
        '
        Me.P03cCia.DataPropertyName = "P03cCia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03cCia.DefaultCellStyle = DataGridViewCellStyle2
        Me.P03cCia.HeaderText = "Compañia"
        Me.P03cCia.Name = "P03cCia"
        Me.P03cCia.ReadOnly = True
        Me.P03cCia.Width = 70
        '
        'P03cSuc
        '
        Me.P03cSuc.DataPropertyName = "P03cSuc"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03cSuc.DefaultCellStyle = DataGridViewCellStyle3
        Me.P03cSuc.HeaderText = "Age./Suc."
        Me.P03cSuc.Name = "P03cSuc"
        Me.P03cSuc.ReadOnly = True
        Me.P03cSuc.Width = 70
        '
        'P03cDiv
        '
        Me.P03cDiv.DataPropertyName = "P03cDiv"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03cDiv.DefaultCellStyle = DataGridViewCellStyle4
        Me.P03cDiv.HeaderText = "Division"
        Me.P03cDiv.Name = "P03cDiv"
        Me.P03cDiv.ReadOnly = True
        Me.P03cDiv.Width = 70
        '
        'P03cCaj
        '
        Me.P03cCaj.DataPropertyName = "P03cCaj"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03cCaj.DefaultCellStyle = DataGridViewCellStyle5
        Me.P03cCaj.HeaderText = "Caja"
        Me.P03cCaj.Name = "P03cCaj"
        Me.P03cCaj.ReadOnly = True
        Me.P03cCaj.Width = 70
        '
        'P03cCod
        '
        Me.P03cCod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P03cCod.DataPropertyName = "P03cCod"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03cCod.DefaultCellStyle = DataGridViewCellStyle6
        Me.P03cCod.HeaderText = "Nomina/Id."
        Me.P03cCod.Name = "P03cCod"
        Me.P03cCod.ReadOnly = True
        '
        'TxtASys
        '
        Me.TxtASys.BackColor = System.Drawing.Color.Bisque
        Me.TxtASys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtASys.Location = New System.Drawing.Point(182, 63)
        Me.TxtASys.Name = "TxtASys"
        Me.TxtASys.ReadOnly = True
        Me.TxtASys.Size = New System.Drawing.Size(74, 22)
        Me.TxtASys.TabIndex = 134
        '
        'TxtAUser
        '
        Me.TxtAUser.BackColor = System.Drawing.Color.Bisque
        Me.TxtAUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAUser.Location = New System.Drawing.Point(182, 93)
        Me.TxtAUser.Name = "TxtAUser"
        Me.TxtAUser.ReadOnly = True
        Me.TxtAUser.Size = New System.Drawing.Size(645, 22)
        Me.TxtAUser.TabIndex = 133
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(32, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 25)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "2. Usuario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(32, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "1. Sistema"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAdd.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAdd.Location = New System.Drawing.Point(36, 482)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(90, 70)
        Me.BtnAdd.TabIndex = 13
        Me.BtnAdd.Text = "&Agregar"
        Me.BtnAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.Close
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(315, 482)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 70)
        Me.BtnSalir.TabIndex = 14
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(32, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(795, 23)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "Coloque la Combinacion de Empresas y Sucursales donde el usuario tendra acceso"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCia
        '
        Me.TxtCia.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCia.Location = New System.Drawing.Point(473, 124)
        Me.TxtCia.MaxLength = 2
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.Size = New System.Drawing.Size(38, 22)
        Me.TxtCia.TabIndex = 1
        Me.TxtCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSuc
        '
        Me.TxtSuc.BackColor = System.Drawing.SystemColors.Info
        Me.TxtSuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSuc.Location = New System.Drawing.Point(542, 124)
        Me.TxtSuc.MaxLength = 2
        Me.TxtSuc.Name = "TxtSuc"
        Me.TxtSuc.Size = New System.Drawing.Size(38, 22)
        Me.TxtSuc.TabIndex = 2
        Me.TxtSuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDiv
        '
        Me.TxtDiv.BackColor = System.Drawing.SystemColors.Info
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(613, 124)
        Me.TxtDiv.MaxLength = 1
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(38, 22)
        Me.TxtDiv.TabIndex = 3
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCaj
        '
        Me.TxtCaj.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCaj.Location = New System.Drawing.Point(678, 124)
        Me.TxtCaj.MaxLength = 3
        Me.TxtCaj.Name = "TxtCaj"
        Me.TxtCaj.Size = New System.Drawing.Size(38, 22)
        Me.TxtCaj.TabIndex = 4
        Me.TxtCaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCod
        '
        Me.TxtCod.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCod.Location = New System.Drawing.Point(741, 124)
        Me.TxtCod.MaxLength = 6
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.Size = New System.Drawing.Size(71, 22)
        Me.TxtCod.TabIndex = 5
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(36, 152)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(369, 324)
        Me.RichTextBox1.TabIndex = 135
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'BtnEli
        '
        Me.BtnEli.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEli.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEli.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEli.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEli.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEli.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEli.Location = New System.Drawing.Point(178, 482)
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Size = New System.Drawing.Size(90, 70)
        Me.BtnEli.TabIndex = 136
        Me.BtnEli.Text = "&Eliminar"
        Me.BtnEli.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEli.UseVisualStyleBackColor = False
        '
        'Pa0301d
        '
        Me.AcceptButton = Me.BtnAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(865, 575)
        Me.Controls.Add(Me.BtnEli)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.TxtCaj)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.TxtSuc)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.DGPar03c)
        Me.Controls.Add(Me.TxtASys)
        Me.Controls.Add(Me.TxtAUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Pa0301d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0301d - (Sagu) Seguridad"
        CType(Me.DGPar03c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGPar03c As DataGridView
    Friend WithEvents TxtASys As TextBox
    Friend WithEvents TxtAUser As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnAdd As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCia As TextBox
    Friend WithEvents TxtSuc As TextBox
    Friend WithEvents TxtDiv As TextBox
    Friend WithEvents TxtCaj As TextBox
    Friend WithEvents TxtCod As TextBox
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents BtnEli As Button
    Friend WithEvents P03cCia As DataGridViewTextBoxColumn
    Friend WithEvents P03cSuc As DataGridViewTextBoxColumn
    Friend WithEvents P03cDiv As DataGridViewTextBoxColumn
    Friend WithEvents P03cCaj As DataGridViewTextBoxColumn
    Friend WithEvents P03cCod As DataGridViewTextBoxColumn
End Class
