<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MBtnConsultaPar
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnConsultaPar))
        Panel1 = New Panel()
        BtnIn1008 = New Button()
        BtnDi0206 = New Button()
        BtnNu5406 = New Button()
        BtnIn1106 = New Button()
        BtnIn1006 = New Button()
        BtnDi0106 = New Button()
        BtnIn0206 = New Button()
        BtnIn0106 = New Button()
        Label1 = New Label()
        BtnSalir = New Button()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.Anchor = AnchorStyles.None
        Panel1.BackColor = SystemColors.InactiveCaption
        Panel1.Controls.Add(BtnIn1008)
        Panel1.Controls.Add(BtnDi0206)
        Panel1.Controls.Add(BtnNu5406)
        Panel1.Controls.Add(BtnIn1106)
        Panel1.Controls.Add(BtnIn1006)
        Panel1.Controls.Add(BtnDi0106)
        Panel1.Controls.Add(BtnIn0206)
        Panel1.Controls.Add(BtnIn0106)
        Panel1.Location = New Point(77, 137)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(783, 389)
        Panel1.TabIndex = 16
        ' 
        ' BtnIn1008
        ' 
        BtnIn1008.Anchor = AnchorStyles.None
        BtnIn1008.BackColor = Color.RoyalBlue
        BtnIn1008.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIn1008.ForeColor = SystemColors.ControlLightLight
        BtnIn1008.Location = New Point(114, 237)
        BtnIn1008.Name = "BtnIn1008"
        BtnIn1008.Size = New Size(549, 33)
        BtnIn1008.TabIndex = 8
        BtnIn1008.Text = "&6- Tipo de Producto y Commodities"
        BtnIn1008.TextAlign = ContentAlignment.MiddleLeft
        BtnIn1008.UseVisualStyleBackColor = False
        ' 
        ' BtnDi0206
        ' 
        BtnDi0206.Anchor = AnchorStyles.None
        BtnDi0206.BackColor = Color.RoyalBlue
        BtnDi0206.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnDi0206.ForeColor = SystemColors.ControlLightLight
        BtnDi0206.Location = New Point(114, 157)
        BtnDi0206.Name = "BtnDi0206"
        BtnDi0206.Size = New Size(549, 33)
        BtnDi0206.TabIndex = 4
        BtnDi0206.Text = "&4- Divisiones x Cia."
        BtnDi0206.TextAlign = ContentAlignment.MiddleLeft
        BtnDi0206.UseVisualStyleBackColor = False
        ' 
        ' BtnNu5406
        ' 
        BtnNu5406.Anchor = AnchorStyles.None
        BtnNu5406.BackColor = Color.RoyalBlue
        BtnNu5406.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnNu5406.ForeColor = SystemColors.ControlLightLight
        BtnNu5406.Location = New Point(114, 317)
        BtnNu5406.Name = "BtnNu5406"
        BtnNu5406.Size = New Size(549, 33)
        BtnNu5406.TabIndex = 7
        BtnNu5406.Text = "&8- Estados y Poblaciones"
        BtnNu5406.TextAlign = ContentAlignment.MiddleLeft
        BtnNu5406.UseVisualStyleBackColor = False
        ' 
        ' BtnIn1106
        ' 
        BtnIn1106.Anchor = AnchorStyles.None
        BtnIn1106.BackColor = Color.RoyalBlue
        BtnIn1106.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIn1106.ForeColor = SystemColors.ControlLightLight
        BtnIn1106.Location = New Point(114, 277)
        BtnIn1106.Name = "BtnIn1106"
        BtnIn1106.Size = New Size(549, 33)
        BtnIn1106.TabIndex = 6
        BtnIn1106.Text = "&7- Lineas y Sub_Lineas"
        BtnIn1106.TextAlign = ContentAlignment.MiddleLeft
        BtnIn1106.UseVisualStyleBackColor = False
        ' 
        ' BtnIn1006
        ' 
        BtnIn1006.Anchor = AnchorStyles.None
        BtnIn1006.BackColor = Color.RoyalBlue
        BtnIn1006.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIn1006.ForeColor = SystemColors.ControlLightLight
        BtnIn1006.Location = New Point(114, 197)
        BtnIn1006.Name = "BtnIn1006"
        BtnIn1006.Size = New Size(549, 33)
        BtnIn1006.TabIndex = 5
        BtnIn1006.Text = "&5- Tipo de Producto"
        BtnIn1006.TextAlign = ContentAlignment.MiddleLeft
        BtnIn1006.UseVisualStyleBackColor = False
        ' 
        ' BtnDi0106
        ' 
        BtnDi0106.Anchor = AnchorStyles.None
        BtnDi0106.BackColor = Color.RoyalBlue
        BtnDi0106.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnDi0106.ForeColor = SystemColors.ControlLightLight
        BtnDi0106.Location = New Point(114, 117)
        BtnDi0106.Name = "BtnDi0106"
        BtnDi0106.Size = New Size(549, 33)
        BtnDi0106.TabIndex = 3
        BtnDi0106.Text = "&3- Divisiones Global"
        BtnDi0106.TextAlign = ContentAlignment.MiddleLeft
        BtnDi0106.UseVisualStyleBackColor = False
        ' 
        ' BtnIn0206
        ' 
        BtnIn0206.Anchor = AnchorStyles.None
        BtnIn0206.BackColor = Color.RoyalBlue
        BtnIn0206.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIn0206.ForeColor = SystemColors.ControlLightLight
        BtnIn0206.Location = New Point(114, 77)
        BtnIn0206.Name = "BtnIn0206"
        BtnIn0206.Size = New Size(549, 33)
        BtnIn0206.TabIndex = 2
        BtnIn0206.Text = "&2- Agencias o Sucursales"
        BtnIn0206.TextAlign = ContentAlignment.MiddleLeft
        BtnIn0206.UseVisualStyleBackColor = False
        ' 
        ' BtnIn0106
        ' 
        BtnIn0106.Anchor = AnchorStyles.None
        BtnIn0106.BackColor = Color.RoyalBlue
        BtnIn0106.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnIn0106.ForeColor = SystemColors.ControlLightLight
        BtnIn0106.Location = New Point(114, 37)
        BtnIn0106.Name = "BtnIn0106"
        BtnIn0106.Size = New Size(549, 33)
        BtnIn0106.TabIndex = 1
        BtnIn0106.Text = "&1- Compañias"
        BtnIn0106.TextAlign = ContentAlignment.MiddleLeft
        BtnIn0106.UseVisualStyleBackColor = False
        ' 
        ' Label1
        ' 
        Label1.Anchor = AnchorStyles.None
        Label1.BackColor = Color.Blue
        Label1.Font = New Font("Microsoft Sans Serif", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = SystemColors.ControlLightLight
        Label1.Location = New Point(77, 34)
        Label1.Name = "Label1"
        Label1.Size = New Size(657, 100)
        Label1.TabIndex = 17
        Label1.Text = "FACTURACION: Consulta Parametros"
        Label1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' BtnSalir
        ' 
        BtnSalir.Anchor = AnchorStyles.None
        BtnSalir.BackColor = Color.Blue
        BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        BtnSalir.BackgroundImageLayout = ImageLayout.Stretch
        BtnSalir.DialogResult = DialogResult.Cancel
        BtnSalir.FlatStyle = FlatStyle.Popup
        BtnSalir.Font = New Font("Microsoft Sans Serif", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        BtnSalir.ForeColor = SystemColors.ControlLightLight
        BtnSalir.Location = New Point(740, 35)
        BtnSalir.Name = "BtnSalir"
        BtnSalir.Size = New Size(120, 100)
        BtnSalir.TabIndex = 18
        BtnSalir.TextAlign = ContentAlignment.BottomCenter
        BtnSalir.UseVisualStyleBackColor = False
        ' 
        ' MBtnConsultaPar
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        CancelButton = BtnSalir
        ClientSize = New Size(934, 561)
        Controls.Add(Panel1)
        Controls.Add(BtnSalir)
        Controls.Add(Label1)
        Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Name = "MBtnConsultaPar"
        StartPosition = FormStartPosition.CenterScreen
        Text = "MBtnConsultaPar"
        Panel1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents BtnDi0206 As Button
    Friend WithEvents BtnNu5406 As Button
    Friend WithEvents BtnIn1106 As Button
    Friend WithEvents BtnIn1006 As Button
    Friend WithEvents BtnDi0106 As Button
    Friend WithEvents BtnIn0206 As Button
    Friend WithEvents BtnIn0106 As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnIn1008 As Button
End Class
