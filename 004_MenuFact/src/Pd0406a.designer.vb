<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pd0406a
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGPds04 = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.P04CIA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04AGE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04CAJA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04CAJN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04PRN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04PRN2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGPds04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGPds04
        '
        Me.DGPds04.AllowUserToAddRows = False
        Me.DGPds04.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        Me.DGPds04.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGPds04.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPds04.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGPds04.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPds04.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P04CIA, Me.P04AGE, Me.P04CAJA, Me.P04CAJN, Me.P04PRN, Me.P04PRN2})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGPds04.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGPds04.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.DGPds04.Location = New System.Drawing.Point(28, 70)
        Me.DGPds04.Name = "DGPds04"
        Me.DGPds04.ReadOnly = True
        Me.DGPds04.Size = New System.Drawing.Size(681, 253)
        Me.DGPds04.TabIndex = 21
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Maroon
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(634, 29)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 28)
        Me.BtnSalir.TabIndex = 20
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(28, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(475, 21)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Consulta: CAJAS y sus Impresoras"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P04CIA
        '
        Me.P04CIA.DataPropertyName = "P04CIA"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04CIA.DefaultCellStyle = DataGridViewCellStyle4
        Me.P04CIA.HeaderText = "Cia."
        Me.P04CIA.Name = "P04CIA"
        Me.P04CIA.ReadOnly = True
        Me.P04CIA.Width = 40
        '
        'P04AGE
        '
        Me.P04AGE.DataPropertyName = "P04AGE"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04AGE.DefaultCellStyle = DataGridViewCellStyle5
        Me.P04AGE.HeaderText = "Age."
        Me.P04AGE.Name = "P04AGE"
        Me.P04AGE.ReadOnly = True
        Me.P04AGE.Width = 40
        '
        'P04CAJA
        '
        Me.P04CAJA.DataPropertyName = "P04CAJA"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04CAJA.DefaultCellStyle = DataGridViewCellStyle6
        Me.P04CAJA.HeaderText = "Caja"
        Me.P04CAJA.Name = "P04CAJA"
        Me.P04CAJA.ReadOnly = True
        Me.P04CAJA.Width = 50
        '
        'P04CAJN
        '
        Me.P04CAJN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P04CAJN.DataPropertyName = "P04CAJN"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04CAJN.DefaultCellStyle = DataGridViewCellStyle7
        Me.P04CAJN.HeaderText = "Descripcion"
        Me.P04CAJN.Name = "P04CAJN"
        Me.P04CAJN.ReadOnly = True
        '
        'P04PRN
        '
        Me.P04PRN.DataPropertyName = "P04PRN"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04PRN.DefaultCellStyle = DataGridViewCellStyle1
        Me.P04PRN.HeaderText = "Impresora 1"
        Me.P04PRN.Name = "P04PRN"
        Me.P04PRN.ReadOnly = True
        '
        'P04PRN2
        '
        Me.P04PRN2.DataPropertyName = "P04PRN2"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04PRN2.DefaultCellStyle = DataGridViewCellStyle9
        Me.P04PRN2.HeaderText = "Impresora 2"
        Me.P04PRN2.Name = "P04PRN2"
        Me.P04PRN2.ReadOnly = True
        '
        'Pd0406a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(738, 352)
        Me.Controls.Add(Me.DGPds04)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Pd0406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pd0406a"
        CType(Me.DGPds04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGPds04 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents P04CIA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P04AGE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P04CAJA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P04CAJN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P04PRN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P04PRN2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
