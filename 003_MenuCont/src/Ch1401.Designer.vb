<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1401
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
        Me.BtnNuevo = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.DgCon14 = New System.Windows.Forms.DataGridView()
        Me.C14IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14St1N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DgCon14, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Text = "COMPROBANTES CONTABLES: Incorporar o Modificar"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnNuevo
        '
        Me.BtnNuevo.BackColor = System.Drawing.Color.Teal
        Me.BtnNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNuevo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNuevo.Location = New System.Drawing.Point(750, 20)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(70, 26)
        Me.BtnNuevo.TabIndex = 101
        Me.BtnNuevo.Text = "Nuevo"
        Me.BtnNuevo.UseVisualStyleBackColor = False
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
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(600, 18)
        Me.LblCia.TabIndex = 103
        Me.LblCia.Text = ""
        '
        'DgCon14
        '
        Me.DgCon14.AllowUserToAddRows = False
        Me.DgCon14.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon14.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon14.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DgCon14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C14IdeCpb, Me.C14EyP, Me.C14Tip, Me.C14Nro, Me.C14Cpb, Me.C14Feh, Me.C14Can, Me.C14St1N, Me.C07Nom, Me.C14Mon, Me.BtnMod})
        Me.DgCon14.ReadOnly = True
        Me.DgCon14.RowHeadersWidth = 21
        Me.DgCon14.Location = New System.Drawing.Point(22, 76)
        Me.DgCon14.Name = "DgCon14"
        Me.DgCon14.Size = New System.Drawing.Size(864, 330)
        Me.DgCon14.TabIndex = 104
        '
        'C14IdeCpb
        '
        Me.C14IdeCpb.DataPropertyName = "C14IdeCpb"
        Me.C14IdeCpb.HeaderText = "I.D."
        Me.C14IdeCpb.Name = "C14IdeCpb"
        Me.C14IdeCpb.ReadOnly = True
        Me.C14IdeCpb.Width = 60
        '
        'C14EyP
        '
        Me.C14EyP.DataPropertyName = "C14EyP"
        Me.C14EyP.HeaderText = "Ejr-Pdo"
        Me.C14EyP.Name = "C14EyP"
        Me.C14EyP.ReadOnly = True
        Me.C14EyP.Width = 60
        '
        'C14Tip
        '
        Me.C14Tip.DataPropertyName = "C14Tip"
        Me.C14Tip.HeaderText = "Tipo"
        Me.C14Tip.Name = "C14Tip"
        Me.C14Tip.ReadOnly = True
        Me.C14Tip.Width = 40
        '
        'C14Nro
        '
        Me.C14Nro.DataPropertyName = "C14Nro"
        Me.C14Nro.HeaderText = "Nro."
        Me.C14Nro.Name = "C14Nro"
        Me.C14Nro.ReadOnly = True
        Me.C14Nro.Width = 55
        '
        'C14Cpb
        '
        Me.C14Cpb.DataPropertyName = "C14Cpb"
        Me.C14Cpb.HeaderText = "Cpb."
        Me.C14Cpb.Name = "C14Cpb"
        Me.C14Cpb.ReadOnly = True
        Me.C14Cpb.Width = 55
        '
        'C14Feh
        '
        Me.C14Feh.DataPropertyName = "C14Feh"
        Me.C14Feh.HeaderText = "Fecha"
        Me.C14Feh.Name = "C14Feh"
        Me.C14Feh.ReadOnly = True
        Me.C14Feh.Width = 80
        '
        'C14Can
        '
        Me.C14Can.DataPropertyName = "C14Can"
        Me.C14Can.HeaderText = "Lineas"
        Me.C14Can.Name = "C14Can"
        Me.C14Can.ReadOnly = True
        Me.C14Can.Width = 50
        '
        'C14St1N
        '
        Me.C14St1N.DataPropertyName = "C14St1N"
        Me.C14St1N.HeaderText = "Status"
        Me.C14St1N.Name = "C14St1N"
        Me.C14St1N.ReadOnly = True
        Me.C14St1N.Width = 70
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "Concepto"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C14Mon
        '
        Me.C14Mon.DataPropertyName = "C14Mon"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.C14Mon.DefaultCellStyle = DataGridViewCellStyle2
        Me.C14Mon.HeaderText = "Monto"
        Me.C14Mon.Name = "C14Mon"
        Me.C14Mon.ReadOnly = True
        Me.C14Mon.Width = 90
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
        Me.LblCanReg.Location = New System.Drawing.Point(22, 410)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 105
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
        Me.LblMsg.TabIndex = 106
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1401
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(901, 480)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.DgCon14)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1401"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1401 - (Sagu) Comprobantes en Proceso "
        CType(Me.DgCon14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnNuevo As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents DgCon14 As DataGridView
    Friend WithEvents C14IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C14EyP As DataGridViewTextBoxColumn
    Friend WithEvents C14Tip As DataGridViewTextBoxColumn
    Friend WithEvents C14Nro As DataGridViewTextBoxColumn
    Friend WithEvents C14Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C14Feh As DataGridViewTextBoxColumn
    Friend WithEvents C14Can As DataGridViewTextBoxColumn
    Friend WithEvents C14St1N As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C14Mon As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
