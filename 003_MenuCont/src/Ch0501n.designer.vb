<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Ch0501n
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Dg05t = New System.Windows.Forms.DataGridView()
        Me.C05CiaT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05CdCT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05NomT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv2T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv3T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv4T = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05FehT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMas = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtC05CdCT = New System.Windows.Forms.TextBox()
        Me.BtnInc = New System.Windows.Forms.Button()
        Me.TxtC05NomT = New System.Windows.Forms.TextBox()
        Me.TxtC05NV1t = New System.Windows.Forms.TextBox()
        Me.TxtC05NV2t = New System.Windows.Forms.TextBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.TxtC05NV4t = New System.Windows.Forms.TextBox()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtC05NV3t = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblMag = New System.Windows.Forms.Label()
        CType(Me.Dg05t, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dg05t
        '
        Me.Dg05t.AllowUserToAddRows = False
        Me.Dg05t.AllowUserToDeleteRows = False
        Me.Dg05t.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg05t.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.Dg05t.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg05t.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05CiaT, Me.C05CdCT, Me.C05NomT, Me.C05Nv1T, Me.C05Nv2T, Me.C05Nv3T, Me.C05Nv4T, Me.C05FehT, Me.BtnDel, Me.BtnMod, Me.BtnMas})
        Me.Dg05t.Location = New System.Drawing.Point(26, 117)
        Me.Dg05t.Name = "Dg05t"
        Me.Dg05t.RowHeadersWidth = 20
        Me.Dg05t.Size = New System.Drawing.Size(704, 252)
        Me.Dg05t.TabIndex = 21
        '
        'C05CiaT
        '
        Me.C05CiaT.DataPropertyName = "C05CiaT"
        Me.C05CiaT.HeaderText = "Cia."
        Me.C05CiaT.Name = "C05CiaT"
        Me.C05CiaT.Visible = False
        Me.C05CiaT.Width = 40
        '
        'C05CdCT
        '
        Me.C05CdCT.DataPropertyName = "C05CdCT"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05CdCT.DefaultCellStyle = DataGridViewCellStyle9
        Me.C05CdCT.HeaderText = "C./Costo"
        Me.C05CdCT.Name = "C05CdCT"
        Me.C05CdCT.Width = 60
        '
        'C05NomT
        '
        Me.C05NomT.DataPropertyName = "C05NomT"
        Me.C05NomT.HeaderText = "Descripcion"
        Me.C05NomT.Name = "C05NomT"
        Me.C05NomT.Width = 230
        '
        'C05Nv1T
        '
        Me.C05Nv1T.DataPropertyName = "C05Nv1T"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv1T.DefaultCellStyle = DataGridViewCellStyle10
        Me.C05Nv1T.HeaderText = "N1"
        Me.C05Nv1T.Name = "C05Nv1T"
        Me.C05Nv1T.Width = 40
        '
        'C05Nv2T
        '
        Me.C05Nv2T.DataPropertyName = "C05Nv2T"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv2T.DefaultCellStyle = DataGridViewCellStyle11
        Me.C05Nv2T.HeaderText = "N2"
        Me.C05Nv2T.Name = "C05Nv2T"
        Me.C05Nv2T.Width = 40
        '
        'C05Nv3T
        '
        Me.C05Nv3T.DataPropertyName = "C05Nv3T"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv3T.DefaultCellStyle = DataGridViewCellStyle12
        Me.C05Nv3T.HeaderText = "N3"
        Me.C05Nv3T.Name = "C05Nv3T"
        Me.C05Nv3T.Width = 40
        '
        'C05Nv4T
        '
        Me.C05Nv4T.DataPropertyName = "C05Nv4T"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv4T.DefaultCellStyle = DataGridViewCellStyle13
        Me.C05Nv4T.HeaderText = "N4"
        Me.C05Nv4T.Name = "C05Nv4T"
        Me.C05Nv4T.Width = 40
        '
        'C05FehT
        '
        Me.C05FehT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C05FehT.DataPropertyName = "C05FehT"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05FehT.DefaultCellStyle = DataGridViewCellStyle14
        Me.C05FehT.HeaderText = "Modif."
        Me.C05FehT.Name = "C05FehT"
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Text = "Elimina"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Modif."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'BtnMas
        '
        Me.BtnMas.DataPropertyName = "BtnMas"
        Me.BtnMas.HeaderText = ""
        Me.BtnMas.Name = "BtnMas"
        Me.BtnMas.Text = "Add"
        Me.BtnMas.ToolTipText = "Incorporar / Modificar Centros de Costo"
        Me.BtnMas.UseColumnTextForButtonValue = True
        Me.BtnMas.Width = 50
        '
        'TxtC05CdCT
        '
        Me.TxtC05CdCT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05CdCT.Location = New System.Drawing.Point(60, 90)
        Me.TxtC05CdCT.MaxLength = 2
        Me.TxtC05CdCT.Name = "TxtC05CdCT"
        Me.TxtC05CdCT.Size = New System.Drawing.Size(32, 21)
        Me.TxtC05CdCT.TabIndex = 1
        Me.TxtC05CdCT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnInc
        '
        Me.BtnInc.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInc.Location = New System.Drawing.Point(634, 84)
        Me.BtnInc.Name = "BtnInc"
        Me.BtnInc.Size = New System.Drawing.Size(96, 29)
        Me.BtnInc.TabIndex = 11
        Me.BtnInc.Text = "Add./Mod."
        Me.BtnInc.UseVisualStyleBackColor = False
        '
        'TxtC05NomT
        '
        Me.TxtC05NomT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NomT.Location = New System.Drawing.Point(110, 90)
        Me.TxtC05NomT.MaxLength = 40
        Me.TxtC05NomT.Name = "TxtC05NomT"
        Me.TxtC05NomT.Size = New System.Drawing.Size(226, 21)
        Me.TxtC05NomT.TabIndex = 2
        Me.TxtC05NomT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC05NV1t
        '
        Me.TxtC05NV1t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV1t.Location = New System.Drawing.Point(342, 90)
        Me.TxtC05NV1t.MaxLength = 2
        Me.TxtC05NV1t.Name = "TxtC05NV1t"
        Me.TxtC05NV1t.Size = New System.Drawing.Size(32, 21)
        Me.TxtC05NV1t.TabIndex = 3
        Me.TxtC05NV1t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC05NV2t
        '
        Me.TxtC05NV2t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV2t.Location = New System.Drawing.Point(382, 90)
        Me.TxtC05NV2t.MaxLength = 2
        Me.TxtC05NV2t.Name = "TxtC05NV2t"
        Me.TxtC05NV2t.Size = New System.Drawing.Size(32, 21)
        Me.TxtC05NV2t.TabIndex = 4
        Me.TxtC05NV2t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(634, 54)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(96, 29)
        Me.BtnValidar.TabIndex = 14
        Me.BtnValidar.Text = "Enter"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'TxtC05NV4t
        '
        Me.TxtC05NV4t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV4t.Location = New System.Drawing.Point(462, 90)
        Me.TxtC05NV4t.MaxLength = 2
        Me.TxtC05NV4t.Name = "TxtC05NV4t"
        Me.TxtC05NV4t.Size = New System.Drawing.Size(32, 21)
        Me.TxtC05NV4t.TabIndex = 6
        Me.TxtC05NV4t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(28, 51)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(594, 24)
        Me.LblCia.TabIndex = 206
        Me.LblCia.Text = "Compañía : "
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC05NV3t
        '
        Me.TxtC05NV3t.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV3t.Location = New System.Drawing.Point(422, 90)
        Me.TxtC05NV3t.MaxLength = 2
        Me.TxtC05NV3t.Name = "TxtC05NV3t"
        Me.TxtC05NV3t.Size = New System.Drawing.Size(32, 21)
        Me.TxtC05NV3t.TabIndex = 5
        Me.TxtC05NV3t.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(634, 26)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(96, 29)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(28, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(594, 25)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "Agregar / Modificar:   Centros de Costos  "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMag
        '
        Me.LblMag.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMag.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMag.Location = New System.Drawing.Point(26, 372)
        Me.LblMag.Name = "LblMag"
        Me.LblMag.Size = New System.Drawing.Size(704, 24)
        Me.LblMag.TabIndex = 209
        Me.LblMag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0501n
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(755, 414)
        Me.Controls.Add(Me.LblMag)
        Me.Controls.Add(Me.Dg05t)
        Me.Controls.Add(Me.TxtC05CdCT)
        Me.Controls.Add(Me.BtnInc)
        Me.Controls.Add(Me.TxtC05NomT)
        Me.Controls.Add(Me.TxtC05NV1t)
        Me.Controls.Add(Me.TxtC05NV2t)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.TxtC05NV4t)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.TxtC05NV3t)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0501n"
        Me.Text = "Ch0501n"
        CType(Me.Dg05t, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Dg05t As DataGridView
    Friend WithEvents TxtC05CdCT As TextBox
    Friend WithEvents BtnInc As Button
    Friend WithEvents TxtC05NomT As TextBox
    Friend WithEvents TxtC05NV1t As TextBox
    Friend WithEvents TxtC05NV2t As TextBox
    Friend WithEvents BtnValidar As Button
    Friend WithEvents TxtC05NV4t As TextBox
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtC05NV3t As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents LblMag As Label
    Friend WithEvents C05CiaT As DataGridViewTextBoxColumn
    Friend WithEvents C05CdCT As DataGridViewTextBoxColumn
    Friend WithEvents C05NomT As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1T As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv2T As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv3T As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv4T As DataGridViewTextBoxColumn
    Friend WithEvents C05FehT As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnMas As DataGridViewButtonColumn
End Class
