<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnEspeciales
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnEspeciales))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Btn_In2206e = New System.Windows.Forms.Button()
        Me.BtnMenuPa0101a = New System.Windows.Forms.Button()
        Me.BtnMenuPrueba = New System.Windows.Forms.Button()
        Me.BtnMenuPa0406a = New System.Windows.Forms.Button()
        Me.BtnMenuCC0101c = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel1.Controls.Add(Me.Btn_In2206e)
        Me.Panel1.Controls.Add(Me.BtnMenuPa0101a)
        Me.Panel1.Controls.Add(Me.BtnMenuPrueba)
        Me.Panel1.Controls.Add(Me.BtnMenuPa0406a)
        Me.Panel1.Controls.Add(Me.BtnMenuCC0101c)
        Me.Panel1.Location = New System.Drawing.Point(25, 131)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 230)
        Me.Panel1.TabIndex = 16
        '
        'Btn_In2206e
        '
        Me.Btn_In2206e.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn_In2206e.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Btn_In2206e.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_In2206e.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_In2206e.Location = New System.Drawing.Point(504, 18)
        Me.Btn_In2206e.Name = "Btn_In2206e"
        Me.Btn_In2206e.Size = New System.Drawing.Size(160, 60)
        Me.Btn_In2206e.TabIndex = 5
        Me.Btn_In2206e.Text = "Productos Sin Reg. de Existencia"
        Me.Btn_In2206e.UseVisualStyleBackColor = False
        '
        'BtnMenuPa0101a
        '
        Me.BtnMenuPa0101a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMenuPa0101a.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnMenuPa0101a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMenuPa0101a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMenuPa0101a.Location = New System.Drawing.Point(87, 84)
        Me.BtnMenuPa0101a.Name = "BtnMenuPa0101a"
        Me.BtnMenuPa0101a.Size = New System.Drawing.Size(160, 60)
        Me.BtnMenuPa0101a.TabIndex = 4
        Me.BtnMenuPa0101a.Text = "Ver Parametros del Sist."
        Me.BtnMenuPa0101a.UseVisualStyleBackColor = False
        '
        'BtnMenuPrueba
        '
        Me.BtnMenuPrueba.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMenuPrueba.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnMenuPrueba.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMenuPrueba.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMenuPrueba.Location = New System.Drawing.Point(87, 150)
        Me.BtnMenuPrueba.Name = "BtnMenuPrueba"
        Me.BtnMenuPrueba.Size = New System.Drawing.Size(160, 60)
        Me.BtnMenuPrueba.TabIndex = 3
        Me.BtnMenuPrueba.Text = "Parametros Normales y Prueba"
        Me.BtnMenuPrueba.UseVisualStyleBackColor = False
        '
        'BtnMenuPa0406a
        '
        Me.BtnMenuPa0406a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMenuPa0406a.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnMenuPa0406a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMenuPa0406a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMenuPa0406a.Location = New System.Drawing.Point(87, 18)
        Me.BtnMenuPa0406a.Name = "BtnMenuPa0406a"
        Me.BtnMenuPa0406a.Size = New System.Drawing.Size(160, 60)
        Me.BtnMenuPa0406a.TabIndex = 2
        Me.BtnMenuPa0406a.Text = "Ver Usuarios Conectados"
        Me.BtnMenuPa0406a.UseVisualStyleBackColor = False
        '
        'BtnMenuCC0101c
        '
        Me.BtnMenuCC0101c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMenuCC0101c.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnMenuCC0101c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMenuCC0101c.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMenuCC0101c.Location = New System.Drawing.Point(504, 84)
        Me.BtnMenuCC0101c.Name = "BtnMenuCC0101c"
        Me.BtnMenuCC0101c.Size = New System.Drawing.Size(160, 60)
        Me.BtnMenuCC0101c.TabIndex = 1
        Me.BtnMenuCC0101c.Text = "Cambiar CODIGO a un Cliente"
        Me.BtnMenuCC0101c.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(25, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(622, 100)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Procesos Especiales"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(653, 27)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 100)
        Me.BtnSalir.TabIndex = 18
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'MBtnEspeciales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(804, 389)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MBtnEspeciales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnEspeciales"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnMenuCC0101c As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnMenuPa0406a As Button
    Friend WithEvents BtnMenuPrueba As Button
    Friend WithEvents BtnMenuPa0101a As Button
    Friend WithEvents Btn_In2206e As Button
End Class
