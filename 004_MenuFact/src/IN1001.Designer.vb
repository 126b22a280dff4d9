<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1001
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
        Dim dgvCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1001))
        Me.TxtI10TIP = New System.Windows.Forms.TextBox()
        Me.BtnSalida = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Dg10Tip = New System.Windows.Forms.DataGridView()
        Me.I10Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10IVA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Dg10Tip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtI10TIP
        '
        Me.TxtI10TIP.Location = New System.Drawing.Point(186, 78)
        Me.TxtI10TIP.MaxLength = 2
        Me.TxtI10TIP.Name = "TxtI10TIP"
        Me.TxtI10TIP.Size = New System.Drawing.Size(51, 20)
        Me.TxtI10TIP.TabIndex = 882
        Me.TxtI10TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalida
        '
        Me.BtnSalida.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalida.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalida.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalida.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalida.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalida.Location = New System.Drawing.Point(599, 66)
        Me.BtnSalida.Name = "BtnSalida"
        Me.BtnSalida.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalida.TabIndex = 894
        Me.BtnSalida.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(499, 66)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(80, 40)
        Me.BtnValidar.TabIndex = 890
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(45, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(634, 25)
        Me.Label21.TabIndex = 906
        Me.Label21.Text = "Mantenimiento de Tipos de Producto "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(45, 78)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(131, 16)
        Me.Label24.TabIndex = 905
        Me.Label24.Text = "Tipo de Producto:"
        '
        'Dg10Tip
        '
        Me.Dg10Tip.AllowUserToAddRows = False
        Me.Dg10Tip.AllowUserToDeleteRows = False
        Me.Dg10Tip.AllowUserToResizeColumns = False
        Me.Dg10Tip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg10Tip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I10Tip, Me.I10Nam, Me.I10IVA})
        Me.Dg10Tip.Location = New System.Drawing.Point(45, 112)
        Me.Dg10Tip.Name = "Dg10Tip"
        Me.Dg10Tip.Size = New System.Drawing.Size(634, 185)
        Me.Dg10Tip.TabIndex = 907
        '
        'I10Tip
        '
        Me.I10Tip.DataPropertyName = "I10Tip"
        dgvCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10Tip.DefaultCellStyle = dgvCellStyle1
        Me.I10Tip.HeaderText = "Nro."
        Me.I10Tip.Name = "I10Tip"
        Me.I10Tip.Width = 60
        '
        'I10Nam
        '
        Me.I10Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I10Nam.DataPropertyName = "I10Nam"
        Me.I10Nam.HeaderText = "Descripcion del Tipo de Producto"
        Me.I10Nam.Name = "I10Nam"
        '
        'I10IVA
        '
        Me.I10IVA.DataPropertyName = "I10IVA"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Format = "N2"
        Me.I10IVA.DefaultCellStyle = DataGridViewCellStyle1
        Me.I10IVA.HeaderText = "% IVA"
        Me.I10IVA.Name = "I10IVA"
        Me.I10IVA.Width = 60
        '
        'IN1001
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalida
        Me.ClientSize = New System.Drawing.Size(714, 321)
        Me.Controls.Add(Me.Dg10Tip)
        Me.Controls.Add(Me.TxtI10TIP)
        Me.Controls.Add(Me.BtnSalida)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1001"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1001 - (Lanmedex) Control de Inventario"
        CType(Me.Dg10Tip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtI10TIP As TextBox
    Friend WithEvents BtnSalida As Button
    Friend WithEvents BtnValidar As Button
    Public WithEvents Label21 As Label
    Public WithEvents Label24 As Label
    Friend WithEvents Dg10Tip As DataGridView
    Friend WithEvents I10Tip As DataGridViewTextBoxColumn
    Friend WithEvents I10Nam As DataGridViewTextBoxColumn
    Friend WithEvents I10IVA As DataGridViewTextBoxColumn
End Class
