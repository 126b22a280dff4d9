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
        Me.BtnIn0101 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnIn0501 = New System.Windows.Forms.Button()
        Me.BtnDi0201 = New System.Windows.Forms.Button()
        Me.BtnOc1101 = New System.Windows.Forms.Button()
        Me.BtnIn1101 = New System.Windows.Forms.Button()
        Me.BtnIn1001 = New System.Windows.Forms.Button()
        Me.BtnDi0101 = New System.Windows.Forms.Button()
        Me.BtnIn0201 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(50, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(744, 100)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "FACTURACION: Parametros del Sistema"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnIn0101
        '
        Me.BtnIn0101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn0101.BackColor = System.Drawing.SystemColors.Control
        Me.BtnIn0101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn0101.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnIn0101.Location = New System.Drawing.Point(163, 43)
        Me.BtnIn0101.Name = "BtnIn0101"
        Me.BtnIn0101.Size = New System.Drawing.Size(549, 33)
        Me.BtnIn0101.TabIndex = 1
        Me.BtnIn0101.Text = "&1- Compañias                       (Incorporar, Modificar, Eliminar)"
        Me.BtnIn0101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn0101.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.Controls.Add(Me.BtnIn0501)
        Me.Panel1.Controls.Add(Me.BtnDi0201)
        Me.Panel1.Controls.Add(Me.BtnOc1101)
        Me.Panel1.Controls.Add(Me.BtnIn1101)
        Me.Panel1.Controls.Add(Me.BtnIn1001)
        Me.Panel1.Controls.Add(Me.BtnDi0101)
        Me.Panel1.Controls.Add(Me.BtnIn0201)
        Me.Panel1.Controls.Add(Me.BtnIn0101)
        Me.Panel1.Location = New System.Drawing.Point(50, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 400)
        Me.Panel1.TabIndex = 1
        '
        'BtnIn0501
        '
        Me.BtnIn0501.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn0501.BackColor = System.Drawing.SystemColors.Control
        Me.BtnIn0501.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn0501.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnIn0501.Location = New System.Drawing.Point(163, 283)
        Me.BtnIn0501.Name = "BtnIn0501"
        Me.BtnIn0501.Size = New System.Drawing.Size(549, 33)
        Me.BtnIn0501.TabIndex = 8
        Me.BtnIn0501.Text = "&7- Transacciones                  (Incorporar, Modificar, Eliminar)"
        Me.BtnIn0501.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn0501.UseVisualStyleBackColor = False
        '
        'BtnDi0201
        '
        Me.BtnDi0201.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDi0201.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDi0201.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDi0201.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnDi0201.Location = New System.Drawing.Point(163, 163)
        Me.BtnDi0201.Name = "BtnDi0201"
        Me.BtnDi0201.Size = New System.Drawing.Size(549, 33)
        Me.BtnDi0201.TabIndex = 4
        Me.BtnDi0201.Text = "&4- Divisiones x Cia.               (Incorporar, Modificar, Eliminar)"
        Me.BtnDi0201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDi0201.UseVisualStyleBackColor = False
        '
        'BtnOc1101
        '
        Me.BtnOc1101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnOc1101.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOc1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOc1101.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnOc1101.Location = New System.Drawing.Point(163, 323)
        Me.BtnOc1101.Name = "BtnOc1101"
        Me.BtnOc1101.Size = New System.Drawing.Size(549, 33)
        Me.BtnOc1101.TabIndex = 7
        Me.BtnOc1101.Text = "&8- Parametrizar Lineas para el Calculo de Minimos y Maximos"
        Me.BtnOc1101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnOc1101.UseVisualStyleBackColor = False
        '
        'BtnIn1101
        '
        Me.BtnIn1101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn1101.BackColor = System.Drawing.SystemColors.Control
        Me.BtnIn1101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn1101.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnIn1101.Location = New System.Drawing.Point(163, 243)
        Me.BtnIn1101.Name = "BtnIn1101"
        Me.BtnIn1101.Size = New System.Drawing.Size(549, 33)
        Me.BtnIn1101.TabIndex = 6
        Me.BtnIn1101.Text = "&6- Lineas y Sub_Lineas         (Incorporar, Modificar, Eliminar)"
        Me.BtnIn1101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn1101.UseVisualStyleBackColor = False
        '
        'BtnIn1001
        '
        Me.BtnIn1001.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn1001.BackColor = System.Drawing.SystemColors.Control
        Me.BtnIn1001.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn1001.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnIn1001.Location = New System.Drawing.Point(163, 203)
        Me.BtnIn1001.Name = "BtnIn1001"
        Me.BtnIn1001.Size = New System.Drawing.Size(549, 33)
        Me.BtnIn1001.TabIndex = 5
        Me.BtnIn1001.Text = "&5- Tipo de Producto              (Incorporar, Modificar, Eliminar)"
        Me.BtnIn1001.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn1001.UseVisualStyleBackColor = False
        '
        'BtnDi0101
        '
        Me.BtnDi0101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDi0101.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDi0101.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDi0101.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnDi0101.Location = New System.Drawing.Point(163, 123)
        Me.BtnDi0101.Name = "BtnDi0101"
        Me.BtnDi0101.Size = New System.Drawing.Size(549, 33)
        Me.BtnDi0101.TabIndex = 3
        Me.BtnDi0101.Text = "&3- Divisiones Global              (Incorporar, Modificar, Eliminar)"
        Me.BtnDi0101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDi0101.UseVisualStyleBackColor = False
        '
        'BtnIn0201
        '
        Me.BtnIn0201.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnIn0201.BackColor = System.Drawing.SystemColors.Control
        Me.BtnIn0201.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn0201.ForeColor = System.Drawing.SystemColors.InfoText
        Me.BtnIn0201.Location = New System.Drawing.Point(163, 83)
        Me.BtnIn0201.Name = "BtnIn0201"
        Me.BtnIn0201.Size = New System.Drawing.Size(549, 33)
        Me.BtnIn0201.TabIndex = 2
        Me.BtnIn0201.Text = "&2- Agencias o Sucursales      (Incorporar, Modificar, Eliminar)"
        Me.BtnIn0201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnIn0201.UseVisualStyleBackColor = False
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
        Me.BtnSalir.Location = New System.Drawing.Point(800, 30)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(130, 100)
        Me.BtnSalir.TabIndex = 14
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'MBtnParametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MBtnParametros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnParametros"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnIn0101 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnIn0201 As Button
    Friend WithEvents BtnDi0101 As Button
    Friend WithEvents BtnIn1001 As Button
    Friend WithEvents BtnIn1101 As Button
    Friend WithEvents BtnOc1101 As Button
    Friend WithEvents BtnDi0201 As Button
    Friend WithEvents BtnIn0501 As Button
End Class
