<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1112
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Titulos = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtEjr = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtPdoD = New System.Windows.Forms.TextBox()
        Me.TxtPdoH = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.DGSaldo = New System.Windows.Forms.DataGridView()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C06AuxE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05CdCE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C13TipCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11MonDeb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11MonHab = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.LblTit.Text = "DIARIO DE MAYOR"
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
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(620, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Ejercicio"
        '
        'TxtEjr
        '
        Me.TxtEjr.Location = New System.Drawing.Point(675, 50)
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.Size = New System.Drawing.Size(45, 20)
        Me.TxtEjr.TabIndex = 104
        Me.TxtEjr.MaxLength = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(725, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Periodo"
        '
        'TxtPdoD
        '
        Me.TxtPdoD.Location = New System.Drawing.Point(785, 50)
        Me.TxtPdoD.Name = "TxtPdoD"
        Me.TxtPdoD.Size = New System.Drawing.Size(30, 20)
        Me.TxtPdoD.TabIndex = 106
        Me.TxtPdoD.MaxLength = 2
        '
        'TxtPdoH
        '
        Me.TxtPdoH.Location = New System.Drawing.Point(820, 50)
        Me.TxtPdoH.Name = "TxtPdoH"
        Me.TxtPdoH.Size = New System.Drawing.Size(30, 20)
        Me.TxtPdoH.TabIndex = 107
        Me.TxtPdoH.MaxLength = 2
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(860, 47)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(60, 26)
        Me.BtnBuscar.TabIndex = 108
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DGSaldo
        '
        Me.DGSaldo.AllowUserToAddRows = False
        Me.DGSaldo.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DGSaldo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGSaldo.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DGSaldo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSaldo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C06AuxE, Me.C05CdCE, Me.C03Nom, Me.C13Feh, Me.C13TipCpb, Me.C07Nom, Me.C11SalAnt, Me.C11MonDeb, Me.C11MonHab, Me.C11SalAct})
        Me.DGSaldo.ReadOnly = True
        Me.DGSaldo.RowHeadersWidth = 21
        Me.DGSaldo.Location = New System.Drawing.Point(22, 92)
        Me.DGSaldo.Name = "DGSaldo"
        Me.DGSaldo.Size = New System.Drawing.Size(968, 390)
        Me.DGSaldo.TabIndex = 109
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Width = 100
        '
        'C06AuxE
        '
        Me.C06AuxE.DataPropertyName = "C06AuxE"
        Me.C06AuxE.HeaderText = "Auxiliar"
        Me.C06AuxE.Name = "C06AuxE"
        Me.C06AuxE.ReadOnly = True
        Me.C06AuxE.Width = 80
        '
        'C05CdCE
        '
        Me.C05CdCE.DataPropertyName = "C05CdCE"
        Me.C05CdCE.HeaderText = "C.Costo"
        Me.C05CdCE.Name = "C05CdCE"
        Me.C05CdCE.ReadOnly = True
        Me.C05CdCE.Width = 80
        '
        'C03Nom
        '
        Me.C03Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        '
        'C13Feh
        '
        Me.C13Feh.DataPropertyName = "C13Feh"
        Me.C13Feh.HeaderText = "Fecha"
        Me.C13Feh.Name = "C13Feh"
        Me.C13Feh.ReadOnly = True
        Me.C13Feh.Width = 75
        '
        'C13TipCpb
        '
        Me.C13TipCpb.DataPropertyName = "C13TipCpb"
        Me.C13TipCpb.HeaderText = "Tipo-Cpb"
        Me.C13TipCpb.Name = "C13TipCpb"
        Me.C13TipCpb.ReadOnly = True
        Me.C13TipCpb.Width = 80
        '
        'C07Nom
        '
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "Concepto"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        Me.C07Nom.Width = 150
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
        'C11MonDeb
        '
        Me.C11MonDeb.DataPropertyName = "C11MonDeb"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.C11MonDeb.DefaultCellStyle = DataGridViewCellStyle3
        Me.C11MonDeb.HeaderText = "Debe"
        Me.C11MonDeb.Name = "C11MonDeb"
        Me.C11MonDeb.ReadOnly = True
        Me.C11MonDeb.Width = 95
        '
        'C11MonHab
        '
        Me.C11MonHab.DataPropertyName = "C11MonHab"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.C11MonHab.DefaultCellStyle = DataGridViewCellStyle4
        Me.C11MonHab.HeaderText = "Haber"
        Me.C11MonHab.Name = "C11MonHab"
        Me.C11MonHab.ReadOnly = True
        Me.C11MonHab.Width = 95
        '
        'C11SalAct
        '
        Me.C11SalAct.DataPropertyName = "C11SalAct"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.C11SalAct.DefaultCellStyle = DataGridViewCellStyle5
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
        Me.LblCanReg.TabIndex = 110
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
        Me.LblMsg.TabIndex = 111
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1112
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1011, 540)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Titulos)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtEjr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtPdoD)
        Me.Controls.Add(Me.TxtPdoH)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DGSaldo)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1112"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1112 - (Sagu) Diario de Mayor "
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Titulos As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtEjr As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtPdoD As TextBox
    Friend WithEvents TxtPdoH As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents DGSaldo As DataGridView
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C06AuxE As DataGridViewTextBoxColumn
    Friend WithEvents C05CdCE As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C13Feh As DataGridViewTextBoxColumn
    Friend WithEvents C13TipCpb As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C11SalAnt As DataGridViewTextBoxColumn
    Friend WithEvents C11MonDeb As DataGridViewTextBoxColumn
    Friend WithEvents C11MonHab As DataGridViewTextBoxColumn
    Friend WithEvents C11SalAct As DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
