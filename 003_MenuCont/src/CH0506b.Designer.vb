<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0506b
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblIde = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGCon05c = New System.Windows.Forms.DataGridView()
        Me.C05Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Cdc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Flg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05CdCw = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nv1w = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C05Nom3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.DGCon05c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(687, 88)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(123, 32)
        Me.BtnBuscar.TabIndex = 2
        Me.BtnBuscar.Text = "Enter"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtNam
        '
        Me.TxtNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNam.Location = New System.Drawing.Point(149, 99)
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(513, 20)
        Me.TxtNam.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(29, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 21)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "3. Nombre: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblIde
        '
        Me.LblIde.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblIde.BackColor = System.Drawing.Color.Teal
        Me.LblIde.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIde.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblIde.Location = New System.Drawing.Point(28, 65)
        Me.LblIde.Name = "LblIde"
        Me.LblIde.Size = New System.Drawing.Size(634, 21)
        Me.LblIde.TabIndex = 122
        Me.LblIde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.Color.Teal
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(28, 44)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(634, 21)
        Me.LblCia.TabIndex = 121
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(29, 539)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(117, 13)
        Me.LblCanReg.TabIndex = 120
        Me.LblCanReg.Text = "Cantidad de Registros: "
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(687, 21)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(123, 61)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGCon05c
        '
        Me.DGCon05c.AllowDrop = True
        Me.DGCon05c.AllowUserToAddRows = False
        Me.DGCon05c.AllowUserToDeleteRows = False
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGCon05c.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.DGCon05c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon05c.BackgroundColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon05c.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.DGCon05c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon05c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C05Cia, Me.C05Cdc, Me.C05Nv1, Me.C05Nv2, Me.C05Nv3, Me.C05Nv4, Me.C05Nom, Me.C05Flg, Me.C05Top, Me.C05CdCw, Me.C05Nv1w, Me.C05Nom1, Me.C05Nom2, Me.C05Nom3, Me.BtnSel})
        Me.DGCon05c.Location = New System.Drawing.Point(32, 123)
        Me.DGCon05c.Name = "DGCon05c"
        Me.DGCon05c.ReadOnly = True
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon05c.RowHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.DGCon05c.Size = New System.Drawing.Size(778, 412)
        Me.DGCon05c.TabIndex = 4
        '
        'C05Cia
        '
        Me.C05Cia.DataPropertyName = "C05Cia"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Cia.DefaultCellStyle = DataGridViewCellStyle19
        Me.C05Cia.HeaderText = "Cia."
        Me.C05Cia.Name = "C05Cia"
        Me.C05Cia.ReadOnly = True
        Me.C05Cia.Visible = False
        Me.C05Cia.Width = 40
        '
        'C05Cdc
        '
        Me.C05Cdc.DataPropertyName = "C05Cdc"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Cdc.DefaultCellStyle = DataGridViewCellStyle20
        Me.C05Cdc.HeaderText = "Grupo"
        Me.C05Cdc.Name = "C05Cdc"
        Me.C05Cdc.ReadOnly = True
        Me.C05Cdc.ToolTipText = "Grupo de Centros de Costo"
        Me.C05Cdc.Width = 50
        '
        'C05Nv1
        '
        Me.C05Nv1.DataPropertyName = "C05Nv1"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Format = "N0"
        Me.C05Nv1.DefaultCellStyle = DataGridViewCellStyle21
        Me.C05Nv1.HeaderText = "N1"
        Me.C05Nv1.Name = "C05Nv1"
        Me.C05Nv1.ReadOnly = True
        Me.C05Nv1.ToolTipText = "Nivel 1 dentro del Grupo"
        Me.C05Nv1.Width = 40
        '
        'C05Nv2
        '
        Me.C05Nv2.DataPropertyName = "C05Nv2"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv2.DefaultCellStyle = DataGridViewCellStyle22
        Me.C05Nv2.HeaderText = "N2"
        Me.C05Nv2.Name = "C05Nv2"
        Me.C05Nv2.ReadOnly = True
        Me.C05Nv2.ToolTipText = "Nivel 2 dentro del Grupo"
        Me.C05Nv2.Width = 40
        '
        'C05Nv3
        '
        Me.C05Nv3.DataPropertyName = "C05Nv3"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv3.DefaultCellStyle = DataGridViewCellStyle23
        Me.C05Nv3.HeaderText = "N3"
        Me.C05Nv3.Name = "C05Nv3"
        Me.C05Nv3.ReadOnly = True
        Me.C05Nv3.ToolTipText = "Nivel 3 dentro del Grupo"
        Me.C05Nv3.Width = 40
        '
        'C05Nv4
        '
        Me.C05Nv4.DataPropertyName = "C05Nv4"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv4.DefaultCellStyle = DataGridViewCellStyle24
        Me.C05Nv4.HeaderText = "N4"
        Me.C05Nv4.Name = "C05Nv4"
        Me.C05Nv4.ReadOnly = True
        Me.C05Nv4.ToolTipText = "Nivel 4 dentro del Grupo"
        Me.C05Nv4.Width = 40
        '
        'C05Nom
        '
        Me.C05Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C05Nom.DataPropertyName = "C05Nom"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C05Nom.DefaultCellStyle = DataGridViewCellStyle25
        Me.C05Nom.HeaderText = "Nombre del C./Costo"
        Me.C05Nom.Name = "C05Nom"
        Me.C05Nom.ReadOnly = True
        '
        'C05Flg
        '
        Me.C05Flg.DataPropertyName = "C05Flg"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Flg.DefaultCellStyle = DataGridViewCellStyle26
        Me.C05Flg.HeaderText = "F"
        Me.C05Flg.Name = "C05Flg"
        Me.C05Flg.ReadOnly = True
        Me.C05Flg.Visible = False
        Me.C05Flg.Width = 30
        '
        'C05Top
        '
        Me.C05Top.DataPropertyName = "C05Top"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Top.DefaultCellStyle = DataGridViewCellStyle27
        Me.C05Top.HeaderText = "T"
        Me.C05Top.Name = "C05Top"
        Me.C05Top.ReadOnly = True
        Me.C05Top.Visible = False
        Me.C05Top.Width = 30
        '
        'C05CdCw
        '
        Me.C05CdCw.DataPropertyName = "C05CdCw"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05CdCw.DefaultCellStyle = DataGridViewCellStyle28
        Me.C05CdCw.HeaderText = "CdC"
        Me.C05CdCw.Name = "C05CdCw"
        Me.C05CdCw.ReadOnly = True
        Me.C05CdCw.ToolTipText = "Para Estado de Resultado"
        Me.C05CdCw.Width = 40
        '
        'C05Nv1w
        '
        Me.C05Nv1w.DataPropertyName = "C05Nv1w"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C05Nv1w.DefaultCellStyle = DataGridViewCellStyle29
        Me.C05Nv1w.HeaderText = "Nv1"
        Me.C05Nv1w.Name = "C05Nv1w"
        Me.C05Nv1w.ReadOnly = True
        Me.C05Nv1w.ToolTipText = "Para Estado de Resultado"
        Me.C05Nv1w.Width = 40
        '
        'C05Nom1
        '
        Me.C05Nom1.DataPropertyName = "C05Nom1"
        Me.C05Nom1.HeaderText = "Nom1"
        Me.C05Nom1.Name = "C05Nom1"
        Me.C05Nom1.ReadOnly = True
        Me.C05Nom1.Visible = False
        '
        'C05Nom2
        '
        Me.C05Nom2.DataPropertyName = "C05Nom2"
        Me.C05Nom2.HeaderText = "Nom2"
        Me.C05Nom2.Name = "C05Nom2"
        Me.C05Nom2.ReadOnly = True
        Me.C05Nom2.Visible = False
        '
        'C05Nom3
        '
        Me.C05Nom3.DataPropertyName = "C05Nom3"
        Me.C05Nom3.HeaderText = "Nom3"
        Me.C05Nom3.Name = "C05Nom3"
        Me.C05Nom3.ReadOnly = True
        Me.C05Nom3.Visible = False
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(28, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(634, 23)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "Directorio de  CENTROS  DE  COSTO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CH0506b
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(835, 561)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblIde)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon05c)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0506b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0506b - (Sagu) "
        CType(Me.DGCon05c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents TxtNam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblIde As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents DGCon05c As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C05Cia As DataGridViewTextBoxColumn
    Friend WithEvents C05Cdc As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv2 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv3 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv4 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom As DataGridViewTextBoxColumn
    Friend WithEvents C05Flg As DataGridViewTextBoxColumn
    Friend WithEvents C05Top As DataGridViewTextBoxColumn
    Friend WithEvents C05CdCw As DataGridViewTextBoxColumn
    Friend WithEvents C05Nv1w As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom1 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom2 As DataGridViewTextBoxColumn
    Friend WithEvents C05Nom3 As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
