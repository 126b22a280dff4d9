<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0801m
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
        Me.LblCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC08Tip = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.DGCon08a = New System.Windows.Forms.DataGridView()
        Me.C08Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Lok = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C08Niv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DGCon08a, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Text = "TIPOS DE COMPROBANTE y NUMERACION"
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
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(400, 18)
        Me.LblCia.TabIndex = 102
        Me.LblCia.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Tipo de Comprobante"
        '
        'TxtC08Tip
        '
        Me.TxtC08Tip.Location = New System.Drawing.Point(135, 74)
        Me.TxtC08Tip.Name = "TxtC08Tip"
        Me.TxtC08Tip.Size = New System.Drawing.Size(50, 20)
        Me.TxtC08Tip.TabIndex = 104
        Me.TxtC08Tip.MaxLength = 3
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.Teal
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(195, 71)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(60, 26)
        Me.BtnEnter.TabIndex = 105
        Me.BtnEnter.Text = "Enter"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'DGCon08a
        '
        Me.DGCon08a.AllowUserToAddRows = False
        Me.DGCon08a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DGCon08a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon08a.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DGCon08a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon08a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C08Cia, Me.C08Tip, Me.C08Nom, Me.C08Nro, Me.C08Lok, Me.C08Niv, Me.BtnMod})
        Me.DGCon08a.ReadOnly = True
        Me.DGCon08a.RowHeadersWidth = 21
        Me.DGCon08a.Location = New System.Drawing.Point(22, 104)
        Me.DGCon08a.Name = "DGCon08a"
        Me.DGCon08a.Size = New System.Drawing.Size(601, 300)
        Me.DGCon08a.TabIndex = 106
        '
        'C08Cia
        '
        Me.C08Cia.DataPropertyName = "C08Cia"
        Me.C08Cia.HeaderText = "Cia"
        Me.C08Cia.Name = "C08Cia"
        Me.C08Cia.ReadOnly = True
        Me.C08Cia.Visible = False
        Me.C08Cia.Width = 40
        '
        'C08Tip
        '
        Me.C08Tip.DataPropertyName = "C08Tip"
        Me.C08Tip.HeaderText = "Tipo"
        Me.C08Tip.Name = "C08Tip"
        Me.C08Tip.ReadOnly = True
        Me.C08Tip.Width = 50
        '
        'C08Nom
        '
        Me.C08Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C08Nom.DataPropertyName = "C08Nom"
        Me.C08Nom.HeaderText = "Descripcion"
        Me.C08Nom.Name = "C08Nom"
        Me.C08Nom.ReadOnly = True
        '
        'C08Nro
        '
        Me.C08Nro.DataPropertyName = "C08Nro"
        Me.C08Nro.HeaderText = "Ult.Numero"
        Me.C08Nro.Name = "C08Nro"
        Me.C08Nro.ReadOnly = True
        Me.C08Nro.Width = 70
        '
        'C08Lok
        '
        Me.C08Lok.DataPropertyName = "C08Lok"
        Me.C08Lok.HeaderText = "Bloq."
        Me.C08Lok.Name = "C08Lok"
        Me.C08Lok.ReadOnly = True
        Me.C08Lok.Width = 45
        '
        'C08Niv
        '
        Me.C08Niv.DataPropertyName = "C08Niv"
        Me.C08Niv.HeaderText = "Nivel"
        Me.C08Niv.Name = "C08Niv"
        Me.C08Niv.ReadOnly = True
        Me.C08Niv.Width = 45
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modificar"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 70
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 408)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 107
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
        Me.LblMsg.TabIndex = 108
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0801m
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 470)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtC08Tip)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.DGCon08a)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch0801m"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0801m - (Sagu) Tipos de Comprobante "
        CType(Me.DGCon08a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtC08Tip As TextBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents DGCon08a As DataGridView
    Friend WithEvents C08Cia As DataGridViewTextBoxColumn
    Friend WithEvents C08Tip As DataGridViewTextBoxColumn
    Friend WithEvents C08Nom As DataGridViewTextBoxColumn
    Friend WithEvents C08Nro As DataGridViewTextBoxColumn
    Friend WithEvents C08Lok As DataGridViewTextBoxColumn
    Friend WithEvents C08Niv As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
