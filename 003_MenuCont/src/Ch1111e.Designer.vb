<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1111e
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Titulos = New System.Windows.Forms.Label()
        Me.DGSaldo = New System.Windows.Forms.DataGridView()
        Me.C03CTAE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NV1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NV2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NV3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NV4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03NOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11DebEjr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11HabEjr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11DebPdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11HabPdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Size = New System.Drawing.Size(900, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "BALANCE DE COMPROBACION POR CENTRO DE COSTO"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(930, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 26)
        Me.BtnSalir.TabIndex = 101
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Titulos
        '
        Me.Titulos.AutoSize = False
        Me.Titulos.Location = New System.Drawing.Point(22, 50)
        Me.Titulos.Name = "Titulos"
        Me.Titulos.Size = New System.Drawing.Size(900, 36)
        Me.Titulos.TabIndex = 102
        Me.Titulos.Text = ""
        '
        'DGSaldo
        '
        Me.DGSaldo.AllowUserToAddRows = False
        Me.DGSaldo.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DGSaldo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGSaldo.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DGSaldo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSaldo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CTAE, Me.C05NV1, Me.C05NV2, Me.C05NV3, Me.C05NV4, Me.C03NOM, Me.C11SalAnt, Me.C11DebEjr, Me.C11HabEjr, Me.C11DebPdo, Me.C11HabPdo, Me.C11SalAct})
        Me.DGSaldo.ReadOnly = True
        Me.DGSaldo.RowHeadersWidth = 21
        Me.DGSaldo.Location = New System.Drawing.Point(22, 92)
        Me.DGSaldo.Name = "DGSaldo"
        Me.DGSaldo.Size = New System.Drawing.Size(968, 390)
        Me.DGSaldo.TabIndex = 103
        '
        'C03CTAE
        '
        Me.C03CTAE.DataPropertyName = "C03CTAE"
        Me.C03CTAE.HeaderText = "Cuenta"
        Me.C03CTAE.Name = "C03CTAE"
        Me.C03CTAE.ReadOnly = True
        Me.C03CTAE.Width = 100
        '
        'C05NV1
        '
        Me.C05NV1.DataPropertyName = "C05NV1"
        Me.C05NV1.HeaderText = "N1"
        Me.C05NV1.Name = "C05NV1"
        Me.C05NV1.ReadOnly = True
        Me.C05NV1.Width = 30
        '
        'C05NV2
        '
        Me.C05NV2.DataPropertyName = "C05NV2"
        Me.C05NV2.HeaderText = "N2"
        Me.C05NV2.Name = "C05NV2"
        Me.C05NV2.ReadOnly = True
        Me.C05NV2.Width = 30
        '
        'C05NV3
        '
        Me.C05NV3.DataPropertyName = "C05NV3"
        Me.C05NV3.HeaderText = "N3"
        Me.C05NV3.Name = "C05NV3"
        Me.C05NV3.ReadOnly = True
        Me.C05NV3.Width = 30
        '
        'C05NV4
        '
        Me.C05NV4.DataPropertyName = "C05NV4"
        Me.C05NV4.HeaderText = "N4"
        Me.C05NV4.Name = "C05NV4"
        Me.C05NV4.ReadOnly = True
        Me.C05NV4.Width = 30
        '
        'C03NOM
        '
        Me.C03NOM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03NOM.DataPropertyName = "C03NOM"
        Me.C03NOM.HeaderText = "Nombre"
        Me.C03NOM.Name = "C03NOM"
        Me.C03NOM.ReadOnly = True
        '
        'C11SalAnt
        '
        Me.C11SalAnt.DataPropertyName = "C11SalAnt"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.C11SalAnt.DefaultCellStyle = DataGridViewCellStyle2
        Me.C11SalAnt.HeaderText = "Saldo Anterior"
        Me.C11SalAnt.Name = "C11SalAnt"
        Me.C11SalAnt.ReadOnly = True
        Me.C11SalAnt.Width = 95
        '
        'C11DebEjr
        '
        Me.C11DebEjr.DataPropertyName = "C11DebEjr"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.C11DebEjr.DefaultCellStyle = DataGridViewCellStyle3
        Me.C11DebEjr.HeaderText = "Debe Ejercicio"
        Me.C11DebEjr.Name = "C11DebEjr"
        Me.C11DebEjr.ReadOnly = True
        Me.C11DebEjr.Width = 95
        '
        'C11HabEjr
        '
        Me.C11HabEjr.DataPropertyName = "C11HabEjr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.C11HabEjr.DefaultCellStyle = DataGridViewCellStyle4
        Me.C11HabEjr.HeaderText = "Haber Ejercicio"
        Me.C11HabEjr.Name = "C11HabEjr"
        Me.C11HabEjr.ReadOnly = True
        Me.C11HabEjr.Width = 95
        '
        'C11DebPdo
        '
        Me.C11DebPdo.DataPropertyName = "C11DebPdo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C11DebPdo.DefaultCellStyle = DataGridViewCellStyle5
        Me.C11DebPdo.HeaderText = "Debe Periodo"
        Me.C11DebPdo.Name = "C11DebPdo"
        Me.C11DebPdo.ReadOnly = True
        Me.C11DebPdo.Width = 95
        '
        'C11HabPdo
        '
        Me.C11HabPdo.DataPropertyName = "C11HabPdo"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.C11HabPdo.DefaultCellStyle = DataGridViewCellStyle6
        Me.C11HabPdo.HeaderText = "Haber Periodo"
        Me.C11HabPdo.Name = "C11HabPdo"
        Me.C11HabPdo.ReadOnly = True
        Me.C11HabPdo.Width = 95
        '
        'C11SalAct
        '
        Me.C11SalAct.DataPropertyName = "C11SalAct"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.C11SalAct.DefaultCellStyle = DataGridViewCellStyle7
        Me.C11SalAct.HeaderText = "Saldo Actual"
        Me.C11SalAct.Name = "C11SalAct"
        Me.C11SalAct.ReadOnly = True
        Me.C11SalAct.Width = 95
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 486)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(400, 18)
        Me.LblCanReg.TabIndex = 104
        Me.LblCanReg.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 508)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(970, 22)
        Me.LblMsg.TabIndex = 105
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1111e
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1011, 540)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Titulos)
        Me.Controls.Add(Me.DGSaldo)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1111e"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1111e - (Sagu) Balance por Centro de Costo "
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Titulos As Label
    Friend WithEvents DGSaldo As DataGridView
    Friend WithEvents C03CTAE As DataGridViewTextBoxColumn
    Friend WithEvents C05NV1 As DataGridViewTextBoxColumn
    Friend WithEvents C05NV2 As DataGridViewTextBoxColumn
    Friend WithEvents C05NV3 As DataGridViewTextBoxColumn
    Friend WithEvents C05NV4 As DataGridViewTextBoxColumn
    Friend WithEvents C03NOM As DataGridViewTextBoxColumn
    Friend WithEvents C11SalAnt As DataGridViewTextBoxColumn
    Friend WithEvents C11DebEjr As DataGridViewTextBoxColumn
    Friend WithEvents C11HabEjr As DataGridViewTextBoxColumn
    Friend WithEvents C11DebPdo As DataGridViewTextBoxColumn
    Friend WithEvents C11HabPdo As DataGridViewTextBoxColumn
    Friend WithEvents C11SalAct As DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
