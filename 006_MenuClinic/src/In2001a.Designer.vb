<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2001a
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DgInv20 = New System.Windows.Forms.DataGridView()
        Me.I20Prd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Cla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Pvp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        CType(Me.DgInv20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DgInv20
        '
        Me.DgInv20.AllowUserToAddRows = False
        Me.DgInv20.AllowUserToDeleteRows = False
        Me.DgInv20.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv20.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DgInv20.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv20.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I20Prd, Me.I20Cia, Me.I20Nam, Me.I20Cla, Me.I20Pvp, Me.BtnDel, Me.BtnMod})
        Me.DgInv20.GridColor = System.Drawing.SystemColors.AppWorkspace
        Me.DgInv20.Location = New System.Drawing.Point(42, 69)
        Me.DgInv20.Name = "DgInv20"
        Me.DgInv20.Size = New System.Drawing.Size(753, 412)
        Me.DgInv20.TabIndex = 0
        '
        'I20Prd
        '
        Me.I20Prd.DataPropertyName = "I20Prd"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Prd.DefaultCellStyle = DataGridViewCellStyle1
        Me.I20Prd.HeaderText = "Code"
        Me.I20Prd.Name = "I20Prd"
        Me.I20Prd.ReadOnly = True
        Me.I20Prd.Width = 70
        '
        'I20Cia
        '
        Me.I20Cia.DataPropertyName = "I20Cia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Cia.DefaultCellStyle = DataGridViewCellStyle2
        Me.I20Cia.HeaderText = "Corp."
        Me.I20Cia.Name = "I20Cia"
        Me.I20Cia.Width = 40
        '
        'I20Nam
        '
        Me.I20Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I20Nam.DataPropertyName = "I20Nam"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I20Nam.DefaultCellStyle = DataGridViewCellStyle3
        Me.I20Nam.HeaderText = "Description"
        Me.I20Nam.Name = "I20Nam"
        '
        'I20Cla
        '
        Me.I20Cla.DataPropertyName = "I20Cla"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I20Cla.DefaultCellStyle = DataGridViewCellStyle4
        Me.I20Cla.HeaderText = "Class"
        Me.I20Cla.Name = "I20Cla"
        Me.I20Cla.ToolTipText = "P:Product, S:Service"
        Me.I20Cla.Width = 40
        '
        'I20Pvp
        '
        Me.I20Pvp.DataPropertyName = "I20Pvp"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.I20Pvp.DefaultCellStyle = DataGridViewCellStyle5
        Me.I20Pvp.HeaderText = "Price"
        Me.I20Pvp.Name = "I20Pvp"
        Me.I20Pvp.ToolTipText = "Standard Price"
        Me.I20Pvp.Width = 80
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnDel.DefaultCellStyle = DataGridViewCellStyle7
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnMod.DefaultCellStyle = DataGridViewCellStyle8
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Edit"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(587, 33)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PRODUCTS and SERVICES"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAdd.Location = New System.Drawing.Point(635, 33)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(79, 33)
        Me.BtnAdd.TabIndex = 2
        Me.BtnAdd.Text = "Add New"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(716, 33)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(79, 33)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'In2001a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(839, 512)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DgInv20)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "In2001a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2001a"
        CType(Me.DgInv20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DgInv20 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnAdd As Button
    Friend WithEvents I20Prd As DataGridViewTextBoxColumn
    Friend WithEvents I20Cia As DataGridViewTextBoxColumn
    Friend WithEvents I20Nam As DataGridViewTextBoxColumn
    Friend WithEvents I20Cla As DataGridViewTextBoxColumn
    Friend WithEvents I20Pvp As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnExit As Button
End Class
