<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0206a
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.DG_Con02 = New System.Windows.Forms.DataGridView()
        Me.C02Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02FehD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02FehH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DG_Con02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Location = New System.Drawing.Point(428, 423)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(147, 13)
        Me.LblCanReg.TabIndex = 177
        Me.LblCanReg.Text = "Registros:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DG_Con02
        '
        Me.DG_Con02.AllowUserToAddRows = False
        Me.DG_Con02.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_Con02.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Con02.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Con02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Con02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Con02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C02Cia, Me.C02Ejr, Me.C02Pdo, Me.C02FehD, Me.C02FehH, Me.BtnVer, Me.BtnSel})
        Me.DG_Con02.Location = New System.Drawing.Point(26, 93)
        Me.DG_Con02.Name = "DG_Con02"
        Me.DG_Con02.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Con02.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG_Con02.RowHeadersWidth = 21
        Me.DG_Con02.Size = New System.Drawing.Size(549, 324)
        Me.DG_Con02.TabIndex = 171
        '
        'C02Cia
        '
        Me.C02Cia.DataPropertyName = "C02Cia"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02Cia.DefaultCellStyle = DataGridViewCellStyle4
        Me.C02Cia.HeaderText = "Cia."
        Me.C02Cia.Name = "C02Cia"
        Me.C02Cia.ReadOnly = True
        Me.C02Cia.Visible = False
        Me.C02Cia.Width = 70
        '
        'C02Ejr
        '
        Me.C02Ejr.DataPropertyName = "C02Ejr"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02Ejr.DefaultCellStyle = DataGridViewCellStyle5
        Me.C02Ejr.HeaderText = "Ejercicio"
        Me.C02Ejr.Name = "C02Ejr"
        Me.C02Ejr.ReadOnly = True
        Me.C02Ejr.Width = 80
        '
        'C02Pdo
        '
        Me.C02Pdo.DataPropertyName = "C02Pdo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02Pdo.DefaultCellStyle = DataGridViewCellStyle6
        Me.C02Pdo.HeaderText = "Periodo"
        Me.C02Pdo.Name = "C02Pdo"
        Me.C02Pdo.ReadOnly = True
        Me.C02Pdo.Width = 80
        '
        'C02FehD
        '
        Me.C02FehD.DataPropertyName = "C02FehD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02FehD.DefaultCellStyle = DataGridViewCellStyle7
        Me.C02FehD.HeaderText = "Fecha Desde"
        Me.C02FehD.Name = "C02FehD"
        Me.C02FehD.ReadOnly = True
        Me.C02FehD.Width = 120
        '
        'C02FehH
        '
        Me.C02FehH.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C02FehH.DataPropertyName = "C02FehH"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C02FehH.DefaultCellStyle = DataGridViewCellStyle8
        Me.C02FehH.HeaderText = "Fecha Hasta"
        Me.C02FehH.Name = "C02FehH"
        Me.C02FehH.ReadOnly = True
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Ejr."
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 60
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.Color.SteelBlue
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(26, 50)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(445, 28)
        Me.LblCia.TabIndex = 173
        Me.LblCia.Text = "Compañía : "
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(478, 19)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(97, 61)
        Me.BtnSalir.TabIndex = 172
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(26, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(445, 28)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "Consulta:   Fechas Fin de Períodos Contables  "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0206a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(600, 443)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DG_Con02)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0206a - (Sagu) Contabilidad General"
        CType(Me.DG_Con02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblCanReg As Label
    Friend WithEvents DG_Con02 As DataGridView
    Friend WithEvents LblCia As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents C02Cia As DataGridViewTextBoxColumn
    Friend WithEvents C02Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C02Pdo As DataGridViewTextBoxColumn
    Friend WithEvents C02FehD As DataGridViewTextBoxColumn
    Friend WithEvents C02FehH As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
