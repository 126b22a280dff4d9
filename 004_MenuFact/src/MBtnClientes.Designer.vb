<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnClientes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnClientes))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnP_CC1106c = New System.Windows.Forms.Button()
        Me.BtnP_CC0102a = New System.Windows.Forms.Button()
        Me.BtnP_CC1261b = New System.Windows.Forms.Button()
        Me.BtnP_CC1261a = New System.Windows.Forms.Button()
        Me.BtnP_CC1119a = New System.Windows.Forms.Button()
        Me.BtnP_CC1206 = New System.Windows.Forms.Button()
        Me.BtnP_CC1506 = New System.Windows.Forms.Button()
        Me.BtnP_CC1406 = New System.Windows.Forms.Button()
        Me.BtnP_CC1501 = New System.Windows.Forms.Button()
        Me.BtnP_CC1401 = New System.Windows.Forms.Button()
        Me.BtnP_CC1106a = New System.Windows.Forms.Button()
        Me.BtnP_CC4357 = New System.Windows.Forms.Button()
        Me.BtnP_CC0106 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.Controls.Add(Me.BtnP_CC1106c)
        Me.Panel1.Controls.Add(Me.BtnP_CC0102a)
        Me.Panel1.Controls.Add(Me.BtnP_CC1261b)
        Me.Panel1.Controls.Add(Me.BtnP_CC1261a)
        Me.Panel1.Controls.Add(Me.BtnP_CC1119a)
        Me.Panel1.Controls.Add(Me.BtnP_CC1206)
        Me.Panel1.Controls.Add(Me.BtnP_CC1506)
        Me.Panel1.Controls.Add(Me.BtnP_CC1406)
        Me.Panel1.Controls.Add(Me.BtnP_CC1501)
        Me.Panel1.Controls.Add(Me.BtnP_CC1401)
        Me.Panel1.Controls.Add(Me.BtnP_CC1106a)
        Me.Panel1.Controls.Add(Me.BtnP_CC4357)
        Me.Panel1.Controls.Add(Me.BtnP_CC0106)
        Me.Panel1.Location = New System.Drawing.Point(60, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(875, 400)
        Me.Panel1.TabIndex = 30
        '
        'BtnP_CC1106c
        '
        Me.BtnP_CC1106c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1106c.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1106c.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1106c.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1106c.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1106c.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1106c.Location = New System.Drawing.Point(350, 193)
        Me.BtnP_CC1106c.Name = "BtnP_CC1106c"
        Me.BtnP_CC1106c.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1106c.TabIndex = 47
        Me.BtnP_CC1106c.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Documentos x Fecha"
        Me.BtnP_CC1106c.UseVisualStyleBackColor = False
        '
        'BtnP_CC0102a
        '
        Me.BtnP_CC0102a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC0102a.BackColor = System.Drawing.Color.Teal
        Me.BtnP_CC0102a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC0102a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC0102a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC0102a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC0102a.Location = New System.Drawing.Point(160, 89)
        Me.BtnP_CC0102a.Name = "BtnP_CC0102a"
        Me.BtnP_CC0102a.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC0102a.TabIndex = 46
        Me.BtnP_CC0102a.Text = "CLIENTES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Duplicados por RIF"
        Me.BtnP_CC0102a.UseVisualStyleBackColor = False
        '
        'BtnP_CC1261b
        '
        Me.BtnP_CC1261b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1261b.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1261b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1261b.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1261b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1261b.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1261b.Location = New System.Drawing.Point(540, 245)
        Me.BtnP_CC1261b.Name = "BtnP_CC1261b"
        Me.BtnP_CC1261b.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1261b.TabIndex = 45
        Me.BtnP_CC1261b.Text = "COMISION:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobranza x Factura"
        Me.BtnP_CC1261b.UseVisualStyleBackColor = False
        '
        'BtnP_CC1261a
        '
        Me.BtnP_CC1261a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1261a.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1261a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1261a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1261a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1261a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1261a.Location = New System.Drawing.Point(540, 193)
        Me.BtnP_CC1261a.Name = "BtnP_CC1261a"
        Me.BtnP_CC1261a.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1261a.TabIndex = 44
        Me.BtnP_CC1261a.Text = "COMISION:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobranza x Transaccion"
        Me.BtnP_CC1261a.UseVisualStyleBackColor = False
        '
        'BtnP_CC1119a
        '
        Me.BtnP_CC1119a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1119a.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1119a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1119a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1119a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1119a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1119a.Location = New System.Drawing.Point(350, 245)
        Me.BtnP_CC1119a.Name = "BtnP_CC1119a"
        Me.BtnP_CC1119a.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1119a.TabIndex = 43
        Me.BtnP_CC1119a.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Libro de Ventas"
        Me.BtnP_CC1119a.UseVisualStyleBackColor = False
        '
        'BtnP_CC1206
        '
        Me.BtnP_CC1206.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1206.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1206.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1206.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1206.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1206.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1206.Location = New System.Drawing.Point(540, 141)
        Me.BtnP_CC1206.Name = "BtnP_CC1206"
        Me.BtnP_CC1206.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1206.TabIndex = 42
        Me.BtnP_CC1206.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobranza Actualizada"
        Me.BtnP_CC1206.UseVisualStyleBackColor = False
        '
        'BtnP_CC1506
        '
        Me.BtnP_CC1506.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1506.BackColor = System.Drawing.Color.DimGray
        Me.BtnP_CC1506.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1506.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1506.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1506.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1506.Location = New System.Drawing.Point(540, 89)
        Me.BtnP_CC1506.Name = "BtnP_CC1506"
        Me.BtnP_CC1506.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1506.TabIndex = 41
        Me.BtnP_CC1506.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cobranza Diaria"
        Me.BtnP_CC1506.UseVisualStyleBackColor = False
        '
        'BtnP_CC1406
        '
        Me.BtnP_CC1406.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1406.BackColor = System.Drawing.Color.DimGray
        Me.BtnP_CC1406.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1406.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1406.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1406.Location = New System.Drawing.Point(540, 37)
        Me.BtnP_CC1406.Name = "BtnP_CC1406"
        Me.BtnP_CC1406.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1406.TabIndex = 40
        Me.BtnP_CC1406.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Documentos Nuevos"
        Me.BtnP_CC1406.UseVisualStyleBackColor = False
        '
        'BtnP_CC1501
        '
        Me.BtnP_CC1501.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1501.BackColor = System.Drawing.Color.DimGray
        Me.BtnP_CC1501.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1501.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1501.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1501.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1501.Location = New System.Drawing.Point(350, 89)
        Me.BtnP_CC1501.Name = "BtnP_CC1501"
        Me.BtnP_CC1501.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1501.TabIndex = 39
        Me.BtnP_CC1501.Text = "INSERTAR: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COBRANZA DIARIA"
        Me.BtnP_CC1501.UseVisualStyleBackColor = False
        '
        'BtnP_CC1401
        '
        Me.BtnP_CC1401.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1401.BackColor = System.Drawing.Color.DimGray
        Me.BtnP_CC1401.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1401.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1401.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1401.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1401.Location = New System.Drawing.Point(350, 37)
        Me.BtnP_CC1401.Name = "BtnP_CC1401"
        Me.BtnP_CC1401.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1401.TabIndex = 38
        Me.BtnP_CC1401.Text = "INSERTAR: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Documentos (N/Db. N/Cr.)"
        Me.BtnP_CC1401.UseVisualStyleBackColor = False
        '
        'BtnP_CC1106a
        '
        Me.BtnP_CC1106a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC1106a.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnP_CC1106a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC1106a.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC1106a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC1106a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC1106a.Location = New System.Drawing.Point(350, 141)
        Me.BtnP_CC1106a.Name = "BtnP_CC1106a"
        Me.BtnP_CC1106a.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC1106a.TabIndex = 37
        Me.BtnP_CC1106a.Text = "VER: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SALDO de CLIENTES"
        Me.BtnP_CC1106a.UseVisualStyleBackColor = False
        '
        'BtnP_CC4357
        '
        Me.BtnP_CC4357.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC4357.BackColor = System.Drawing.Color.Teal
        Me.BtnP_CC4357.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC4357.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC4357.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC4357.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC4357.Location = New System.Drawing.Point(160, 141)
        Me.BtnP_CC4357.Name = "BtnP_CC4357"
        Me.BtnP_CC4357.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC4357.TabIndex = 36
        Me.BtnP_CC4357.Text = "Aprobacion de Facturas CREDITO."
        Me.BtnP_CC4357.UseVisualStyleBackColor = False
        '
        'BtnP_CC0106
        '
        Me.BtnP_CC0106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnP_CC0106.BackColor = System.Drawing.Color.Teal
        Me.BtnP_CC0106.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnP_CC0106.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnP_CC0106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnP_CC0106.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnP_CC0106.Location = New System.Drawing.Point(160, 37)
        Me.BtnP_CC0106.Name = "BtnP_CC0106"
        Me.BtnP_CC0106.Size = New System.Drawing.Size(180, 46)
        Me.BtnP_CC0106.TabIndex = 35
        Me.BtnP_CC0106.Text = "CLIENTES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver / Mod. / Inc."
        Me.BtnP_CC0106.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(60, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(635, 80)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Trabajar con Clientes y Cuentas por Cobrar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnRefresh.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnRefresh.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnRefresh.Location = New System.Drawing.Point(716, 42)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(100, 80)
        Me.BtnRefresh.TabIndex = 34
        Me.BtnRefresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(835, 42)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 80)
        Me.BtnSalir.TabIndex = 32
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'MBtnClientes
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MBtnClientes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnClientes"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents BtnP_CC0106 As Button
    Friend WithEvents BtnP_CC4357 As Button
    Friend WithEvents BtnP_CC1106a As Button
    Friend WithEvents BtnP_CC1401 As Button
    Friend WithEvents BtnP_CC1506 As Button
    Friend WithEvents BtnP_CC1406 As Button
    Friend WithEvents BtnP_CC1501 As Button
    Friend WithEvents BtnP_CC1206 As Button
    Friend WithEvents BtnP_CC1119a As Button
    Friend WithEvents BtnP_CC1261b As Button
    Friend WithEvents BtnP_CC1261a As Button
    Friend WithEvents BtnP_CC0102a As Button
    Friend WithEvents BtnP_CC1106c As Button
End Class
