<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0501c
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblNv1T = New System.Windows.Forms.Label()
        Me.TxtC05Nv1 = New System.Windows.Forms.TextBox()
        Me.LblNv2T = New System.Windows.Forms.Label()
        Me.TxtC05Nv2 = New System.Windows.Forms.TextBox()
        Me.LblNv3T = New System.Windows.Forms.Label()
        Me.TxtC05Nv3 = New System.Windows.Forms.TextBox()
        Me.LblNv4T = New System.Windows.Forms.Label()
        Me.TxtC05Nv4 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC05Nom = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmbC05Top = New System.Windows.Forms.ComboBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnFuncion = New System.Windows.Forms.Button()
        Me.DGCon05c = New System.Windows.Forms.DataGridView()
        Me.C05CdCE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DGCon05c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(595, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "CENTROS DE COSTO"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(624, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblNv1T
        '
        Me.LblNv1T.AutoSize = False
        Me.LblNv1T.Location = New System.Drawing.Point(22, 56)
        Me.LblNv1T.Name = "LblNv1T"
        Me.LblNv1T.Size = New System.Drawing.Size(45, 18)
        Me.LblNv1T.TabIndex = 102
        Me.LblNv1T.Text = "N1"
        '
        'TxtC05Nv1
        '
        Me.TxtC05Nv1.Location = New System.Drawing.Point(22, 74)
        Me.TxtC05Nv1.Name = "TxtC05Nv1"
        Me.TxtC05Nv1.Size = New System.Drawing.Size(40, 20)
        Me.TxtC05Nv1.TabIndex = 103
        Me.TxtC05Nv1.MaxLength = 2
        '
        'LblNv2T
        '
        Me.LblNv2T.AutoSize = False
        Me.LblNv2T.Location = New System.Drawing.Point(70, 56)
        Me.LblNv2T.Name = "LblNv2T"
        Me.LblNv2T.Size = New System.Drawing.Size(45, 18)
        Me.LblNv2T.TabIndex = 104
        Me.LblNv2T.Text = "N2"
        '
        'TxtC05Nv2
        '
        Me.TxtC05Nv2.Location = New System.Drawing.Point(70, 74)
        Me.TxtC05Nv2.Name = "TxtC05Nv2"
        Me.TxtC05Nv2.Size = New System.Drawing.Size(40, 20)
        Me.TxtC05Nv2.TabIndex = 105
        Me.TxtC05Nv2.MaxLength = 2
        '
        'LblNv3T
        '
        Me.LblNv3T.AutoSize = False
        Me.LblNv3T.Location = New System.Drawing.Point(118, 56)
        Me.LblNv3T.Name = "LblNv3T"
        Me.LblNv3T.Size = New System.Drawing.Size(45, 18)
        Me.LblNv3T.TabIndex = 106
        Me.LblNv3T.Text = "N3"
        '
        'TxtC05Nv3
        '
        Me.TxtC05Nv3.Location = New System.Drawing.Point(118, 74)
        Me.TxtC05Nv3.Name = "TxtC05Nv3"
        Me.TxtC05Nv3.Size = New System.Drawing.Size(40, 20)
        Me.TxtC05Nv3.TabIndex = 107
        Me.TxtC05Nv3.MaxLength = 2
        '
        'LblNv4T
        '
        Me.LblNv4T.AutoSize = False
        Me.LblNv4T.Location = New System.Drawing.Point(166, 56)
        Me.LblNv4T.Name = "LblNv4T"
        Me.LblNv4T.Size = New System.Drawing.Size(45, 18)
        Me.LblNv4T.TabIndex = 108
        Me.LblNv4T.Text = "N4"
        '
        'TxtC05Nv4
        '
        Me.TxtC05Nv4.Location = New System.Drawing.Point(166, 74)
        Me.TxtC05Nv4.Name = "TxtC05Nv4"
        Me.TxtC05Nv4.Size = New System.Drawing.Size(40, 20)
        Me.TxtC05Nv4.TabIndex = 109
        Me.TxtC05Nv4.MaxLength = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = False
        Me.Label5.Location = New System.Drawing.Point(214, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 18)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Descripcion"
        '
        'TxtC05Nom
        '
        Me.TxtC05Nom.Location = New System.Drawing.Point(214, 74)
        Me.TxtC05Nom.Name = "TxtC05Nom"
        Me.TxtC05Nom.Size = New System.Drawing.Size(260, 20)
        Me.TxtC05Nom.TabIndex = 111
        Me.TxtC05Nom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtC05Nom.MaxLength = 40
        '
        'Label6
        '
        Me.Label6.AutoSize = False
        Me.Label6.Location = New System.Drawing.Point(480, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.TabIndex = 112
        Me.Label6.Text = "T/M"
        '
        'CmbC05Top
        '
        Me.CmbC05Top.Location = New System.Drawing.Point(480, 74)
        Me.CmbC05Top.Name = "CmbC05Top"
        Me.CmbC05Top.Size = New System.Drawing.Size(40, 21)
        Me.CmbC05Top.TabIndex = 113
        Me.CmbC05Top.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(528, 71)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 26)
        Me.BtnEnter.TabIndex = 114
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnFuncion
        '
        Me.BtnFuncion.BackColor = System.Drawing.Color.Teal
        Me.BtnFuncion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFuncion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFuncion.Location = New System.Drawing.Point(594, 71)
        Me.BtnFuncion.Name = "BtnFuncion"
        Me.BtnFuncion.Size = New System.Drawing.Size(90, 26)
        Me.BtnFuncion.TabIndex = 115
        Me.BtnFuncion.Text = "Incorporar"
        Me.BtnFuncion.UseVisualStyleBackColor = False
        '
        'DGCon05c
        '
        Me.DGCon05c.AllowUserToAddRows = False
        Me.DGCon05c.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DGCon05c.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon05c.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DGCon05c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon05c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05CdCE, Me.C05Nv1, Me.C05Nv2, Me.C05Nv3, Me.C05Nv4, Me.C05Nom, Me.C05Top, Me.BtnMod, Me.BtnEli})
        Me.DGCon05c.ReadOnly = True
        Me.DGCon05c.RowHeadersWidth = 21
        Me.DGCon05c.Location = New System.Drawing.Point(22, 104)
        Me.DGCon05c.Name = "DGCon05c"
        Me.DGCon05c.Size = New System.Drawing.Size(662, 330)
        Me.DGCon05c.TabIndex = 116
        '
        'C05CdCE
        '
        Me.C05CdCE.DataPropertyName = "C05CdCE"
        Me.C05CdCE.HeaderText = "Centro"
        Me.C05CdCE.Name = "C05CdCE"
        Me.C05CdCE.ReadOnly = True
        Me.C05CdCE.Width = 100
        '
        'C05Nv1
        '
        Me.C05Nv1.DataPropertyName = "C05Nv1"
        Me.C05Nv1.HeaderText = "N1"
        Me.C05Nv1.Name = "C05Nv1"
        Me.C05Nv1.ReadOnly = True
        Me.C05Nv1.Width = 35
        '
        'C05Nv2
        '
        Me.C05Nv2.DataPropertyName = "C05Nv2"
        Me.C05Nv2.HeaderText = "N2"
        Me.C05Nv2.Name = "C05Nv2"
        Me.C05Nv2.ReadOnly = True
        Me.C05Nv2.Width = 35
        '
        'C05Nv3
        '
        Me.C05Nv3.DataPropertyName = "C05Nv3"
        Me.C05Nv3.HeaderText = "N3"
        Me.C05Nv3.Name = "C05Nv3"
        Me.C05Nv3.ReadOnly = True
        Me.C05Nv3.Width = 35
        '
        'C05Nv4
        '
        Me.C05Nv4.DataPropertyName = "C05Nv4"
        Me.C05Nv4.HeaderText = "N4"
        Me.C05Nv4.Name = "C05Nv4"
        Me.C05Nv4.ReadOnly = True
        Me.C05Nv4.Width = 35
        '
        'C05Nom
        '
        Me.C05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C05Nom.DataPropertyName = "C05Nom"
        Me.C05Nom.HeaderText = "Descripcion"
        Me.C05Nom.Name = "C05Nom"
        Me.C05Nom.ReadOnly = True
        '
        'C05Top
        '
        Me.C05Top.DataPropertyName = "C05Top"
        Me.C05Top.HeaderText = "T/M"
        Me.C05Top.Name = "C05Top"
        Me.C05Top.ReadOnly = True
        Me.C05Top.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modificar"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 65
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eliminar"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 60
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 438)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 117
        Me.LblCanReg.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 462)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(662, 22)
        Me.LblMsg.TabIndex = 118
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0501c
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(701, 500)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblNv1T)
        Me.Controls.Add(Me.TxtC05Nv1)
        Me.Controls.Add(Me.LblNv2T)
        Me.Controls.Add(Me.TxtC05Nv2)
        Me.Controls.Add(Me.LblNv3T)
        Me.Controls.Add(Me.TxtC05Nv3)
        Me.Controls.Add(Me.LblNv4T)
        Me.Controls.Add(Me.TxtC05Nv4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC05Nom)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CmbC05Top)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnFuncion)
        Me.Controls.Add(Me.DGCon05c)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch0501c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0501c - (Sagu) Centros de Costo del Grupo "
        CType(Me.DGCon05c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblNv1T As Label
    Friend WithEvents TxtC05Nv1 As TextBox
    Friend WithEvents LblNv2T As Label
    Friend WithEvents TxtC05Nv2 As TextBox
    Friend WithEvents LblNv3T As Label
    Friend WithEvents TxtC05Nv3 As TextBox
    Friend WithEvents LblNv4T As Label
    Friend WithEvents TxtC05Nv4 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtC05Nom As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CmbC05Top As ComboBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnFuncion As Button
    Friend WithEvents DGCon05c As DataGridView
    Friend WithEvents C05CdCE As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv2 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv3 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv4 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C05Top As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
