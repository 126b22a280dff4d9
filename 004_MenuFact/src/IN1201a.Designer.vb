<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1201a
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1201a))
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Dg12 = New System.Windows.Forms.DataGridView()
        Me.I12Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I12Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TxtI12Sub = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.TxtI11Nam = New System.Windows.Forms.TextBox()
        Me.TxtI11Lin = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtI12Nam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.Dg12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCanReg
        '
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(489, 499)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(110, 15)
        Me.LblCanReg.TabIndex = 47
        Me.LblCanReg.Text = "Registros :"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dg12
        '
        Me.Dg12.AllowUserToAddRows = False
        Me.Dg12.AllowUserToDeleteRows = False
        Me.Dg12.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Dg12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I12Sub, Me.I12Nam, Me.BtnEli, Me.BtnMod})
        Me.Dg12.Location = New System.Drawing.Point(40, 162)
        Me.Dg12.Name = "Dg12"
        Me.Dg12.Size = New System.Drawing.Size(560, 335)
        Me.Dg12.TabIndex = 46
        '
        'I12Sub
        '
        Me.I12Sub.DataPropertyName = "I12Sub"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I12Sub.DefaultCellStyle = DataGridViewCellStyle3
        Me.I12Sub.HeaderText = "Sub-Linea"
        Me.I12Sub.Name = "I12Sub"
        '
        'I12Nam
        '
        Me.I12Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I12Nam.DataPropertyName = "I12Nam"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I12Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.I12Nam.HeaderText = "Descripcion de la Sub Linea"
        Me.I12Nam.Name = "I12Nam"
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.ToolTipText = "Eliminar Registro"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Modificar Registro"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'TxtI12Sub
        '
        Me.TxtI12Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI12Sub.Location = New System.Drawing.Point(205, 102)
        Me.TxtI12Sub.MaxLength = 3
        Me.TxtI12Sub.Name = "TxtI12Sub"
        Me.TxtI12Sub.Size = New System.Drawing.Size(32, 20)
        Me.TxtI12Sub.TabIndex = 1
        Me.TxtI12Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(536, 36)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(64, 23)
        Me.BtnSalir.TabIndex = 14
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAgregar.Location = New System.Drawing.Point(469, 101)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.Size = New System.Drawing.Size(128, 23)
        Me.BtnAgregar.TabIndex = 12
        Me.BtnAgregar.Text = "AGREGAR"
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEnter.Location = New System.Drawing.Point(469, 34)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(61, 24)
        Me.BtnEnter.TabIndex = 11
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'TxtI11Nam
        '
        Me.TxtI11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Nam.Location = New System.Drawing.Point(242, 80)
        Me.TxtI11Nam.MaxLength = 40
        Me.TxtI11Nam.Name = "TxtI11Nam"
        Me.TxtI11Nam.ReadOnly = True
        Me.TxtI11Nam.Size = New System.Drawing.Size(355, 20)
        Me.TxtI11Nam.TabIndex = 34
        '
        'TxtI11Lin
        '
        Me.TxtI11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI11Lin.Location = New System.Drawing.Point(205, 80)
        Me.TxtI11Lin.MaxLength = 3
        Me.TxtI11Lin.Name = "TxtI11Lin"
        Me.TxtI11Lin.ReadOnly = True
        Me.TxtI11Lin.Size = New System.Drawing.Size(32, 20)
        Me.TxtI11Lin.TabIndex = 33
        Me.TxtI11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(37, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(162, 20)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "1. Linea :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(37, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(162, 20)
        Me.Label27.TabIndex = 43
        Me.Label27.Text = "2. Sub Linea :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(37, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(426, 24)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Mantenimiento:  Sub-Lineas para  Organizar Productos"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI12Nam
        '
        Me.TxtI12Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI12Nam.Location = New System.Drawing.Point(242, 125)
        Me.TxtI12Nam.MaxLength = 40
        Me.TxtI12Nam.Name = "TxtI12Nam"
        Me.TxtI12Nam.Size = New System.Drawing.Size(355, 20)
        Me.TxtI12Nam.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(37, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 20)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "3. Descripcion :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IN1201a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(636, 533)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtI12Nam)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.Dg12)
        Me.Controls.Add(Me.TxtI12Sub)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtI11Nam)
        Me.Controls.Add(Me.TxtI11Lin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1201a - (OBTARIX) Facturacion e Inventario"
        CType(Me.Dg12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblCanReg As Label
    Friend WithEvents Dg12 As DataGridView
    Friend WithEvents TxtI12Sub As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnAgregar As Button
    Friend WithEvents BtnEnter As Button
    Friend WithEvents TxtI11Nam As TextBox
    Friend WithEvents TxtI11Lin As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtI12Nam As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents I12Sub As DataGridViewTextBoxColumn
    Friend WithEvents I12Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
End Class
