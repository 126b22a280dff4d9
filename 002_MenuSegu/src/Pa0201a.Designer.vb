<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0201a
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DgPar02a = New System.Windows.Forms.DataGridView()
        Me.TxtaSys = New System.Windows.Forms.TextBox()
        Me.TxtaNam = New System.Windows.Forms.TextBox()
        Me.BtnAddMod = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.P02aSys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P02aNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPar = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgPar02a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(572, 34)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sistemas Integrados de SAGU"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgPar02a
        '
        Me.DgPar02a.AllowUserToAddRows = False
        Me.DgPar02a.AllowUserToDeleteRows = False
        Me.DgPar02a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgPar02a.BackgroundColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgPar02a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgPar02a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgPar02a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P02aSys, Me.P02aNam, Me.BtnPar, Me.BtnEli, Me.BtnSel})
        Me.DgPar02a.Location = New System.Drawing.Point(33, 101)
        Me.DgPar02a.Name = "DgPar02a"
        Me.DgPar02a.ReadOnly = True
        Me.DgPar02a.RowHeadersWidth = 21
        Me.DgPar02a.Size = New System.Drawing.Size(639, 300)
        Me.DgPar02a.TabIndex = 3
        '
        'TxtaSys
        '
        Me.TxtaSys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtaSys.BackColor = System.Drawing.SystemColors.Info
        Me.TxtaSys.Location = New System.Drawing.Point(60, 72)
        Me.TxtaSys.MaxLength = 6
        Me.TxtaSys.Name = "TxtaSys"
        Me.TxtaSys.Size = New System.Drawing.Size(51, 20)
        Me.TxtaSys.TabIndex = 1
        Me.TxtaSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtaNam
        '
        Me.TxtaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtaNam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtaNam.Location = New System.Drawing.Point(125, 72)
        Me.TxtaNam.MaxLength = 50
        Me.TxtaNam.Name = "TxtaNam"
        Me.TxtaNam.Size = New System.Drawing.Size(476, 20)
        Me.TxtaNam.TabIndex = 2
        '
        'BtnAddMod
        '
        Me.BtnAddMod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAddMod.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BtnAddMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAddMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAddMod.Location = New System.Drawing.Point(607, 63)
        Me.BtnAddMod.Name = "BtnAddMod"
        Me.BtnAddMod.Size = New System.Drawing.Size(65, 34)
        Me.BtnAddMod.TabIndex = 11
        Me.BtnAddMod.Text = "Add."
        Me.BtnAddMod.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(607, 23)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(65, 34)
        Me.BtnSalir.TabIndex = 13
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'P02aSys
        '
        Me.P02aSys.DataPropertyName = "P02aSys"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P02aSys.DefaultCellStyle = DataGridViewCellStyle6
        Me.P02aSys.HeaderText = "Sistema"
        Me.P02aSys.Name = "P02aSys"
        Me.P02aSys.ReadOnly = True
        Me.P02aSys.ToolTipText = "Abrev. del Sistema"
        Me.P02aSys.Width = 70
        '
        'P02aNam
        '
        Me.P02aNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P02aNam.DataPropertyName = "P02aNam"
        Me.P02aNam.HeaderText = "Descripcion del Sistema"
        Me.P02aNam.Name = "P02aNam"
        Me.P02aNam.ReadOnly = True
        Me.P02aNam.ToolTipText = "Nombre del Modulo o Sistema"
        '
        'BtnPar
        '
        Me.BtnPar.DataPropertyName = "BtnPar"
        Me.BtnPar.HeaderText = ""
        Me.BtnPar.Name = "BtnPar"
        Me.BtnPar.ReadOnly = True
        Me.BtnPar.Text = "P.S."
        Me.BtnPar.ToolTipText = "Parametros de Seguridad"
        Me.BtnPar.UseColumnTextForButtonValue = True
        Me.BtnPar.Width = 45
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Elim."
        Me.BtnEli.ToolTipText = "Eliminar SISTEMA"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 45
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.ToolTipText = "Seleccionar y Copiar"
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 45
        '
        'Pa0201a
        '
        Me.AcceptButton = Me.BtnAddMod
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(710, 423)
        Me.Controls.Add(Me.BtnAddMod)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtaNam)
        Me.Controls.Add(Me.TxtaSys)
        Me.Controls.Add(Me.DgPar02a)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(10, 10)
        Me.Name = "Pa0201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pa0201a - (Sagu) Sistemas"
        CType(Me.DgPar02a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents DgPar02a As DataGridView
    Friend WithEvents TxtaSys As TextBox
    Friend WithEvents TxtaNam As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnAddMod As Button
    Friend WithEvents P02aSys As DataGridViewTextBoxColumn
    Friend WithEvents P02aNam As DataGridViewTextBoxColumn
    Friend WithEvents BtnPar As DataGridViewButtonColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
