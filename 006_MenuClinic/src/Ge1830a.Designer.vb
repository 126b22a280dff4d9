<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1830a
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1830a))
        Me.DGGes19 = New System.Windows.Forms.DataGridView()
        Me.PanelBtn = New System.Windows.Forms.Panel()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Step = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H4Ct1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H4Ct2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H4Ct3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G18H4Tex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnAdd = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DGGes19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBtn.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGGes19
        '
        Me.DGGes19.AllowUserToAddRows = False
        Me.DGGes19.AllowUserToDeleteRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Azure
        Me.DGGes19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DGGes19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGGes19.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGGes19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DGGes19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGGes19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Step, Me.G18H4Ct1, Me.G18H4Ct2, Me.G18H4Ct3, Me.G18H4Tex, Me.BtnAdd, Me.BtnMod, Me.BtnVer})
        Me.DGGes19.Location = New System.Drawing.Point(27, 104)
        Me.DGGes19.Name = "DGGes19"
        Me.DGGes19.RowHeadersWidth = 21
        Me.DGGes19.Size = New System.Drawing.Size(1200, 658)
        Me.DGGes19.TabIndex = 196
        '
        'PanelBtn
        '
        Me.PanelBtn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PanelBtn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBtn.Controls.Add(Me.BtnEnter)
        Me.PanelBtn.Controls.Add(Me.BtnSalir)
        Me.PanelBtn.Location = New System.Drawing.Point(1002, 17)
        Me.PanelBtn.Name = "PanelBtn"
        Me.PanelBtn.Size = New System.Drawing.Size(222, 80)
        Me.PanelBtn.TabIndex = 192
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnEnter.BackgroundImage = Global.MenuClinic.My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEnter.FlatAppearance.BorderSize = 0
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.Color.Black
        Me.BtnEnter.Location = New System.Drawing.Point(9, 18)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(90, 40)
        Me.BtnEnter.TabIndex = 191
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.BackgroundImage = Global.MenuClinic.My.Resources.Resources.LanmedexTecla1
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.BorderSize = 0
        Me.BtnSalir.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(114, 18)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(90, 40)
        Me.BtnSalir.TabIndex = 5
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblTitulo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTitulo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTitulo.Location = New System.Drawing.Point(27, 57)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(877, 39)
        Me.LblTitulo.TabIndex = 195
        Me.LblTitulo.Text = "Report of goals achieved on each appointment according to a pre-defined target."
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblClt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblClt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblClt.Location = New System.Drawing.Point(27, 17)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(877, 39)
        Me.LblClt.TabIndex = 197
        Me.LblClt.Text = "CUSTOMER: "
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Ide.DefaultCellStyle = DataGridViewCellStyle1
        Me.G19Ide.HeaderText = "App.ID."
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.Width = 80
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle2
        Me.G19Date.HeaderText = "App. Date"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.Width = 90
        '
        'G19Step
        '
        Me.G19Step.DataPropertyName = "G19Step"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Step.DefaultCellStyle = DataGridViewCellStyle3
        Me.G19Step.HeaderText = "Status"
        Me.G19Step.Name = "G19Step"
        Me.G19Step.Visible = False
        Me.G19Step.Width = 50
        '
        'G18H4Ct1
        '
        Me.G18H4Ct1.DataPropertyName = "G18H4Ct1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G18H4Ct1.DefaultCellStyle = DataGridViewCellStyle4
        Me.G18H4Ct1.HeaderText = "Ct1"
        Me.G18H4Ct1.Name = "G18H4Ct1"
        Me.G18H4Ct1.Width = 30
        '
        'G18H4Ct2
        '
        Me.G18H4Ct2.DataPropertyName = "G18H4Ct2"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G18H4Ct2.DefaultCellStyle = DataGridViewCellStyle7
        Me.G18H4Ct2.HeaderText = "Ct2"
        Me.G18H4Ct2.Name = "G18H4Ct2"
        Me.G18H4Ct2.Width = 30
        '
        'G18H4Ct3
        '
        Me.G18H4Ct3.DataPropertyName = "G18H4Ct3"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G18H4Ct3.DefaultCellStyle = DataGridViewCellStyle8
        Me.G18H4Ct3.HeaderText = "Ct3"
        Me.G18H4Ct3.Name = "G18H4Ct3"
        Me.G18H4Ct3.Width = 30
        '
        'G18H4Tex
        '
        Me.G18H4Tex.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G18H4Tex.DataPropertyName = "G18H4Tex"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.G18H4Tex.DefaultCellStyle = DataGridViewCellStyle9
        Me.G18H4Tex.HeaderText = "Descrption (DIAGNOSIS)"
        Me.G18H4Tex.Name = "G18H4Tex"
        '
        'BtnAdd
        '
        Me.BtnAdd.DataPropertyName = "BtnAdd"
        Me.BtnAdd.HeaderText = ""
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseColumnTextForButtonValue = True
        Me.BtnAdd.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'Ge1830a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1254, 784)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.DGGes19)
        Me.Controls.Add(Me.PanelBtn)
        Me.Controls.Add(Me.LblTitulo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Ge1830a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1830a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGGes19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBtn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGGes19 As DataGridView
    Friend WithEvents PanelBtn As Panel
    Public WithEvents BtnEnter As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTitulo As Label
    Friend WithEvents LblClt As Label
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Step As DataGridViewTextBoxColumn
    Friend WithEvents G18H4Ct1 As DataGridViewTextBoxColumn
    Friend WithEvents G18H4Ct2 As DataGridViewTextBoxColumn
    Friend WithEvents G18H4Ct3 As DataGridViewTextBoxColumn
    Friend WithEvents G18H4Tex As DataGridViewTextBoxColumn
    Friend WithEvents BtnAdd As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
End Class
