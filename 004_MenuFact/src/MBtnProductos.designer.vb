<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnProductos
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnProductos))
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.BtnPrdFis = New System.Windows.Forms.Button()
    Me.BtnPrdTrf = New System.Windows.Forms.Button()
    Me.BtnDi0101 = New System.Windows.Forms.Button()
    Me.BtnPrdCom = New System.Windows.Forms.Button()
    Me.BtnIn4501c = New System.Windows.Forms.Button()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.BtnSalir = New System.Windows.Forms.Button()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
    Me.Panel1.Controls.Add(Me.BtnPrdFis)
    Me.Panel1.Controls.Add(Me.BtnPrdTrf)
    Me.Panel1.Controls.Add(Me.BtnDi0101)
    Me.Panel1.Controls.Add(Me.BtnPrdCom)
    Me.Panel1.Controls.Add(Me.BtnIn4501c)
    Me.Panel1.Location = New System.Drawing.Point(50, 135)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(880, 321)
    Me.Panel1.TabIndex = 20
    '
    'BtnPrdFis
    '
    Me.BtnPrdFis.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnPrdFis.BackColor = System.Drawing.SystemColors.Control
    Me.BtnPrdFis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPrdFis.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.BtnPrdFis.Location = New System.Drawing.Point(167, 130)
    Me.BtnPrdFis.Name = "BtnPrdFis"
    Me.BtnPrdFis.Size = New System.Drawing.Size(549, 45)
    Me.BtnPrdFis.TabIndex = 5
    Me.BtnPrdFis.Text = "&3- Toma de Inventario Fisico y Ajuste de Existencia"
    Me.BtnPrdFis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.BtnPrdFis.UseVisualStyleBackColor = False
    '
    'BtnPrdTrf
    '
    Me.BtnPrdTrf.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnPrdTrf.BackColor = System.Drawing.SystemColors.Control
    Me.BtnPrdTrf.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPrdTrf.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.BtnPrdTrf.Location = New System.Drawing.Point(166, 80)
    Me.BtnPrdTrf.Name = "BtnPrdTrf"
    Me.BtnPrdTrf.Size = New System.Drawing.Size(549, 45)
    Me.BtnPrdTrf.TabIndex = 4
    Me.BtnPrdTrf.Text = "&2- Transferencia de Productos entre Agencias o Almacenes"
    Me.BtnPrdTrf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.BtnPrdTrf.UseVisualStyleBackColor = False
    '
    'BtnDi0101
    '
    Me.BtnDi0101.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnDi0101.BackColor = System.Drawing.SystemColors.Control
    Me.BtnDi0101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnDi0101.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.BtnDi0101.Location = New System.Drawing.Point(167, 235)
    Me.BtnDi0101.Name = "BtnDi0101"
    Me.BtnDi0101.Size = New System.Drawing.Size(549, 45)
    Me.BtnDi0101.TabIndex = 3
    Me.BtnDi0101.Text = "&5- Separa Mercancia para Proyectos Especiales"
    Me.BtnDi0101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.BtnDi0101.UseVisualStyleBackColor = False
    '
    'BtnPrdCom
    '
    Me.BtnPrdCom.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnPrdCom.BackColor = System.Drawing.SystemColors.Control
    Me.BtnPrdCom.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnPrdCom.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.BtnPrdCom.Location = New System.Drawing.Point(166, 30)
    Me.BtnPrdCom.Name = "BtnPrdCom"
    Me.BtnPrdCom.Size = New System.Drawing.Size(549, 45)
    Me.BtnPrdCom.TabIndex = 1
    Me.BtnPrdCom.Text = "&1- Entrada de Mercancia por Compras"
    Me.BtnPrdCom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.BtnPrdCom.UseVisualStyleBackColor = False
    '
    'BtnIn4501c
    '
    Me.BtnIn4501c.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.BtnIn4501c.BackColor = System.Drawing.SystemColors.Control
    Me.BtnIn4501c.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnIn4501c.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.BtnIn4501c.Location = New System.Drawing.Point(167, 185)
    Me.BtnIn4501c.Name = "BtnIn4501c"
    Me.BtnIn4501c.Size = New System.Drawing.Size(549, 45)
    Me.BtnIn4501c.TabIndex = 2
    Me.BtnIn4501c.Text = "&4- Separa Mercancia para Clientes Especiales"
    Me.BtnIn4501c.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.BtnIn4501c.UseVisualStyleBackColor = False
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.Label1.Location = New System.Drawing.Point(50, 45)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(754, 64)
    Me.Label1.TabIndex = 21
    Me.Label1.Text = "PRODUCTOS: Control de Inventario"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'BtnSalir
    '
    Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
    Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
    Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
    Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
    Me.BtnSalir.Location = New System.Drawing.Point(810, 45)
    Me.BtnSalir.Name = "BtnSalir"
    Me.BtnSalir.Size = New System.Drawing.Size(120, 64)
    Me.BtnSalir.TabIndex = 22
    Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.BtnSalir.UseVisualStyleBackColor = False
    '
    'MBtnProductos
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.BtnSalir
    Me.ClientSize = New System.Drawing.Size(980, 497)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.BtnSalir)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "MBtnProductos"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "MBtnProductos"
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents BtnPrdTrf As System.Windows.Forms.Button
  Friend WithEvents BtnDi0101 As System.Windows.Forms.Button
  Friend WithEvents BtnIn4501c As System.Windows.Forms.Button
  Friend WithEvents BtnPrdCom As System.Windows.Forms.Button
  Friend WithEvents BtnSalir As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents BtnPrdFis As System.Windows.Forms.Button
End Class
