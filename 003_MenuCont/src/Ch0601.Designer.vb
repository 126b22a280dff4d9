<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0601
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC06IdeH = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC06NomH = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmbC06CiaR = New System.Windows.Forms.ComboBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnFuncion = New System.Windows.Forms.Button()
        Me.DG06h = New System.Windows.Forms.DataGridView()
        Me.C06IdeH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06NomH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06CiaR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnAux = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DG06h, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Size = New System.Drawing.Size(535, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "GRUPOS DE AUXILIARES para TODAS las Empresas"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(564, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 18)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Grupo"
        '
        'TxtC06IdeH
        '
        Me.TxtC06IdeH.Location = New System.Drawing.Point(22, 74)
        Me.TxtC06IdeH.Name = "TxtC06IdeH"
        Me.TxtC06IdeH.Size = New System.Drawing.Size(50, 20)
        Me.TxtC06IdeH.TabIndex = 103
        Me.TxtC06IdeH.MaxLength = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(80, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "Descripcion"
        '
        'TxtC06NomH
        '
        Me.TxtC06NomH.Location = New System.Drawing.Point(80, 74)
        Me.TxtC06NomH.Name = "TxtC06NomH"
        Me.TxtC06NomH.Size = New System.Drawing.Size(330, 20)
        Me.TxtC06NomH.TabIndex = 105
        Me.TxtC06NomH.MaxLength = 40
        Me.TxtC06NomH.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(418, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 18)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Cia. S/N"
        '
        'CmbC06CiaR
        '
        Me.CmbC06CiaR.Location = New System.Drawing.Point(418, 74)
        Me.CmbC06CiaR.Name = "CmbC06CiaR"
        Me.CmbC06CiaR.Size = New System.Drawing.Size(50, 21)
        Me.CmbC06CiaR.TabIndex = 107
        Me.CmbC06CiaR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(490, 71)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 26)
        Me.BtnEnter.TabIndex = 108
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnFuncion
        '
        Me.BtnFuncion.BackColor = System.Drawing.Color.Teal
        Me.BtnFuncion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFuncion.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFuncion.Location = New System.Drawing.Point(556, 71)
        Me.BtnFuncion.Name = "BtnFuncion"
        Me.BtnFuncion.Size = New System.Drawing.Size(68, 26)
        Me.BtnFuncion.TabIndex = 109
        Me.BtnFuncion.Text = "Incorporar"
        Me.BtnFuncion.UseVisualStyleBackColor = False
        '
        'DG06h
        '
        Me.DG06h.AllowUserToAddRows = False
        Me.DG06h.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DG06h.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG06h.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DG06h.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG06h.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C06IdeH, Me.C06NomH, Me.C06CiaR, Me.BtnAux, Me.BtnMod, Me.BtnEli})
        Me.DG06h.ReadOnly = True
        Me.DG06h.RowHeadersWidth = 21
        Me.DG06h.Location = New System.Drawing.Point(22, 104)
        Me.DG06h.Name = "DG06h"
        Me.DG06h.Size = New System.Drawing.Size(601, 300)
        Me.DG06h.TabIndex = 110
        '
        'C06IdeH
        '
        Me.C06IdeH.DataPropertyName = "C06IdeH"
        Me.C06IdeH.HeaderText = "Grupo"
        Me.C06IdeH.Name = "C06IdeH"
        Me.C06IdeH.ReadOnly = True
        Me.C06IdeH.Width = 50
        '
        'C06NomH
        '
        Me.C06NomH.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C06NomH.DataPropertyName = "C06NomH"
        Me.C06NomH.HeaderText = "Descripcion"
        Me.C06NomH.Name = "C06NomH"
        Me.C06NomH.ReadOnly = True
        '
        'C06CiaR
        '
        Me.C06CiaR.DataPropertyName = "C06CiaR"
        Me.C06CiaR.HeaderText = "Cia.?"
        Me.C06CiaR.Name = "C06CiaR"
        Me.C06CiaR.ReadOnly = True
        Me.C06CiaR.Width = 50
        '
        'BtnAux
        '
        Me.BtnAux.DataPropertyName = "BtnAux"
        Me.BtnAux.HeaderText = ""
        Me.BtnAux.Name = "BtnAux"
        Me.BtnAux.ReadOnly = True
        Me.BtnAux.Text = "Auxiliares"
        Me.BtnAux.UseColumnTextForButtonValue = True
        Me.BtnAux.Width = 70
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
        Me.LblCanReg.Location = New System.Drawing.Point(22, 408)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 111
        Me.LblCanReg.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 432)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(602, 22)
        Me.LblMsg.TabIndex = 112
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0601
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 470)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtC06IdeH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC06NomH)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CmbC06CiaR)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnFuncion)
        Me.Controls.Add(Me.DG06h)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch0601"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0601 - (Sagu) Grupos de Auxiliares "
        CType(Me.DG06h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtC06IdeH As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtC06NomH As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents CmbC06CiaR As ComboBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnFuncion As Button
    Friend WithEvents DG06h As DataGridView
    Friend WithEvents C06IdeH As DataGridViewTextBoxColumn
    Friend WithEvents C06NomH As DataGridViewTextBoxColumn
    Friend WithEvents C06CiaR As DataGridViewTextBoxColumn
    Friend WithEvents BtnAux As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
