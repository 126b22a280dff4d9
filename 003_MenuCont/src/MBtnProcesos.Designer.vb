<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnProcesos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnProcesos))
        Me.BtnCH0806 = New System.Windows.Forms.Button()
        Me.BtnCH0706 = New System.Windows.Forms.Button()
        Me.BtnCH0606 = New System.Windows.Forms.Button()
        Me.BtnCH1403 = New System.Windows.Forms.Button()
        Me.BtnCH0306 = New System.Windows.Forms.Button()
        Me.BtnCH1601 = New System.Windows.Forms.Button()
        Me.BtnCh1401 = New System.Windows.Forms.Button()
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
        Me.BtnCH0806.TabIndex = 144
        Me.BtnCH0806.Text = "&7. "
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
        Me.BtnCH0706.TabIndex = 143
        Me.BtnCH0706.Text = "&6. "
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
        Me.BtnCH0606.TabIndex = 142
        Me.BtnCH0606.Text = "&5. "
        Me.BtnCH0606.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0606.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0606.UseVisualStyleBackColor = False
        '
        'BtnCH1403
        '
        Me.BtnCH1403.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH1403.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH1403.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH1403.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH1403.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH1403.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH1403.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH1403.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH1403.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH1403.Location = New System.Drawing.Point(154, 383)
        Me.BtnCH1403.Name = "BtnCH1403"
        Me.BtnCH1403.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH1403.TabIndex = 141
        Me.BtnCH1403.Text = "&4. Cierre de Dia y/o Periodo"
        Me.BtnCH1403.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH1403.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH1403.UseVisualStyleBackColor = False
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
        Me.BtnCH0306.TabIndex = 140
        Me.BtnCH0306.Text = "&3. "
        Me.BtnCH0306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0306.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0306.UseVisualStyleBackColor = False
        '
        'BtnCH1601
        '
        Me.BtnCH1601.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH1601.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH1601.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH1601.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH1601.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH1601.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH1601.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH1601.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH1601.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH1601.Location = New System.Drawing.Point(154, 303)
        Me.BtnCH1601.Name = "BtnCH1601"
        Me.BtnCH1601.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH1601.TabIndex = 139
        Me.BtnCH1601.Text = "&2. Modificación o Eliminación de Comprobantes Automáticos"
        Me.BtnCH1601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH1601.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH1601.UseVisualStyleBackColor = False
        '
        'BtnCh1401
        '
        Me.BtnCh1401.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCh1401.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCh1401.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCh1401.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCh1401.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCh1401.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCh1401.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCh1401.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCh1401.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCh1401.Location = New System.Drawing.Point(154, 263)
        Me.BtnCh1401.Name = "BtnCh1401"
        Me.BtnCh1401.Size = New System.Drawing.Size(512, 30)
        Me.BtnCh1401.TabIndex = 136
        Me.BtnCh1401.Text = "&1. Grabación o Modificación de Comprobantes"
        Me.BtnCh1401.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCh1401.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCh1401.UseVisualStyleBackColor = False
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
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Contabilidad: Trabajar con Comprobantes"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(750, 463)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(87, 70)
        Me.BtnSalir.TabIndex = 138
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.monitor
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(700, 127)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 120)
        Me.PictureBox1.TabIndex = 135
        Me.PictureBox1.TabStop = False
        '
        'MBtnProcesos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.BtnCH0806)
        Me.Controls.Add(Me.BtnCH0706)
        Me.Controls.Add(Me.BtnCH0606)
        Me.Controls.Add(Me.BtnCH1403)
        Me.Controls.Add(Me.BtnCH0306)
        Me.Controls.Add(Me.BtnCH1601)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCh1401)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MBtnProcesos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnProcesos"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnCH0806 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0706 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0606 As System.Windows.Forms.Button
    Friend WithEvents BtnCH1403 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0306 As System.Windows.Forms.Button
    Friend WithEvents BtnCH1601 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnCh1401 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
