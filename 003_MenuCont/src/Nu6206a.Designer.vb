<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nu6206a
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
        Me.DG62Bco = New System.Windows.Forms.DataGridView()
        Me.U62Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U62Cta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U62Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U62Ctb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        CType(Me.DG62Bco, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.LblTit.Text = "CUENTAS BANCARIAS"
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
        'DG62Bco
        '
        Me.DG62Bco.AllowUserToAddRows = False
        Me.DG62Bco.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DG62Bco.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG62Bco.BackgroundColor = System.Drawing.Color.Honeydew
        Me.DG62Bco.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG62Bco.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.U62Bco, Me.U62Cta, Me.U62Nam, Me.U62Ctb})
        Me.DG62Bco.ReadOnly = True
        Me.DG62Bco.RowHeadersWidth = 21
        Me.DG62Bco.Location = New System.Drawing.Point(22, 56)
        Me.DG62Bco.Name = "DG62Bco"
        Me.DG62Bco.Size = New System.Drawing.Size(601, 300)
        Me.DG62Bco.TabIndex = 102
        '
        'U62Bco
        '
        Me.U62Bco.DataPropertyName = "U62Bco"
        Me.U62Bco.HeaderText = "Banco"
        Me.U62Bco.Name = "U62Bco"
        Me.U62Bco.ReadOnly = True
        Me.U62Bco.Width = 50
        '
        'U62Cta
        '
        Me.U62Cta.DataPropertyName = "U62Cta"
        Me.U62Cta.HeaderText = "Cuenta"
        Me.U62Cta.Name = "U62Cta"
        Me.U62Cta.ReadOnly = True
        Me.U62Cta.Width = 60
        '
        'U62Nam
        '
        Me.U62Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.U62Nam.DataPropertyName = "U62Nam"
        Me.U62Nam.HeaderText = "Descripcion"
        Me.U62Nam.Name = "U62Nam"
        Me.U62Nam.ReadOnly = True
        '
        'U62Ctb
        '
        Me.U62Ctb.DataPropertyName = "U62Ctb"
        Me.U62Ctb.HeaderText = "Cta.Contable"
        Me.U62Ctb.Name = "U62Ctb"
        Me.U62Ctb.ReadOnly = True
        Me.U62Ctb.Width = 120
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = False
        Me.LblCanReg.Location = New System.Drawing.Point(22, 360)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(300, 18)
        Me.LblCanReg.TabIndex = 103
        Me.LblCanReg.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 384)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(602, 22)
        Me.LblMsg.TabIndex = 104
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Nu6206a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(641, 420)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DG62Bco)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Nu6206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Nu6206a - (Sagu) Cuentas del Banco "
        CType(Me.DG62Bco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DG62Bco As DataGridView
    Friend WithEvents U62Bco As DataGridViewTextBoxColumn
    Friend WithEvents U62Cta As DataGridViewTextBoxColumn
    Friend WithEvents U62Nam As DataGridViewTextBoxColumn
    Friend WithEvents U62Ctb As DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As Label
    Friend WithEvents LblMsg As Label
End Class
