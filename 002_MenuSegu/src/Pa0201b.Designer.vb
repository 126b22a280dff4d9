<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0201b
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblSistema = New System.Windows.Forms.Label()
        Me.DgPar02b = New System.Windows.Forms.DataGridView()
        Me.TxtbNro = New System.Windows.Forms.TextBox()
        Me.TxtbNam = New System.Windows.Forms.TextBox()
        Me.TxtbVal = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.P02aNro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P02aNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P02aVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgPar02b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(651, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Preguntas de Seguridad"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSistema
        '
        Me.LblSistema.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblSistema.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSistema.ForeColor = System.Drawing.Color.ForestGreen
        Me.LblSistema.Location = New System.Drawing.Point(26, 60)
        Me.LblSistema.Name = "LblSistema"
        Me.LblSistema.Size = New System.Drawing.Size(651, 20)
        Me.LblSistema.TabIndex = 3
        Me.LblSistema.Text = "Sistema:"
        Me.LblSistema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgPar02b
        '
        Me.DgPar02b.AllowUserToAddRows = False
        Me.DgPar02b.AllowUserToDeleteRows = False
        Me.DgPar02b.BackgroundColor = System.Drawing.Color.DarkSeaGreen
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgPar02b.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgPar02b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgPar02b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P02aNro, Me.P02aNam, Me.P02aVal, Me.BtnEli})
        Me.DgPar02b.Location = New System.Drawing.Point(26, 117)
        Me.DgPar02b.Name = "DgPar02b"
        Me.DgPar02b.ReadOnly = True
        Me.DgPar02b.Size = New System.Drawing.Size(720, 442)
        Me.DgPar02b.TabIndex = 4
        '
        'TxtbNro
        '
        Me.TxtbNro.BackColor = System.Drawing.SystemColors.Info
        Me.TxtbNro.Location = New System.Drawing.Point(87, 89)
        Me.TxtbNro.MaxLength = 3
        Me.TxtbNro.Name = "TxtbNro"
        Me.TxtbNro.Size = New System.Drawing.Size(50, 20)
        Me.TxtbNro.TabIndex = 1
        Me.TxtbNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtbNam
        '
        Me.TxtbNam.BackColor = System.Drawing.SystemColors.Info
        Me.TxtbNam.Location = New System.Drawing.Point(157, 89)
        Me.TxtbNam.MaxLength = 50
        Me.TxtbNam.Name = "TxtbNam"
        Me.TxtbNam.Size = New System.Drawing.Size(426, 20)
        Me.TxtbNam.TabIndex = 2
        '
        'TxtbVal
        '
        Me.TxtbVal.BackColor = System.Drawing.SystemColors.Info
        Me.TxtbVal.Location = New System.Drawing.Point(595, 89)
        Me.TxtbVal.MaxLength = 10
        Me.TxtbVal.Name = "TxtbVal"
        Me.TxtbVal.Size = New System.Drawing.Size(64, 20)
        Me.TxtbVal.TabIndex = 3
        Me.TxtbVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(683, 28)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(63, 52)
        Me.BtnSalir.TabIndex = 17
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnAdd
        '
        Me.BtnAdd.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAdd.Location = New System.Drawing.Point(681, 86)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(65, 27)
        Me.BtnAdd.TabIndex = 19
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblMsg.Location = New System.Drawing.Point(26, 562)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(720, 20)
        Me.LblMsg.TabIndex = 21
        Me.LblMsg.Text = "Los valores posibles van separados por una coma (,) El 1er. valor sera considerad" & _
    "o DEFAULT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P02aNro
        '
        Me.P02aNro.DataPropertyName = "P02aNro"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P02aNro.DefaultCellStyle = DataGridViewCellStyle2
        Me.P02aNro.HeaderText = "Numero"
        Me.P02aNro.Name = "P02aNro"
        Me.P02aNro.ReadOnly = True
        Me.P02aNro.Width = 80
        '
        'P02aNam
        '
        Me.P02aNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P02aNam.DataPropertyName = "P02aNam"
        Me.P02aNam.HeaderText = "Pregunta de Seguridad"
        Me.P02aNam.Name = "P02aNam"
        Me.P02aNam.ReadOnly = True
        '
        'P02aVal
        '
        Me.P02aVal.DataPropertyName = "P02aVal"
        Me.P02aVal.HeaderText = "Valores"
        Me.P02aVal.Name = "P02aVal"
        Me.P02aVal.ReadOnly = True
        Me.P02aVal.Width = 77
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Elim."
        Me.BtnEli.ToolTipText = "Eliminar Parametro"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 80
        '
        'Pa0201b
        '
        Me.AcceptButton = Me.BtnAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(772, 608)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtbVal)
        Me.Controls.Add(Me.TxtbNam)
        Me.Controls.Add(Me.TxtbNro)
        Me.Controls.Add(Me.DgPar02b)
        Me.Controls.Add(Me.LblSistema)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Pa0201b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0201b - (Lanmedex) Sistemas"
        CType(Me.DgPar02b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents LblSistema As Windows.Forms.Label
    Friend WithEvents DgPar02b As Windows.Forms.DataGridView
    Friend WithEvents TxtbNro As Windows.Forms.TextBox
    Friend WithEvents TxtbNam As Windows.Forms.TextBox
    Friend WithEvents TxtbVal As Windows.Forms.TextBox
    Friend WithEvents BtnSalir As Windows.Forms.Button
    Friend WithEvents BtnAdd As Windows.Forms.Button
    Friend WithEvents LblMsg As Windows.Forms.Label
    Friend WithEvents P02aNro As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P02aNam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P02aVal As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As Windows.Forms.DataGridViewButtonColumn
End Class
