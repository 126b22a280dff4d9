<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0206a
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0206a))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        Me.DgInv02 = New System.Windows.Forms.DataGridView()
        Me.I02Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U53Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Edo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I02Pob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.CBSit = New System.Windows.Forms.ComboBox()
        Me.BtnNew = New System.Windows.Forms.Button()
        CType(Me.DgInv02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(27, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(555, 28)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "Directorio de Agencias o Sucursales"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtCia
        '
        Me.TxtCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCia.ForeColor = System.Drawing.Color.Navy
        Me.TxtCia.Location = New System.Drawing.Point(27, 46)
        Me.TxtCia.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCia.MaxLength = 2
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(389, 22)
        Me.TxtCia.TabIndex = 299
        Me.TxtCia.TabStop = False
        Me.TxtCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgInv02
        '
        Me.DgInv02.AllowUserToAddRows = False
        Me.DgInv02.AllowUserToDeleteRows = False
        Me.DgInv02.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DgInv02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I02Cia, Me.I02Age, Me.I02Nam, Me.U53Nam, Me.I02Sit, Me.I02Edo, Me.I02Pob, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DgInv02.Location = New System.Drawing.Point(27, 72)
        Me.DgInv02.Name = "DgInv02"
        Me.DgInv02.ReadOnly = True
        Me.DgInv02.RowHeadersWidth = 21
        Me.DgInv02.Size = New System.Drawing.Size(708, 438)
        Me.DgInv02.TabIndex = 1
        '
        'I02Cia
        '
        Me.I02Cia.DataPropertyName = "I02Cia"
        Me.I02Cia.HeaderText = "Cia"
        Me.I02Cia.Name = "I02Cia"
        Me.I02Cia.ReadOnly = True
        Me.I02Cia.Visible = False
        Me.I02Cia.Width = 40
        '
        'I02Age
        '
        Me.I02Age.DataPropertyName = "I02Age"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Age.DefaultCellStyle = DataGridViewCellStyle6
        Me.I02Age.HeaderText = "Nro."
        Me.I02Age.Name = "I02Age"
        Me.I02Age.ReadOnly = True
        Me.I02Age.ToolTipText = "Numero de la Agencia"
        Me.I02Age.Width = 50
        '
        'I02Nam
        '
        Me.I02Nam.DataPropertyName = "I02Nam"
        Me.I02Nam.HeaderText = "Descripcion"
        Me.I02Nam.Name = "I02Nam"
        Me.I02Nam.ReadOnly = True
        Me.I02Nam.Width = 320
        '
        'U53Nam
        '
        Me.U53Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.U53Nam.DataPropertyName = "U53Nam"
        Me.U53Nam.HeaderText = "Estado"
        Me.U53Nam.Name = "U53Nam"
        Me.U53Nam.ReadOnly = True
        '
        'I02Sit
        '
        Me.I02Sit.DataPropertyName = "I02Sit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Sit.DefaultCellStyle = DataGridViewCellStyle7
        Me.I02Sit.HeaderText = "A/R"
        Me.I02Sit.Name = "I02Sit"
        Me.I02Sit.ReadOnly = True
        Me.I02Sit.ToolTipText = "A:Activa, R:Retirada"
        Me.I02Sit.Width = 30
        '
        'I02Edo
        '
        Me.I02Edo.DataPropertyName = "I02Edo"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I02Edo.DefaultCellStyle = DataGridViewCellStyle8
        Me.I02Edo.HeaderText = "Edo."
        Me.I02Edo.Name = "I02Edo"
        Me.I02Edo.ReadOnly = True
        Me.I02Edo.ToolTipText = "Codigo del Estado/Pais"
        Me.I02Edo.Visible = False
        Me.I02Edo.Width = 40
        '
        'I02Pob
        '
        Me.I02Pob.DataPropertyName = "I02Pob"
        Me.I02Pob.HeaderText = "Pob"
        Me.I02Pob.Name = "I02Pob"
        Me.I02Pob.ReadOnly = True
        Me.I02Pob.Visible = False
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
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
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(664, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 50)
        Me.BtnSalir.TabIndex = 300
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CBSit
        '
        Me.CBSit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSit.FormattingEnabled = True
        Me.CBSit.Items.AddRange(New Object() {"A: Activas", "R:Retiradas", "T:Todas"})
        Me.CBSit.Location = New System.Drawing.Point(421, 47)
        Me.CBSit.Name = "CBSit"
        Me.CBSit.Size = New System.Drawing.Size(159, 21)
        Me.CBSit.TabIndex = 301
        '
        'BtnNew
        '
        Me.BtnNew.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNew.Location = New System.Drawing.Point(588, 18)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(70, 50)
        Me.BtnNew.TabIndex = 302
        Me.BtnNew.Text = "Agregar Agencia"
        Me.BtnNew.UseVisualStyleBackColor = False
        '
        'IN0206a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(760, 527)
        Me.Controls.Add(Me.BtnNew)
        Me.Controls.Add(Me.CBSit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv02)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN0206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN0206a"
        CType(Me.DgInv02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCia As System.Windows.Forms.TextBox
    Friend WithEvents DgInv02 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents CBSit As System.Windows.Forms.ComboBox
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents I02Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents U53Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Sit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Edo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I02Pob As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
