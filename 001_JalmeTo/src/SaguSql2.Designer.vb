<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaguSql2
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
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SaguSql2))
        Me.DGTabla = New System.Windows.Forms.DataGridView()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        CType(Me.DGTabla, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'DGTabla
        Me.DGTabla.AllowUserToAddRows = False
        Me.DGTabla.AllowUserToDeleteRows = False
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGTabla.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DGTabla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGTabla.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGTabla.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGTabla.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGTabla.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.DGTabla.Location = New System.Drawing.Point(23, 50)
        Me.DGTabla.Name = "DGTabla"
        Me.DGTabla.ReadOnly = True
        Me.DGTabla.RowHeadersWidth = 21
        Me.DGTabla.Size = New System.Drawing.Size(1533, 729)
        Me.DGTabla.TabIndex = 7
        'LblCanReg
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LblCanReg.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.Location = New System.Drawing.Point(173, 12)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(249, 25)
        Me.LblCanReg.TabIndex = 42
        Me.LblCanReg.Text = "Registros:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'BtnExit
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(69, 9)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(75, 32)
        Me.BtnExit.TabIndex = 43
        Me.BtnExit.UseVisualStyleBackColor = True
        'SaguSql2
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1584, 801)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGTabla)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SaguSql2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SaguSql2"
        CType(Me.DGTabla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DGTabla As DataGridView
    Friend WithEvents LblCanReg As Label
    Friend WithEvents BtnExit As Button
End Class
