<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NU5406a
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
    Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NU5406a))
    Me.DG54 = New System.Windows.Forms.DataGridView()
    Me.U53EDO = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.U53NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.U54POB = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.U54NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
    Me.TxtCodEdo = New System.Windows.Forms.TextBox()
    Me.txtPobNam = New System.Windows.Forms.TextBox()
    Me.CMDBuscar = New System.Windows.Forms.Button()
    Me.BtnSalir = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.LblCanReg = New System.Windows.Forms.Label()
    Me.txtEdoNam = New System.Windows.Forms.TextBox()
    Me.CbEdo = New System.Windows.Forms.CheckBox()
    CType(Me.DG54, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DG54
    '
    Me.DG54.AllowUserToAddRows = False
    DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
    Me.DG54.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
    Me.DG54.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
    DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DG54.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
    Me.DG54.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DG54.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.U53EDO, Me.U53NAM, Me.U54POB, Me.U54NAM, Me.BtnSel})
    DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
    DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
    DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
    Me.DG54.DefaultCellStyle = DataGridViewCellStyle14
    Me.DG54.Location = New System.Drawing.Point(52, 92)
    Me.DG54.Name = "DG54"
    Me.DG54.ReadOnly = True
    Me.DG54.RowHeadersWidth = 21
    Me.DG54.Size = New System.Drawing.Size(816, 455)
    Me.DG54.TabIndex = 40
    '
    'U53EDO
    '
    Me.U53EDO.DataPropertyName = "U53EDO"
    DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.U53EDO.DefaultCellStyle = DataGridViewCellStyle15
    Me.U53EDO.HeaderText = "Estado"
    Me.U53EDO.Name = "U53EDO"
    Me.U53EDO.ReadOnly = True
    Me.U53EDO.Width = 70
    '
    'U53NAM
    '
    Me.U53NAM.DataPropertyName = "U53NAM"
    DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    Me.U53NAM.DefaultCellStyle = DataGridViewCellStyle16
    Me.U53NAM.HeaderText = "Nombre del Estado"
    Me.U53NAM.Name = "U53NAM"
    Me.U53NAM.ReadOnly = True
    Me.U53NAM.Width = 290
    '
    'U54POB
    '
    Me.U54POB.DataPropertyName = "U54POB"
    DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    Me.U54POB.DefaultCellStyle = DataGridViewCellStyle17
    Me.U54POB.HeaderText = "Poblacion"
    Me.U54POB.Name = "U54POB"
    Me.U54POB.ReadOnly = True
    Me.U54POB.Width = 70
    '
    'U54NAM
    '
    Me.U54NAM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.U54NAM.DataPropertyName = "U54NAM"
    DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    Me.U54NAM.DefaultCellStyle = DataGridViewCellStyle18
    Me.U54NAM.HeaderText = "Nombre de la Ciudad o Poblacion"
    Me.U54NAM.Name = "U54NAM"
    Me.U54NAM.ReadOnly = True
    '
    'BtnSel
    '
    Me.BtnSel.DataPropertyName = "BtnSel"
    Me.BtnSel.HeaderText = ""
    Me.BtnSel.Name = "BtnSel"
    Me.BtnSel.ReadOnly = True
    Me.BtnSel.Text = "Selec."
    Me.BtnSel.UseColumnTextForButtonValue = True
    Me.BtnSel.Width = 40
    '
    'TxtCodEdo
    '
    Me.TxtCodEdo.Location = New System.Drawing.Point(85, 67)
    Me.TxtCodEdo.MaxLength = 3
    Me.TxtCodEdo.Name = "TxtCodEdo"
    Me.TxtCodEdo.Size = New System.Drawing.Size(39, 20)
    Me.TxtCodEdo.TabIndex = 38
    Me.TxtCodEdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'txtPobNam
    '
    Me.txtPobNam.Location = New System.Drawing.Point(509, 67)
    Me.txtPobNam.MaxLength = 30
    Me.txtPobNam.Name = "txtPobNam"
    Me.txtPobNam.Size = New System.Drawing.Size(290, 20)
    Me.txtPobNam.TabIndex = 33
    Me.txtPobNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'CMDBuscar
    '
    Me.CMDBuscar.BackColor = System.Drawing.SystemColors.AppWorkspace
    Me.CMDBuscar.BackgroundImage = My.Resources.Resources.Refresh
    Me.CMDBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.CMDBuscar.Location = New System.Drawing.Point(696, 23)
    Me.CMDBuscar.Name = "CMDBuscar"
    Me.CMDBuscar.Size = New System.Drawing.Size(70, 34)
    Me.CMDBuscar.TabIndex = 35
    Me.CMDBuscar.UseVisualStyleBackColor = False
    '
    'BtnSalir
    '
    Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
    Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
    Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnSalir.Location = New System.Drawing.Point(778, 23)
    Me.BtnSalir.Name = "BtnSalir"
    Me.BtnSalir.Size = New System.Drawing.Size(70, 34)
    Me.BtnSalir.TabIndex = 36
    Me.BtnSalir.UseVisualStyleBackColor = False
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label1.Location = New System.Drawing.Point(72, 27)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(610, 25)
    Me.Label1.TabIndex = 34
    Me.Label1.Text = "Consulta: Estados Con sus Poblaciones"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'LblCanReg
    '
    Me.LblCanReg.Location = New System.Drawing.Point(714, 551)
    Me.LblCanReg.Name = "LblCanReg"
    Me.LblCanReg.Size = New System.Drawing.Size(132, 20)
    Me.LblCanReg.TabIndex = 41
    Me.LblCanReg.Text = "Registros: "
    Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'txtEdoNam
    '
    Me.txtEdoNam.Location = New System.Drawing.Point(145, 66)
    Me.txtEdoNam.MaxLength = 30
    Me.txtEdoNam.Name = "txtEdoNam"
    Me.txtEdoNam.Size = New System.Drawing.Size(290, 20)
    Me.txtEdoNam.TabIndex = 42
    Me.txtEdoNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'CbEdo
    '
    Me.CbEdo.AutoSize = True
    Me.CbEdo.Location = New System.Drawing.Point(75, 6)
    Me.CbEdo.Name = "CbEdo"
    Me.CbEdo.Size = New System.Drawing.Size(105, 17)
    Me.CbEdo.TabIndex = 43
    Me.CbEdo.Text = "Ver solo Estados"
    Me.CbEdo.UseVisualStyleBackColor = True
    '
    'NU5406a
    '
    Me.AcceptButton = Me.CMDBuscar
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.BtnSalir
    Me.ClientSize = New System.Drawing.Size(920, 572)
    Me.Controls.Add(Me.CbEdo)
    Me.Controls.Add(Me.txtEdoNam)
    Me.Controls.Add(Me.LblCanReg)
    Me.Controls.Add(Me.DG54)
    Me.Controls.Add(Me.TxtCodEdo)
    Me.Controls.Add(Me.txtPobNam)
    Me.Controls.Add(Me.CMDBuscar)
    Me.Controls.Add(Me.BtnSalir)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "NU5406a"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "NU5406a"
    CType(Me.DG54, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents DG54 As System.Windows.Forms.DataGridView
  Friend WithEvents TxtCodEdo As System.Windows.Forms.TextBox
  Friend WithEvents txtPobNam As System.Windows.Forms.TextBox
  Friend WithEvents CMDBuscar As System.Windows.Forms.Button
  Friend WithEvents BtnSalir As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents LblCanReg As System.Windows.Forms.Label
  Friend WithEvents txtEdoNam As System.Windows.Forms.TextBox
  Friend WithEvents CbEdo As System.Windows.Forms.CheckBox
  Friend WithEvents U53EDO As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents U53NAM As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents U54POB As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents U54NAM As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
