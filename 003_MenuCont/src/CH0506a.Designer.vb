<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0506a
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGCon05t = New System.Windows.Forms.DataGridView()
        Me.C05CiaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05CdcT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NomT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv2T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv3T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv4T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        CType(Me.DGCon05t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(508, 22)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(94, 46)
        Me.BtnSalir.TabIndex = 105
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGCon05t
        '
        Me.DGCon05t.AllowUserToAddRows = False
        Me.DGCon05t.AllowUserToDeleteRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGCon05t.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGCon05t.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon05t.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.DGCon05t.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon05t.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05CiaT, Me.C05CdcT, Me.C05NomT, Me.C05Nv1T, Me.C05Nv2T, Me.C05Nv3T, Me.C05Nv4T, Me.BtnVer, Me.BtnSel})
        Me.DGCon05t.Location = New System.Drawing.Point(23, 71)
        Me.DGCon05t.Name = "DGCon05t"
        Me.DGCon05t.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon05t.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.DGCon05t.RowHeadersWidth = 21
        Me.DGCon05t.Size = New System.Drawing.Size(579, 189)
        Me.DGCon05t.TabIndex = 103
        '
        'C05CiaT
        '
        Me.C05CiaT.DataPropertyName = "C05CiaT"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05CiaT.DefaultCellStyle = DataGridViewCellStyle11
        Me.C05CiaT.HeaderText = "Cia. "
        Me.C05CiaT.Name = "C05CiaT"
        Me.C05CiaT.ReadOnly = True
        Me.C05CiaT.Visible = False
        Me.C05CiaT.Width = 50
        '
        'C05CdcT
        '
        Me.C05CdcT.DataPropertyName = "C05CdcT"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05CdcT.DefaultCellStyle = DataGridViewCellStyle12
        Me.C05CdcT.HeaderText = "Grupo"
        Me.C05CdcT.Name = "C05CdcT"
        Me.C05CdcT.ReadOnly = True
        Me.C05CdcT.Width = 60
        '
        'C05NomT
        '
        Me.C05NomT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C05NomT.DataPropertyName = "C05NomT"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C05NomT.DefaultCellStyle = DataGridViewCellStyle13
        Me.C05NomT.HeaderText = "Descripciòn del Grupo"
        Me.C05NomT.Name = "C05NomT"
        Me.C05NomT.ReadOnly = True
        '
        'C05Nv1T
        '
        Me.C05Nv1T.DataPropertyName = "C05Nv1T"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv1T.DefaultCellStyle = DataGridViewCellStyle14
        Me.C05Nv1T.FillWeight = 60.0!
        Me.C05Nv1T.HeaderText = "N1"
        Me.C05Nv1T.Name = "C05Nv1T"
        Me.C05Nv1T.ReadOnly = True
        Me.C05Nv1T.Width = 30
        '
        'C05Nv2T
        '
        Me.C05Nv2T.DataPropertyName = "C05Nv2T"
        Me.C05Nv2T.HeaderText = "N2"
        Me.C05Nv2T.Name = "C05Nv2T"
        Me.C05Nv2T.ReadOnly = True
        Me.C05Nv2T.Width = 30
        '
        'C05Nv3T
        '
        Me.C05Nv3T.DataPropertyName = "C05Nv3T"
        Me.C05Nv3T.HeaderText = "N3"
        Me.C05Nv3T.Name = "C05Nv3T"
        Me.C05Nv3T.ReadOnly = True
        Me.C05Nv3T.Width = 30
        '
        'C05Nv4T
        '
        Me.C05Nv4T.DataPropertyName = "C05Nv4T"
        Me.C05Nv4T.HeaderText = "N4"
        Me.C05Nv4T.Name = "C05Nv4T"
        Me.C05Nv4T.ReadOnly = True
        Me.C05Nv4T.Width = 30
        '
        'BtnVer
        '
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sele."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(24, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(482, 23)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Directorio de Grupo de CENTROS DE COSTO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(24, 45)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(482, 23)
        Me.LblCia.TabIndex = 108
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0506a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(624, 279)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon05t)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "CH0506a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "CH0506a - (Sagu)"
        CType(Me.DGCon05t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DGCon05t As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents C05CiaT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05CdcT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05NomT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Nv2T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Nv3T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C05Nv4T As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
