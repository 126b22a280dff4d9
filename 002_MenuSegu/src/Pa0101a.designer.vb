<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0101a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0101a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DgPar01a = New System.Windows.Forms.DataGridView()
        Me.TxtSys = New System.Windows.Forms.TextBox()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.LblMsgErr = New System.Windows.Forms.Label()
        Me.BtnTest = New System.Windows.Forms.Button()
        Me.BtnAnt = New System.Windows.Forms.Button()
        Me.TxtMot = New System.Windows.Forms.TextBox()
        Me.P01ASys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01QMotor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01ANam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01RMotor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P01BDatos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnCop = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgPar01a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.IndianRed
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(42, 29)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(595, 40)
        Me.LblTit.TabIndex = 38
        Me.LblTit.Text = "SISTEMAS INTEGRADOS DE LANMEDEX SOFTWARE"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgPar01a
        '
        Me.DgPar01a.AllowUserToAddRows = False
        Me.DgPar01a.AllowUserToDeleteRows = False
        Me.DgPar01a.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgPar01a.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgPar01a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgPar01a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgPar01a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P01ASys, Me.P01QMotor, Me.P01ANam, Me.P01Version, Me.P01RMotor, Me.P01BDatos, Me.BtnDel, Me.BtnMod, Me.BtnVer, Me.BtnCop})
        Me.DgPar01a.Location = New System.Drawing.Point(25, 104)
        Me.DgPar01a.Name = "DgPar01a"
        Me.DgPar01a.ReadOnly = True
        Me.DgPar01a.RowHeadersWidth = 21
        Me.DgPar01a.Size = New System.Drawing.Size(900, 414)
        Me.DgPar01a.TabIndex = 39
        '
        'TxtSys
        '
        Me.TxtSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSys.Location = New System.Drawing.Point(48, 78)
        Me.TxtSys.MaxLength = 4
        Me.TxtSys.Name = "TxtSys"
        Me.TxtSys.Size = New System.Drawing.Size(57, 22)
        Me.TxtSys.TabIndex = 11
        Me.TxtSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnAdd
        '
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.Location = New System.Drawing.Point(169, 77)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(157, 23)
        Me.BtnAdd.TabIndex = 40
        Me.BtnAdd.Text = "Agregar Sistema"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(847, 29)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(63, 40)
        Me.BtnExit.TabIndex = 41
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnEnter
        '
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(767, 30)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(63, 40)
        Me.BtnEnter.TabIndex = 42
        Me.BtnEnter.UseVisualStyleBackColor = True
        '
        'LblMsgErr
        '
        Me.LblMsgErr.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsgErr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsgErr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsgErr.Location = New System.Drawing.Point(25, 521)
        Me.LblMsgErr.Name = "LblMsgErr"
        Me.LblMsgErr.Size = New System.Drawing.Size(900, 22)
        Me.LblMsgErr.TabIndex = 43
        Me.LblMsgErr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnTest
        '
        Me.BtnTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTest.Location = New System.Drawing.Point(733, 77)
        Me.BtnTest.Name = "BtnTest"
        Me.BtnTest.Size = New System.Drawing.Size(178, 23)
        Me.BtnTest.TabIndex = 44
        Me.BtnTest.Text = "Parametros de Prueba"
        Me.BtnTest.UseVisualStyleBackColor = True
        '
        'BtnAnt
        '
        Me.BtnAnt.BackgroundImage = My.Resources.Resources.CS3
        Me.BtnAnt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnt.Location = New System.Drawing.Point(687, 31)
        Me.BtnAnt.Name = "BtnAnt"
        Me.BtnAnt.Size = New System.Drawing.Size(63, 40)
        Me.BtnAnt.TabIndex = 45
        Me.BtnAnt.UseVisualStyleBackColor = True
        '
        'TxtMot
        '
        Me.TxtMot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMot.Location = New System.Drawing.Point(114, 78)
        Me.TxtMot.MaxLength = 1
        Me.TxtMot.Name = "TxtMot"
        Me.TxtMot.Size = New System.Drawing.Size(32, 22)
        Me.TxtMot.TabIndex = 12
        Me.TxtMot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P01ASys
        '
        Me.P01ASys.DataPropertyName = "P01ASys"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01ASys.DefaultCellStyle = DataGridViewCellStyle2
        Me.P01ASys.HeaderText = "Sistema"
        Me.P01ASys.Name = "P01ASys"
        Me.P01ASys.ReadOnly = True
        Me.P01ASys.Width = 60
        '
        'P01QMotor
        '
        Me.P01QMotor.DataPropertyName = "P01QMotor"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01QMotor.DefaultCellStyle = DataGridViewCellStyle3
        Me.P01QMotor.HeaderText = "Motor"
        Me.P01QMotor.Name = "P01QMotor"
        Me.P01QMotor.ReadOnly = True
        Me.P01QMotor.ToolTipText = "1:Sql, 2:Oracle, 3:IBM"
        Me.P01QMotor.Width = 50
        '
        'P01ANam
        '
        Me.P01ANam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P01ANam.DataPropertyName = "P01ANam"
        Me.P01ANam.HeaderText = "Descripcion"
        Me.P01ANam.Name = "P01ANam"
        Me.P01ANam.ReadOnly = True
        '
        'P01Version
        '
        Me.P01Version.DataPropertyName = "P01Version"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P01Version.DefaultCellStyle = DataGridViewCellStyle4
        Me.P01Version.HeaderText = "Version"
        Me.P01Version.Name = "P01Version"
        Me.P01Version.ReadOnly = True
        Me.P01Version.Width = 80
        '
        'P01RMotor
        '
        Me.P01RMotor.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P01RMotor.DataPropertyName = "P01RMotor"
        Me.P01RMotor.HeaderText = "Servidor"
        Me.P01RMotor.Name = "P01RMotor"
        Me.P01RMotor.ReadOnly = True
        Me.P01RMotor.ToolTipText = "Ruta de Acceso"
        Me.P01RMotor.Width = 120
        '
        'P01BDatos
        '
        Me.P01BDatos.DataPropertyName = "P01BDatos"
        Me.P01BDatos.HeaderText = "B. Datos"
        Me.P01BDatos.Name = "P01BDatos"
        Me.P01BDatos.ReadOnly = True
        Me.P01BDatos.ToolTipText = "Base de Datos"
        Me.P01BDatos.Width = 90
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.ReadOnly = True
        Me.BtnDel.Text = "Del."
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnCop
        '
        Me.BtnCop.DataPropertyName = "BtnCop"
        Me.BtnCop.HeaderText = ""
        Me.BtnCop.Name = "BtnCop"
        Me.BtnCop.ReadOnly = True
        Me.BtnCop.Text = "Cop"
        Me.BtnCop.ToolTipText = "Copia Parametro al Sistema de Prueba"
        Me.BtnCop.UseColumnTextForButtonValue = True
        Me.BtnCop.Width = 40
        '
        'Pa0101a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(953, 561)
        Me.Controls.Add(Me.TxtMot)
        Me.Controls.Add(Me.BtnAnt)
        Me.Controls.Add(Me.BtnTest)
        Me.Controls.Add(Me.LblMsgErr)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.TxtSys)
        Me.Controls.Add(Me.DgPar01a)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0101a"
        CType(Me.DgPar01a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As Label
    Friend WithEvents DgPar01a As DataGridView
    Friend WithEvents TxtSys As TextBox
    Friend WithEvents BtnAdd As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnEnter As Button
    Friend WithEvents LblMsgErr As Label
    Friend WithEvents BtnTest As Button
    Friend WithEvents BtnAnt As Button
    Friend WithEvents TxtMot As TextBox
    Friend WithEvents P01ASys As DataGridViewTextBoxColumn
    Friend WithEvents P01QMotor As DataGridViewTextBoxColumn
    Friend WithEvents P01ANam As DataGridViewTextBoxColumn
    Friend WithEvents P01Version As DataGridViewTextBoxColumn
    Friend WithEvents P01RMotor As DataGridViewTextBoxColumn
    Friend WithEvents P01BDatos As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnCop As DataGridViewButtonColumn
End Class
