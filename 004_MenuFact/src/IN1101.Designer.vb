<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1101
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1101))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtI11Lin = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtI11Nam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI11Cmt = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Dg11 = New System.Windows.Forms.DataGridView()
        Me.I11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Cmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanSub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanPrd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSub = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.Dg11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mantenimiento:  Lineas para  Organizar Productos"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "1. Linea :"
        '
        'TxtI11Lin
        '
        Me.TxtI11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Lin.Location = New System.Drawing.Point(160, 50)
        Me.TxtI11Lin.MaxLength = 3
        Me.TxtI11Lin.Name = "TxtI11Lin"
        Me.TxtI11Lin.Size = New System.Drawing.Size(60, 20)
        Me.TxtI11Lin.TabIndex = 2
        Me.TxtI11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "2. Descripcion :"
        '
        'TxtI11Nam
        '
        Me.TxtI11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Nam.Location = New System.Drawing.Point(160, 80)
        Me.TxtI11Nam.MaxLength = 40
        Me.TxtI11Nam.Name = "TxtI11Nam"
        Me.TxtI11Nam.Size = New System.Drawing.Size(330, 20)
        Me.TxtI11Nam.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "3. Comision % :"
        '
        'TxtI11Cmt
        '
        Me.TxtI11Cmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Cmt.Location = New System.Drawing.Point(160, 110)
        Me.TxtI11Cmt.MaxLength = 3
        Me.TxtI11Cmt.Name = "TxtI11Cmt"
        Me.TxtI11Cmt.Size = New System.Drawing.Size(60, 20)
        Me.TxtI11Cmt.TabIndex = 6
        Me.TxtI11Cmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.Color.White
        Me.BtnEnter.Location = New System.Drawing.Point(520, 40)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(75, 60)
        Me.BtnEnter.TabIndex = 7
        Me.BtnEnter.Text = ""
        Me.BtnEnter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnAgregar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAgregar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.Color.White
        Me.BtnAgregar.Location = New System.Drawing.Point(605, 40)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(95, 60)
        Me.BtnAgregar.TabIndex = 8
        Me.BtnAgregar.Text = "AGREGAR"
        Me.BtnAgregar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(705, 40)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 9
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 145)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 10
        Me.LblCanReg.Text = "Registros :"
        '
        'Dg11
        '
        Me.Dg11.AllowUserToAddRows = False
        Me.Dg11.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Dg11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg11.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dg11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I11Lin, Me.I11Nam, Me.I11Cmt, Me.CanSub, Me.CanPrd, Me.BtnSub, Me.BtnMod, Me.BtnEli})
        Me.Dg11.Location = New System.Drawing.Point(20, 170)
        Me.Dg11.Name = "Dg11"
        Me.Dg11.ReadOnly = True
        Me.Dg11.RowHeadersWidth = 21
        Me.Dg11.Size = New System.Drawing.Size(760, 420)
        Me.Dg11.TabIndex = 11
        '
        'I11Lin
        '
        Me.I11Lin.DataPropertyName = "I11Lin"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Lin.DefaultCellStyle = DataGridViewCellStyle3
        Me.I11Lin.HeaderText = "Linea"
        Me.I11Lin.Name = "I11Lin"
        Me.I11Lin.ReadOnly = True
        Me.I11Lin.Width = 60
        '
        'I11Nam
        '
        Me.I11Nam.DataPropertyName = "I11Nam"
        Me.I11Nam.HeaderText = "Descripcion"
        Me.I11Nam.Name = "I11Nam"
        Me.I11Nam.ReadOnly = True
        Me.I11Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'I11Cmt
        '
        Me.I11Cmt.DataPropertyName = "I11Cmt"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Cmt.DefaultCellStyle = DataGridViewCellStyle4
        Me.I11Cmt.HeaderText = "Com."
        Me.I11Cmt.Name = "I11Cmt"
        Me.I11Cmt.ReadOnly = True
        Me.I11Cmt.Width = 50
        '
        'CanSub
        '
        Me.CanSub.DataPropertyName = "CanSub"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.CanSub.DefaultCellStyle = DataGridViewCellStyle5
        Me.CanSub.HeaderText = "Sub-Lin."
        Me.CanSub.Name = "CanSub"
        Me.CanSub.ReadOnly = True
        Me.CanSub.Width = 60
        '
        'CanPrd
        '
        Me.CanPrd.DataPropertyName = "CanPrd"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.CanPrd.DefaultCellStyle = DataGridViewCellStyle6
        Me.CanPrd.HeaderText = "Prods."
        Me.CanPrd.Name = "CanPrd"
        Me.CanPrd.ReadOnly = True
        Me.CanPrd.Width = 60
        '
        'BtnSub
        '
        Me.BtnSub.HeaderText = ""
        Me.BtnSub.Name = "BtnSub"
        Me.BtnSub.ReadOnly = True
        Me.BtnSub.Text = "Sub."
        Me.BtnSub.UseColumnTextForButtonValue = True
        Me.BtnSub.Width = 45
        '
        'BtnMod
        '
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 45
        '
        'BtnEli
        '
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 45
        '
        'IN1101
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(800, 610)
        Me.Controls.Add(Me.Dg11)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtI11Cmt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtI11Nam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtI11Lin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1101 - Facturacion e Inventario"
        CType(Me.Dg11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtI11Lin As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtI11Nam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtI11Cmt As System.Windows.Forms.TextBox
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnAgregar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Dg11 As System.Windows.Forms.DataGridView
    Friend WithEvents I11Lin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I11Cmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanSub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanPrd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSub As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnEli As System.Windows.Forms.DataGridViewButtonColumn
End Class
