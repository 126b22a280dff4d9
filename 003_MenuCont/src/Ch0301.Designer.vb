<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0301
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
        Me.TxtCta = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtNom = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnNuevo = New System.Windows.Forms.Button()
        Me.DgCon03 = New System.Windows.Forms.DataGridView()
        Me.C03CtaE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Sal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Aux = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Cdc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DgCon03, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Text = "PLAN DE CUENTAS"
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
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 52)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(500, 18)
        Me.LblCia.TabIndex = 102
        Me.LblCia.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = False
        Me.Label1.Location = New System.Drawing.Point(22, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "Cuenta"
        '
        'TxtCta
        '
        Me.TxtCta.Location = New System.Drawing.Point(85, 74)
        Me.TxtCta.Name = "TxtCta"
        Me.TxtCta.Size = New System.Drawing.Size(120, 20)
        Me.TxtCta.TabIndex = 104
        Me.TxtCta.MaxLength = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = False
        Me.Label2.Location = New System.Drawing.Point(215, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 18)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Nombre"
        '
        'TxtNom
        '
        Me.TxtNom.Location = New System.Drawing.Point(275, 74)
        Me.TxtNom.Name = "TxtNom"
        Me.TxtNom.Size = New System.Drawing.Size(200, 20)
        Me.TxtNom.TabIndex = 106
        Me.TxtNom.MaxLength = 40
        Me.TxtNom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(484, 71)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(60, 26)
        Me.BtnBuscar.TabIndex = 107
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnNuevo
        '
        Me.BtnNuevo.BackColor = System.Drawing.Color.Teal
        Me.BtnNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNuevo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNuevo.Location = New System.Drawing.Point(550, 71)
        Me.BtnNuevo.Name = "BtnNuevo"
        Me.BtnNuevo.Size = New System.Drawing.Size(70, 26)
        Me.BtnNuevo.TabIndex = 108
        Me.BtnNuevo.Text = "Nueva Cta."
        Me.BtnNuevo.UseVisualStyleBackColor = False
        '
        'DgCon03
        '
        Me.DgCon03.AllowUserToAddRows = False
        Me.DgCon03.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DgCon03.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon03.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DgCon03.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon03.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CtaE, Me.C03Nom, Me.C03Top, Me.C03Sal, Me.C03Aux, Me.C03Cdc, Me.BtnMod, Me.BtnDel})
        Me.DgCon03.ReadOnly = True
        Me.DgCon03.RowHeadersWidth = 21
        Me.DgCon03.Location = New System.Drawing.Point(22, 104)
        Me.DgCon03.Name = "DgCon03"
        Me.DgCon03.Size = New System.Drawing.Size(662, 330)
        Me.DgCon03.TabIndex = 109
        '
        'C03CtaE
        '
        Me.C03CtaE.DataPropertyName = "C03CtaE"
        Me.C03CtaE.HeaderText = "Cuenta"
        Me.C03CtaE.Name = "C03CtaE"
        Me.C03CtaE.ReadOnly = True
        Me.C03CtaE.Width = 110
        '
        'C03Nom
        '
        Me.C03Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03Nom.DataPropertyName = "C03Nom"
        Me.C03Nom.HeaderText = "Nombre"
        Me.C03Nom.Name = "C03Nom"
        Me.C03Nom.ReadOnly = True
        '
        'C03Top
        '
        Me.C03Top.DataPropertyName = "C03Top"
        Me.C03Top.HeaderText = "T/M"
        Me.C03Top.Name = "C03Top"
        Me.C03Top.ReadOnly = True
        Me.C03Top.Width = 40
        '
        'C03Sal
        '
        Me.C03Sal.DataPropertyName = "C03Sal"
        Me.C03Sal.HeaderText = "Sal."
        Me.C03Sal.Name = "C03Sal"
        Me.C03Sal.ReadOnly = True
        Me.C03Sal.Width = 40
        '
        'C03Aux
        '
        Me.C03Aux.DataPropertyName = "C03Aux"
        Me.C03Aux.HeaderText = "Aux."
        Me.C03Aux.Name = "C03Aux"
        Me.C03Aux.ReadOnly = True
        Me.C03Aux.Width = 40
        '
        'C03Cdc
        '
        Me.C03Cdc.DataPropertyName = "C03Cdc"
        Me.C03Cdc.HeaderText = "CdC"
        Me.C03Cdc.Name = "C03Cdc"
        Me.C03Cdc.ReadOnly = True
        Me.C03Cdc.Width = 40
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
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Eliminar"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 60
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 438)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 110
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
        Me.LblMsg.TabIndex = 111
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0301
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(701, 500)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtCta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNom)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnNuevo)
        Me.Controls.Add(Me.DgCon03)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch0301"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0301 - (Sagu) Plan de Cuentas "
        CType(Me.DgCon03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblCia As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtCta As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtNom As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnNuevo As Button
    Friend WithEvents DgCon03 As DataGridView
    Friend WithEvents C03CtaE As DataGridViewTextBoxColumn
    Friend WithEvents C03Nom As DataGridViewTextBoxColumn
    Friend WithEvents C03Top As DataGridViewTextBoxColumn
    Friend WithEvents C03Sal As DataGridViewTextBoxColumn
    Friend WithEvents C03Aux As DataGridViewTextBoxColumn
    Friend WithEvents C03Cdc As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
