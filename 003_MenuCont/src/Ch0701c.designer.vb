<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Ch0701c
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.TxtNam = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DGCon07a = New System.Windows.Forms.DataGridView()
        Me.C07Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07CanTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.RadioBTodos = New System.Windows.Forms.RadioButton()
        Me.RadioBCero = New System.Windows.Forms.RadioButton()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        CType(Me.DGCon07a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Location = New System.Drawing.Point(37, 632)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(57, 13)
        Me.LblCanReg.TabIndex = 121
        Me.LblCanReg.Text = "Registros: "
        '
        'TxtCod
        '
        Me.TxtCod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCod.Location = New System.Drawing.Point(58, 77)
        Me.TxtCod.MaxLength = 9
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.Size = New System.Drawing.Size(63, 20)
        Me.TxtCod.TabIndex = 31
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(858, 23)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(80, 34)
        Me.BtnBuscar.TabIndex = 12
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'TxtNam
        '
        Me.TxtNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtNam.Location = New System.Drawing.Point(130, 77)
        Me.TxtNam.MaxLength = 40
        Me.TxtNam.Name = "TxtNam"
        Me.TxtNam.Size = New System.Drawing.Size(338, 20)
        Me.TxtNam.TabIndex = 1
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(858, 62)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 34)
        Me.BtnSalir.TabIndex = 13
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DGCon07a
        '
        Me.DGCon07a.AllowUserToAddRows = False
        Me.DGCon07a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Honeydew
        Me.DGCon07a.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGCon07a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGCon07a.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon07a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGCon07a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon07a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C07Cod, Me.C07Nom, Me.C07Feh, Me.C07CanTot, Me.BtnDel, Me.BtnVer, Me.BtnMod})
        Me.DGCon07a.Location = New System.Drawing.Point(35, 101)
        Me.DGCon07a.Name = "DGCon07a"
        Me.DGCon07a.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon07a.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DGCon07a.RowHeadersWidth = 20
        Me.DGCon07a.Size = New System.Drawing.Size(909, 525)
        Me.DGCon07a.TabIndex = 21
        '
        'C07Cod
        '
        Me.C07Cod.DataPropertyName = "C07Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        Me.C07Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.C07Cod.HeaderText = "Codigo"
        Me.C07Cod.Name = "C07Cod"
        Me.C07Cod.ReadOnly = True
        Me.C07Cod.Width = 70
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C07Nom.DefaultCellStyle = DataGridViewCellStyle5
        Me.C07Nom.HeaderText = "Concepto o Memo"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C07Feh
        '
        Me.C07Feh.DataPropertyName = "C07Feh"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07Feh.DefaultCellStyle = DataGridViewCellStyle6
        Me.C07Feh.HeaderText = "Incorporacion"
        Me.C07Feh.Name = "C07Feh"
        Me.C07Feh.ReadOnly = True
        '
        'C07CanTot
        '
        Me.C07CanTot.DataPropertyName = "C07CanTot"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C07CanTot.DefaultCellStyle = DataGridViewCellStyle7
        Me.C07CanTot.HeaderText = "Usos"
        Me.C07CanTot.Name = "C07CanTot"
        Me.C07CanTot.ReadOnly = True
        Me.C07CanTot.Width = 60
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Eliminar"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver Uso"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modif."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(61, 22)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(407, 40)
        Me.LblTit.TabIndex = 120
        Me.LblTit.Text = "Reparar:  CONCEPTOS  o  MEMOS"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioBTodos
        '
        Me.RadioBTodos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioBTodos.Checked = True
        Me.RadioBTodos.Location = New System.Drawing.Point(551, 33)
        Me.RadioBTodos.Name = "RadioBTodos"
        Me.RadioBTodos.Size = New System.Drawing.Size(130, 20)
        Me.RadioBTodos.TabIndex = 5
        Me.RadioBTodos.TabStop = True
        Me.RadioBTodos.Text = "Mostrar Todos"
        Me.RadioBTodos.UseVisualStyleBackColor = True
        '
        'RadioBCero
        '
        Me.RadioBCero.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioBCero.Location = New System.Drawing.Point(551, 56)
        Me.RadioBCero.Name = "RadioBCero"
        Me.RadioBCero.Size = New System.Drawing.Size(130, 20)
        Me.RadioBCero.TabIndex = 6
        Me.RadioBCero.Text = "Mostrar NO Utilizados"
        Me.RadioBCero.UseVisualStyleBackColor = True
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(738, 61)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(80, 34)
        Me.BtnEliminar.TabIndex = 11
        Me.BtnEliminar.Text = "Eliminar Todo"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'Ch0701c
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.RadioBCero)
        Me.Controls.Add(Me.RadioBTodos)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.TxtNam)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DGCon07a)
        Me.Controls.Add(Me.LblTit)
        Me.Name = "Ch0701c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0701c"
        CType(Me.DGCon07a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblCanReg As Label
    Friend WithEvents TxtCod As TextBox
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents TxtNam As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DGCon07a As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents C07Cod As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C07Feh As DataGridViewTextBoxColumn
    Friend WithEvents C07CanTot As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents RadioBTodos As RadioButton
    Friend WithEvents RadioBCero As RadioButton
    Friend WithEvents BtnEliminar As Button
End Class
