<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnBuscar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnBuscar))
        Me.BtnCH0806 = New System.Windows.Forms.Button()
        Me.BtnCH0706 = New System.Windows.Forms.Button()
        Me.BtnCH0606 = New System.Windows.Forms.Button()
        Me.BtnCH0506 = New System.Windows.Forms.Button()
        Me.BtnCH0306 = New System.Windows.Forms.Button()
        Me.BtnCH0206 = New System.Windows.Forms.Button()
        Me.BtnCH0106 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCH0806
        '
        Me.BtnCH0806.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0806.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0806.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0806.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0806.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0806.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0806.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0806.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0806.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0806.Location = New System.Drawing.Point(154, 503)
        Me.BtnCH0806.Name = "BtnCH0806"
        Me.BtnCH0806.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0806.TabIndex = 134
        Me.BtnCH0806.Text = "&7. Consulta de Tipos de Comprobante ( Numeracion )"
        Me.BtnCH0806.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0806.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0806.UseVisualStyleBackColor = False
        '
        'BtnCH0706
        '
        Me.BtnCH0706.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0706.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0706.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0706.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0706.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0706.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0706.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0706.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0706.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0706.Location = New System.Drawing.Point(154, 463)
        Me.BtnCH0706.Name = "BtnCH0706"
        Me.BtnCH0706.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0706.TabIndex = 133
        Me.BtnCH0706.Text = "&6. Consulta de Codigos de Concepto o MEMOS"
        Me.BtnCH0706.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0706.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0706.UseVisualStyleBackColor = False
        '
        'BtnCH0606
        '
        Me.BtnCH0606.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0606.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0606.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0606.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0606.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0606.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0606.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0606.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0606.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0606.Location = New System.Drawing.Point(154, 423)
        Me.BtnCH0606.Name = "BtnCH0606"
        Me.BtnCH0606.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0606.TabIndex = 132
        Me.BtnCH0606.Text = "&5. Consulta de Auxiliares"
        Me.BtnCH0606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0606.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0606.UseVisualStyleBackColor = False
        '
        'BtnCH0506
        '
        Me.BtnCH0506.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0506.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0506.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0506.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0506.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0506.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0506.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0506.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0506.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0506.Location = New System.Drawing.Point(154, 383)
        Me.BtnCH0506.Name = "BtnCH0506"
        Me.BtnCH0506.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0506.TabIndex = 131
        Me.BtnCH0506.Text = "&4. Consulta de Centros de Costo"
        Me.BtnCH0506.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0506.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0506.UseVisualStyleBackColor = False
        '
        'BtnCH0306
        '
        Me.BtnCH0306.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0306.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0306.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0306.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0306.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0306.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0306.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0306.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0306.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0306.Location = New System.Drawing.Point(154, 343)
        Me.BtnCH0306.Name = "BtnCH0306"
        Me.BtnCH0306.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0306.TabIndex = 130
        Me.BtnCH0306.Text = "&3. Consulta de Codigo Contable"
        Me.BtnCH0306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0306.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0306.UseVisualStyleBackColor = False
        '
        'BtnCH0206
        '
        Me.BtnCH0206.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0206.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0206.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0206.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0206.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0206.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0206.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0206.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0206.Location = New System.Drawing.Point(154, 303)
        Me.BtnCH0206.Name = "BtnCH0206"
        Me.BtnCH0206.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0206.TabIndex = 129
        Me.BtnCH0206.Text = "&2. Consulta de Fechas de Fin de Periodo Contable"
        Me.BtnCH0206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0206.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0206.UseVisualStyleBackColor = False
        '
        'BtnCH0106
        '
        Me.BtnCH0106.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0106.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0106.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0106.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0106.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0106.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0106.Location = New System.Drawing.Point(154, 263)
        Me.BtnCH0106.Name = "BtnCH0106"
        Me.BtnCH0106.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0106.TabIndex = 126
        Me.BtnCH0106.Text = "&1. Consulta de Compañias o Empresas"
        Me.BtnCH0106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0106.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0106.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(148, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 120)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Contabilidad: Buscar o Mostrar datos varios"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(750, 463)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(87, 70)
        Me.BtnSalir.TabIndex = 128
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(700, 127)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 120)
        Me.PictureBox1.TabIndex = 125
        Me.PictureBox1.TabStop = False
        '
        'MBtnBuscar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.BtnCH0806)
        Me.Controls.Add(Me.BtnCH0706)
        Me.Controls.Add(Me.BtnCH0606)
        Me.Controls.Add(Me.BtnCH0506)
        Me.Controls.Add(Me.BtnCH0306)
        Me.Controls.Add(Me.BtnCH0206)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCH0106)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MBtnBuscar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnBuscar - (Sagu-Contabilidad General)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnCH0806 As Button
    Friend WithEvents BtnCH0706 As Button
    Friend WithEvents BtnCH0606 As Button
    Friend WithEvents BtnCH0506 As Button
    Friend WithEvents BtnCH0306 As Button
    Friend WithEvents BtnCH0206 As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnCH0106 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
