<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1601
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.DgCon16 = New System.Windows.Forms.DataGridView()
        Me.C16IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Cpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C16Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DgCon16, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Size = New System.Drawing.Size(790, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "COMPROBANTES AUTOMATICOS: Modificar o Eliminar"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(600, 18)
        Me.LblCia.TabIndex = 102
        Me.LblCia.Text = ""
        '
        'DgCon16
        '
        Me.DgCon16.AllowUserToAddRows = False
        Me.DgCon16.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon16.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon16.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DgCon16.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon16.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C16IdeCpb, Me.C16EyP, Me.C16Tip, Me.C16Cpb, Me.C16Feh, Me.C16Can, Me.C16St1, Me.C16Sys, Me.C16Cpt, Me.C16Mon, Me.BtnMod, Me.BtnDel})
        Me.DgCon16.ReadOnly = True
        Me.DgCon16.RowHeadersWidth = 21
        Me.DgCon16.Location = New System.Drawing.Point(22, 76)
        Me.DgCon16.Name = "DgCon16"
        Me.DgCon16.Size = New System.Drawing.Size(864, 330)
        Me.DgCon16.TabIndex = 103
        '
        'C16IdeCpb
        '
        Me.C16IdeCpb.DataPropertyName = "C16IdeCpb"
        Me.C16IdeCpb.HeaderText = "I.D."
        Me.C16IdeCpb.Name = "C16IdeCpb"
        Me.C16IdeCpb.ReadOnly = True
        Me.C16IdeCpb.Width = 60
        '
        'C16EyP
        '
        Me.C16EyP.DataPropertyName = "C16EyP"
        Me.C16EyP.HeaderText = "Ejr-Pdo"
        Me.C16EyP.Name = "C16EyP"
        Me.C16EyP.ReadOnly = True
        Me.C16EyP.Width = 60
        '
        'C16Tip
        '
        Me.C16Tip.DataPropertyName = "C16Tip"
        Me.C16Tip.HeaderText = "Tipo"
        Me.C16Tip.Name = "C16Tip"
        Me.C16Tip.ReadOnly = True
        Me.C16Tip.Width = 40
        '
        'C16Cpb
        '
        Me.C16Cpb.DataPropertyName = "C16Cpb"
        Me.C16Cpb.HeaderText = "Cpb."
        Me.C16Cpb.Name = "C16Cpb"
        Me.C16Cpb.ReadOnly = True
        Me.C16Cpb.Width = 55
        '
        'C16Feh
        '
        Me.C16Feh.DataPropertyName = "C16Feh"
        Me.C16Feh.HeaderText = "Fecha"
        Me.C16Feh.Name = "C16Feh"
        Me.C16Feh.ReadOnly = True
        Me.C16Feh.Width = 80
        '
        'C16Can
        '
        Me.C16Can.DataPropertyName = "C16Can"
        Me.C16Can.HeaderText = "Lineas"
        Me.C16Can.Name = "C16Can"
        Me.C16Can.ReadOnly = True
        Me.C16Can.Width = 50
        '
        'C16St1
        '
        Me.C16St1.DataPropertyName = "C16St1"
        Me.C16St1.HeaderText = "Sts."
        Me.C16St1.Name = "C16St1"
        Me.C16St1.ReadOnly = True
        Me.C16St1.Width = 40
        '
        'C16Sys
        '
        Me.C16Sys.DataPropertyName = "C16Sys"
        Me.C16Sys.HeaderText = "Sist."
        Me.C16Sys.Name = "C16Sys"
        Me.C16Sys.ReadOnly = True
        Me.C16Sys.Width = 40
        '
        'C16Cpt
        '
        Me.C16Cpt.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C16Cpt.DataPropertyName = "C16Cpt"
        Me.C16Cpt.HeaderText = "Concepto"
        Me.C16Cpt.Name = "C16Cpt"
        Me.C16Cpt.ReadOnly = True
        '
        'C16Mon
        '
        Me.C16Mon.DataPropertyName = "C16Mon"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.C16Mon.DefaultCellStyle = DataGridViewCellStyle2
        Me.C16Mon.HeaderText = "Monto"
        Me.C16Mon.Name = "C16Mon"
        Me.C16Mon.ReadOnly = True
        Me.C16Mon.Width = 90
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
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Eliminar"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 65
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 410)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 104
        Me.LblCanReg.Text = ""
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
        Me.LblMsg.TabIndex = 105
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1601
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(901, 480)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.DgCon16)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1601"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1601 - (Sagu) Comprobantes Automaticos "
        CType(Me.DgCon16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents DgCon16 As DataGridView
    Friend WithEvents C16IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C16EyP As DataGridViewTextBoxColumn
    Friend WithEvents C16Tip As DataGridViewTextBoxColumn
    Friend WithEvents C16Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C16Feh As DataGridViewTextBoxColumn
    Friend WithEvents C16Can As DataGridViewTextBoxColumn
    Friend WithEvents C16St1 As DataGridViewTextBoxColumn
    Friend WithEvents C16Sys As DataGridViewTextBoxColumn
    Friend WithEvents C16Cpt As DataGridViewTextBoxColumn
    Friend WithEvents C16Mon As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
