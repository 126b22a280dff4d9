<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1406a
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
        Me.LblTitCia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC14Tip = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC14Ejr = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC14Pdo = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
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
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblLeidos = New System.Windows.Forms.Label()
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
        Me.LblTit.Size = New System.Drawing.Size(790, 26)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "CONSULTA DE COMPROBANTES EN PROCESO"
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
        'LblTitCia
        '
        Me.LblTitCia.AutoSize = False
        Me.LblTitCia.Location = New System.Drawing.Point(22, 52)
        Me.LblTitCia.Name = "LblTitCia"
        Me.LblTitCia.Size = New System.Drawing.Size(600, 18)
        Me.LblTitCia.TabIndex = 102
        Me.LblTitCia.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Tipo"
        '
        'TxtC14Tip
        '
        Me.TxtC14Tip.Location = New System.Drawing.Point(62, 76)
        Me.TxtC14Tip.Name = "TxtC14Tip"
        Me.TxtC14Tip.Size = New System.Drawing.Size(40, 20)
        Me.TxtC14Tip.TabIndex = 104
        Me.TxtC14Tip.MaxLength = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(110, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Ejercicio"
        '
        'TxtC14Ejr
        '
        Me.TxtC14Ejr.Location = New System.Drawing.Point(170, 76)
        Me.TxtC14Ejr.Name = "TxtC14Ejr"
        Me.TxtC14Ejr.Size = New System.Drawing.Size(50, 20)
        Me.TxtC14Ejr.TabIndex = 106
        Me.TxtC14Ejr.MaxLength = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = False
        Me.Label3.Location = New System.Drawing.Point(228, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 18)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "Periodo"
        '
        'TxtC14Pdo
        '
        Me.TxtC14Pdo.Location = New System.Drawing.Point(280, 76)
        Me.TxtC14Pdo.Name = "TxtC14Pdo"
        Me.TxtC14Pdo.Size = New System.Drawing.Size(35, 20)
        Me.TxtC14Pdo.TabIndex = 108
        Me.TxtC14Pdo.MaxLength = 2
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(330, 73)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(60, 26)
        Me.BtnBuscar.TabIndex = 109
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'DgCon14
        '
        Me.DgCon14.AllowUserToAddRows = False
        Me.DgCon14.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon14.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon14.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DgCon14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C14IdeCpb, Me.C14EyP, Me.C14Tip, Me.C14Nro, Me.C14Cpb, Me.C14Feh, Me.C14Can, Me.C14St1N, Me.C07Nom, Me.C14Mon, Me.BtnVer, Me.BtnSel})
        Me.DgCon14.ReadOnly = True
        Me.DgCon14.RowHeadersWidth = 21
        Me.DgCon14.Location = New System.Drawing.Point(22, 104)
        Me.DgCon14.Name = "DgCon14"
        Me.DgCon14.Size = New System.Drawing.Size(864, 330)
        Me.DgCon14.TabIndex = 110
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
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selecc."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 60
        '
        'LblLeidos
        '
        Me.LblLeidos.AutoSize = False
        Me.LblLeidos.Location = New System.Drawing.Point(22, 438)
        Me.LblLeidos.Name = "LblLeidos"
        Me.LblLeidos.Size = New System.Drawing.Size(300, 18)
        Me.LblLeidos.TabIndex = 111
        Me.LblLeidos.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 462)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(866, 22)
        Me.LblMsg.TabIndex = 112
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH1406a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(901, 500)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTitCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtC14Tip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC14Ejr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC14Pdo)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.DgCon14)
        Me.Controls.Add(Me.LblLeidos)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "CH1406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CH1406a - (Sagu) Comprobantes en Proceso "
        CType(Me.DgCon14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTitCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtC14Tip As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtC14Ejr As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtC14Pdo As TextBox
    Friend WithEvents BtnBuscar As Button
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
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents LblLeidos As Label
    Friend WithEvents LblMsg As Label
End Class
