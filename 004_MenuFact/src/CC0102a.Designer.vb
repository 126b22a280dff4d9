<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0102a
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0102a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DgClt01 = New System.Windows.Forms.DataGridView()
        Me.C01Rf1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Rf2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RifDup = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Rif = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanFac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanVta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanInv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgClt01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "CLIENTES Duplicados por Numero de Cedula o R.I.F."
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 50)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 1
        Me.LblCanReg.Text = "Clientes:"
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(760, 10)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 2
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExcel.BackgroundImage = My.Resources.Resources.Excel_2
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.Color.White
        Me.BtnExcel.Location = New System.Drawing.Point(845, 10)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExcel.Size = New System.Drawing.Size(75, 60)
        Me.BtnExcel.TabIndex = 3
        Me.BtnExcel.Text = ""
        Me.BtnExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Location = New System.Drawing.Point(930, 10)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExit.Size = New System.Drawing.Size(75, 60)
        Me.BtnExit.TabIndex = 4
        Me.BtnExit.Text = ""
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'DgClt01
        '
        Me.DgClt01.AllowUserToAddRows = False
        Me.DgClt01.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgClt01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgClt01.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgClt01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgClt01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgClt01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C01Rf1, Me.C01Rf2, Me.RifDup, Me.C01Cod, Me.C01Nam, Me.C01Sit, Me.C01Rif, Me.CanFac, Me.CanVta, Me.CanInv, Me.BtnVer, Me.BtnMod})
        Me.DgClt01.Location = New System.Drawing.Point(20, 80)
        Me.DgClt01.Name = "DgClt01"
        Me.DgClt01.ReadOnly = True
        Me.DgClt01.RowHeadersWidth = 21
        Me.DgClt01.Size = New System.Drawing.Size(985, 560)
        Me.DgClt01.TabIndex = 5
        '
        'C01Rf1
        '
        Me.C01Rf1.DataPropertyName = "C01Rf1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Rf1.DefaultCellStyle = DataGridViewCellStyle3
        Me.C01Rf1.HeaderText = "T"
        Me.C01Rf1.Name = "C01Rf1"
        Me.C01Rf1.ReadOnly = True
        Me.C01Rf1.Width = 30
        '
        'C01Rf2
        '
        Me.C01Rf2.DataPropertyName = "C01Rf2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Rf2.DefaultCellStyle = DataGridViewCellStyle4
        Me.C01Rf2.HeaderText = "Cedula / RIF"
        Me.C01Rf2.Name = "C01Rf2"
        Me.C01Rf2.ReadOnly = True
        Me.C01Rf2.Width = 90
        '
        'RifDup
        '
        Me.RifDup.DataPropertyName = "RifDup"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.RifDup.DefaultCellStyle = DataGridViewCellStyle5
        Me.RifDup.HeaderText = "Dup."
        Me.RifDup.Name = "RifDup"
        Me.RifDup.ReadOnly = True
        Me.RifDup.Width = 45
        '
        'C01Cod
        '
        Me.C01Cod.DataPropertyName = "C01Cod"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Cod.DefaultCellStyle = DataGridViewCellStyle6
        Me.C01Cod.HeaderText = "Codigo"
        Me.C01Cod.Name = "C01Cod"
        Me.C01Cod.ReadOnly = True
        Me.C01Cod.Width = 70
        '
        'C01Nam
        '
        Me.C01Nam.DataPropertyName = "C01Nam"
        Me.C01Nam.HeaderText = "Nombre del Cliente"
        Me.C01Nam.Name = "C01Nam"
        Me.C01Nam.ReadOnly = True
        Me.C01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'C01Sit
        '
        Me.C01Sit.DataPropertyName = "C01Sit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Sit.DefaultCellStyle = DataGridViewCellStyle7
        Me.C01Sit.HeaderText = "Sit."
        Me.C01Sit.Name = "C01Sit"
        Me.C01Sit.ReadOnly = True
        Me.C01Sit.Width = 40
        '
        'C01Rif
        '
        Me.C01Rif.DataPropertyName = "C01Rif"
        Me.C01Rif.HeaderText = "R.I.F."
        Me.C01Rif.Name = "C01Rif"
        Me.C01Rif.ReadOnly = True
        Me.C01Rif.Width = 110
        '
        'CanFac
        '
        Me.CanFac.DataPropertyName = "CanFac"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N0"
        Me.CanFac.DefaultCellStyle = DataGridViewCellStyle8
        Me.CanFac.HeaderText = "Docs. CxC"
        Me.CanFac.Name = "CanFac"
        Me.CanFac.ReadOnly = True
        Me.CanFac.Width = 70
        '
        'CanVta
        '
        Me.CanVta.DataPropertyName = "CanVta"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N0"
        Me.CanVta.DefaultCellStyle = DataGridViewCellStyle9
        Me.CanVta.HeaderText = "Ventas"
        Me.CanVta.Name = "CanVta"
        Me.CanVta.ReadOnly = True
        Me.CanVta.Width = 60
        '
        'CanInv
        '
        Me.CanInv.DataPropertyName = "CanInv"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "N0"
        Me.CanInv.DefaultCellStyle = DataGridViewCellStyle10
        Me.CanInv.HeaderText = "Doc. Inv."
        Me.CanInv.Name = "CanInv"
        Me.CanInv.ReadOnly = True
        Me.CanInv.Width = 60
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
        'BtnMod
        '
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 45
        '
        'CC0102a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1025, 660)
        Me.Controls.Add(Me.DgClt01)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0102a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0102a"
        CType(Me.DgClt01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnExcel As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents DgClt01 As System.Windows.Forms.DataGridView
    Friend WithEvents C01Rf1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Rf2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RifDup As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Sit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Rif As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanFac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanVta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanInv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
End Class
