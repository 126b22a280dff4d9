<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3203a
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
        Me.BtnArchivo = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCta = New System.Windows.Forms.Label()
        Me.DgCon36 = New System.Windows.Forms.DataGridView()
        Me.C36Ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36Fecha = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36MonH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36Memo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C36Err = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnPasar = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DgCon36, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Size = New System.Drawing.Size(720, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "CARGAR ESTADO DE CUENTA DEL BANCO"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnArchivo
        '
        Me.BtnArchivo.BackColor = System.Drawing.Color.Teal
        Me.BtnArchivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnArchivo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnArchivo.Location = New System.Drawing.Point(750, 20)
        Me.BtnArchivo.Name = "BtnArchivo"
        Me.BtnArchivo.Size = New System.Drawing.Size(70, 26)
        Me.BtnArchivo.TabIndex = 101
        Me.BtnArchivo.Text = "Archivo"
        Me.BtnArchivo.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(826, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 102
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCta
        '
        Me.LblCta.AutoSize = False
        Me.LblCta.Location = New System.Drawing.Point(22, 52)
        Me.LblCta.Name = "LblCta"
        Me.LblCta.Size = New System.Drawing.Size(864, 18)
        Me.LblCta.TabIndex = 103
        Me.LblCta.Text = ""
        '
        'DgCon36
        '
        Me.DgCon36.AllowUserToAddRows = False
        Me.DgCon36.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon36.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon36.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DgCon36.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon36.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C36Ord, Me.C36Fecha, Me.C36Nro, Me.C36MonD, Me.C36MonH, Me.C36Memo, Me.C36Err})
        Me.DgCon36.ReadOnly = True
        Me.DgCon36.RowHeadersWidth = 21
        Me.DgCon36.Location = New System.Drawing.Point(22, 76)
        Me.DgCon36.Name = "DgCon36"
        Me.DgCon36.Size = New System.Drawing.Size(864, 330)
        Me.DgCon36.TabIndex = 104
        '
        'C36Ord
        '
        Me.C36Ord.DataPropertyName = "C36Ord"
        Me.C36Ord.HeaderText = "Orden"
        Me.C36Ord.Name = "C36Ord"
        Me.C36Ord.ReadOnly = True
        Me.C36Ord.Width = 50
        '
        'C36Fecha
        '
        Me.C36Fecha.DataPropertyName = "C36Fecha"
        Me.C36Fecha.HeaderText = "Fecha"
        Me.C36Fecha.Name = "C36Fecha"
        Me.C36Fecha.ReadOnly = True
        Me.C36Fecha.Width = 80
        '
        'C36Nro
        '
        Me.C36Nro.DataPropertyName = "C36Nro"
        Me.C36Nro.HeaderText = "Referencia"
        Me.C36Nro.Name = "C36Nro"
        Me.C36Nro.ReadOnly = True
        Me.C36Nro.Width = 90
        '
        'C36MonD
        '
        Me.C36MonD.DataPropertyName = "C36MonD"
        Me.C36MonD.HeaderText = "Debe"
        Me.C36MonD.Name = "C36MonD"
        Me.C36MonD.ReadOnly = True
        Me.C36MonD.Width = 100
        '
        'C36MonH
        '
        Me.C36MonH.DataPropertyName = "C36MonH"
        Me.C36MonH.HeaderText = "Haber"
        Me.C36MonH.Name = "C36MonH"
        Me.C36MonH.ReadOnly = True
        Me.C36MonH.Width = 100
        '
        'C36Memo
        '
        Me.C36Memo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C36Memo.DataPropertyName = "C36Memo"
        Me.C36Memo.HeaderText = "Memo"
        Me.C36Memo.Name = "C36Memo"
        Me.C36Memo.ReadOnly = True
        '
        'C36Err
        '
        Me.C36Err.DataPropertyName = "C36Err"
        Me.C36Err.HeaderText = "Error"
        Me.C36Err.Name = "C36Err"
        Me.C36Err.ReadOnly = True
        Me.C36Err.Width = 120
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 410)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(500, 18)
        Me.LblCanReg.TabIndex = 105
        Me.LblCanReg.Text = ""
        '
        'BtnPasar
        '
        Me.BtnPasar.BackColor = System.Drawing.Color.Teal
        Me.BtnPasar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPasar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPasar.Location = New System.Drawing.Point(760, 407)
        Me.BtnPasar.Name = "BtnPasar"
        Me.BtnPasar.Size = New System.Drawing.Size(126, 26)
        Me.BtnPasar.TabIndex = 106
        Me.BtnPasar.Text = "Pasar a Conciliacion"
        Me.BtnPasar.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 434)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(866, 22)
        Me.LblMsg.TabIndex = 107
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch3203a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(901, 480)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnArchivo)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCta)
        Me.Controls.Add(Me.DgCon36)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnPasar)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch3203a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch3203a - (Sagu) Estado de Cuenta del Banco "
        CType(Me.DgCon36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnArchivo As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCta As Label
    Friend WithEvents DgCon36 As DataGridView
    Friend WithEvents C36Ord As DataGridViewTextBoxColumn
    Friend WithEvents C36Fecha As DataGridViewTextBoxColumn
    Friend WithEvents C36Nro As DataGridViewTextBoxColumn
    Friend WithEvents C36MonD As DataGridViewTextBoxColumn
    Friend WithEvents C36MonH As DataGridViewTextBoxColumn
    Friend WithEvents C36Memo As DataGridViewTextBoxColumn
    Friend WithEvents C36Err As DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnPasar As Button
    Friend WithEvents LblMsg As Label
End Class
