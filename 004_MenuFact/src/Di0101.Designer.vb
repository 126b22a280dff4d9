<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Di0101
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Di0101))
        Me.TxtD01St2 = New System.Windows.Forms.TextBox()
        Me.TxtD01St1 = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.TxtD01NAM = New System.Windows.Forms.TextBox()
        Me.TxtD01NRO = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DgD01 = New System.Windows.Forms.DataGridView()
        Me.D01Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01St2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgD01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtD01St2
        '
        Me.TxtD01St2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtD01St2.Location = New System.Drawing.Point(573, 98)
        Me.TxtD01St2.MaxLength = 1
        Me.TxtD01St2.Name = "TxtD01St2"
        Me.TxtD01St2.Size = New System.Drawing.Size(32, 21)
        Me.TxtD01St2.TabIndex = 2
        Me.TxtD01St2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtD01St1
        '
        Me.TxtD01St1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtD01St1.Location = New System.Drawing.Point(537, 98)
        Me.TxtD01St1.MaxLength = 1
        Me.TxtD01St1.Name = "TxtD01St1"
        Me.TxtD01St1.Size = New System.Drawing.Size(32, 21)
        Me.TxtD01St1.TabIndex = 1
        Me.TxtD01St1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(530, 160)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 19
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(310, 160)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(80, 40)
        Me.BtnEliminar.TabIndex = 13
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(200, 160)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(80, 40)
        Me.BtnModificar.TabIndex = 12
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(80, 160)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(80, 40)
        Me.BtnInsertar.TabIndex = 11
        Me.BtnInsertar.Text = "&Insertar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnValidar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(420, 160)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(80, 40)
        Me.BtnValidar.TabIndex = 18
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'TxtD01NAM
        '
        Me.TxtD01NAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtD01NAM.Location = New System.Drawing.Point(217, 123)
        Me.TxtD01NAM.MaxLength = 40
        Me.TxtD01NAM.Name = "TxtD01NAM"
        Me.TxtD01NAM.Size = New System.Drawing.Size(388, 21)
        Me.TxtD01NAM.TabIndex = 3
        '
        'TxtD01NRO
        '
        Me.TxtD01NRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtD01NRO.Location = New System.Drawing.Point(217, 94)
        Me.TxtD01NRO.MaxLength = 2
        Me.TxtD01NRO.Name = "TxtD01NRO"
        Me.TxtD01NRO.Size = New System.Drawing.Size(32, 21)
        Me.TxtD01NRO.TabIndex = 0
        Me.TxtD01NRO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(53, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 24)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Número de División : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(53, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 24)
        Me.Label27.TabIndex = 38
        Me.Label27.Text = "Descripción : "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(53, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(580, 30)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Mantenimiento:  División Para Facturas"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgD01
        '
        Me.DgD01.AllowUserToAddRows = False
        Me.DgD01.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgD01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgD01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgD01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.D01Nro, Me.D01Nam, Me.D01St1, Me.D01St2})
        Me.DgD01.Location = New System.Drawing.Point(53, 209)
        Me.DgD01.Name = "DgD01"
        Me.DgD01.ReadOnly = True
        Me.DgD01.RowHeadersWidth = 21
        Me.DgD01.Size = New System.Drawing.Size(580, 173)
        Me.DgD01.TabIndex = 21
        '
        'D01Nro
        '
        Me.D01Nro.DataPropertyName = "D01Nro"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01Nro.DefaultCellStyle = DataGridViewCellStyle2
        Me.D01Nro.HeaderText = "Numerro"
        Me.D01Nro.Name = "D01Nro"
        Me.D01Nro.ReadOnly = True
        Me.D01Nro.Width = 80
        '
        'D01Nam
        '
        Me.D01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D01Nam.DataPropertyName = "D01Nam"
        Me.D01Nam.HeaderText = "Descripcion"
        Me.D01Nam.Name = "D01Nam"
        Me.D01Nam.ReadOnly = True
        '
        'D01St1
        '
        Me.D01St1.DataPropertyName = "D01St1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01St1.DefaultCellStyle = DataGridViewCellStyle3
        Me.D01St1.HeaderText = "St1"
        Me.D01St1.Name = "D01St1"
        Me.D01St1.ReadOnly = True
        Me.D01St1.Width = 50
        '
        'D01St2
        '
        Me.D01St2.DataPropertyName = "D01St2"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01St2.DefaultCellStyle = DataGridViewCellStyle4
        Me.D01St2.HeaderText = "St2"
        Me.D01St2.Name = "D01St2"
        Me.D01St2.ReadOnly = True
        Me.D01St2.Width = 50
        '
        'Di0101
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(684, 420)
        Me.Controls.Add(Me.DgD01)
        Me.Controls.Add(Me.TxtD01St2)
        Me.Controls.Add(Me.TxtD01St1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.TxtD01NAM)
        Me.Controls.Add(Me.TxtD01NRO)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Di0101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Di0101"
        CType(Me.DgD01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtD01St2 As Windows.Forms.TextBox
    Friend WithEvents TxtD01St1 As Windows.Forms.TextBox
    Friend WithEvents BtnSalir As Windows.Forms.Button
    Friend WithEvents BtnEliminar As Windows.Forms.Button
    Friend WithEvents BtnModificar As Windows.Forms.Button
    Friend WithEvents BtnInsertar As Windows.Forms.Button
    Friend WithEvents BtnValidar As Windows.Forms.Button
    Friend WithEvents TxtD01NAM As Windows.Forms.TextBox
    Friend WithEvents TxtD01NRO As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents Label27 As Windows.Forms.Label
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents DgD01 As Windows.Forms.DataGridView
    Friend WithEvents D01Nro As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D01Nam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D01St1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D01St2 As Windows.Forms.DataGridViewTextBoxColumn
End Class
