<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnParametros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnParametros))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnCH0101 = New System.Windows.Forms.Button()
        Me.BtnCH0201 = New System.Windows.Forms.Button()
        Me.BtnCH0301 = New System.Windows.Forms.Button()
        Me.BtnCH0501 = New System.Windows.Forms.Button()
        Me.BtnCH0601 = New System.Windows.Forms.Button()
        Me.BtnCH0701 = New System.Windows.Forms.Button()
        Me.BtnCH0801 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(137, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 120)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Contabilidad: Parametros del Sistema"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnCH0101
        '
        Me.BtnCH0101.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0101.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0101.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0101.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0101.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0101.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0101.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0101.Location = New System.Drawing.Point(143, 243)
        Me.BtnCH0101.Name = "BtnCH0101"
        Me.BtnCH0101.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0101.TabIndex = 1
        Me.BtnCH0101.Text = "&1. Mantenimiento de Compañias o Empresas"
        Me.BtnCH0101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0101.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0101.UseVisualStyleBackColor = False
        '
        'BtnCH0201
        '
        Me.BtnCH0201.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0201.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0201.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0201.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0201.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0201.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0201.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0201.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0201.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0201.Location = New System.Drawing.Point(143, 283)
        Me.BtnCH0201.Name = "BtnCH0201"
        Me.BtnCH0201.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0201.TabIndex = 119
        Me.BtnCH0201.Text = "&2. Mantenimiento de Fechas de Fin de Periodo Contable"
        Me.BtnCH0201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0201.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0201.UseVisualStyleBackColor = False
        '
        'BtnCH0301
        '
        Me.BtnCH0301.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0301.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0301.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0301.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0301.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0301.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0301.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0301.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0301.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0301.Location = New System.Drawing.Point(143, 323)
        Me.BtnCH0301.Name = "BtnCH0301"
        Me.BtnCH0301.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0301.TabIndex = 120
        Me.BtnCH0301.Text = "&3. Mantenimiento de Codigo Contable"
        Me.BtnCH0301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0301.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0301.UseVisualStyleBackColor = False
        '
        'BtnCH0501
        '
        Me.BtnCH0501.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0501.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0501.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0501.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0501.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0501.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0501.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0501.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0501.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0501.Location = New System.Drawing.Point(143, 363)
        Me.BtnCH0501.Name = "BtnCH0501"
        Me.BtnCH0501.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0501.TabIndex = 121
        Me.BtnCH0501.Text = "&4. Mantenimiento de Centros de Costo"
        Me.BtnCH0501.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0501.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0501.UseVisualStyleBackColor = False
        '
        'BtnCH0601
        '
        Me.BtnCH0601.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0601.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0601.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0601.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0601.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0601.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0601.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0601.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0601.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0601.Location = New System.Drawing.Point(143, 403)
        Me.BtnCH0601.Name = "BtnCH0601"
        Me.BtnCH0601.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0601.TabIndex = 122
        Me.BtnCH0601.Text = "&5. Mantenimiento de Auxiliares"
        Me.BtnCH0601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0601.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0601.UseVisualStyleBackColor = False
        '
        'BtnCH0701
        '
        Me.BtnCH0701.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0701.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0701.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0701.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0701.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0701.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0701.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0701.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0701.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0701.Location = New System.Drawing.Point(143, 443)
        Me.BtnCH0701.Name = "BtnCH0701"
        Me.BtnCH0701.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0701.TabIndex = 123
        Me.BtnCH0701.Text = "&6. Mantenimiento de Codigos de Concepto o MEMOS"
        Me.BtnCH0701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0701.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0701.UseVisualStyleBackColor = False
        '
        'BtnCH0801
        '
        Me.BtnCH0801.AccessibleDescription = "Agregar o Modificar Comprobantes"
        Me.BtnCH0801.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.BtnCH0801.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCH0801.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCH0801.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCH0801.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCH0801.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCH0801.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCH0801.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0801.Location = New System.Drawing.Point(143, 483)
        Me.BtnCH0801.Name = "BtnCH0801"
        Me.BtnCH0801.Size = New System.Drawing.Size(512, 30)
        Me.BtnCH0801.TabIndex = 124
        Me.BtnCH0801.Text = "&7. Mantenimiento de Tipos de Comprobante ( Numeracion )"
        Me.BtnCH0801.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCH0801.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BtnCH0801.UseVisualStyleBackColor = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(751, 443)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(87, 70)
        Me.BtnSalir.TabIndex = 118
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Settings
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(701, 107)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 120)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'MBtnParametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 662)
        Me.Controls.Add(Me.BtnCH0801)
        Me.Controls.Add(Me.BtnCH0701)
        Me.Controls.Add(Me.BtnCH0601)
        Me.Controls.Add(Me.BtnCH0501)
        Me.Controls.Add(Me.BtnCH0301)
        Me.Controls.Add(Me.BtnCH0201)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCH0101)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MBtnParametros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnParametros - (Sagu-Contabilidad General)"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnCH0101 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnCH0201 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0301 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0501 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0601 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0701 As System.Windows.Forms.Button
    Friend WithEvents BtnCH0801 As System.Windows.Forms.Button
End Class
