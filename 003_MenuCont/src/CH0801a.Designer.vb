<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CH0801a
    Inherits System.Windows.Forms.Form

    Friend WithEvents TxtC08IdeCpb As System.Windows.Forms.TextBox

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtC01CIA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BoxLOK As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC08TIP As System.Windows.Forms.TextBox
    Friend WithEvents TxtC08NOM As System.Windows.Forms.TextBox
    Friend WithEvents TxtC08NRO As System.Windows.Forms.TextBox
    Friend WithEvents TxtC08NIV As System.Windows.Forms.TextBox
    Friend WithEvents TxtC08LOK As System.Windows.Forms.TextBox
    Friend WithEvents LblC01NOM As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LblC01NOM = New System.Windows.Forms.Label()
        Me.TxtC01CIA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC08TIP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC08NOM = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC08NRO = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtC08NIV = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BoxLOK = New System.Windows.Forms.ComboBox()
        Me.TxtC08LOK = New System.Windows.Forms.TextBox()
        Me.TxtC08IdeCpb = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LblC01NOM
        '
        Me.LblC01NOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01NOM.AutoSize = True
        Me.LblC01NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01NOM.ForeColor = System.Drawing.Color.Brown
        Me.LblC01NOM.Location = New System.Drawing.Point(326, 129)
        Me.LblC01NOM.Name = "LblC01NOM"
        Me.LblC01NOM.Size = New System.Drawing.Size(15, 20)
        Me.LblC01NOM.TabIndex = 175
        Me.LblC01NOM.Text = "-"
        Me.LblC01NOM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC01CIA
        '
        Me.TxtC01CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01CIA.Location = New System.Drawing.Point(288, 125)
        Me.TxtC01CIA.MaxLength = 2
        Me.TxtC01CIA.Name = "TxtC01CIA"
        Me.TxtC01CIA.ReadOnly = True
        Me.TxtC01CIA.Size = New System.Drawing.Size(32, 26)
        Me.TxtC01CIA.TabIndex = 71
        Me.TxtC01CIA.TabStop = False
        Me.TxtC01CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(88, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 20)
        Me.Label2.TabIndex = 174
        Me.Label2.Text = "Compañía : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(92, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(676, 25)
        Me.Label1.TabIndex = 172
        Me.Label1.Text = "Mantenimiento:   Tipo de Comprobante "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC08TIP
        '
        Me.TxtC08TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08TIP.Location = New System.Drawing.Point(288, 168)
        Me.TxtC08TIP.MaxLength = 2
        Me.TxtC08TIP.Name = "TxtC08TIP"
        Me.TxtC08TIP.ReadOnly = True
        Me.TxtC08TIP.Size = New System.Drawing.Size(32, 26)
        Me.TxtC08TIP.TabIndex = 72
        Me.TxtC08TIP.TabStop = False
        Me.TxtC08TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(196, 20)
        Me.Label3.TabIndex = 177
        Me.Label3.Text = "Tipo de Comprobante : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC08NOM
        '
        Me.TxtC08NOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08NOM.Location = New System.Drawing.Point(323, 168)
        Me.TxtC08NOM.MaxLength = 40
        Me.TxtC08NOM.Name = "TxtC08NOM"
        Me.TxtC08NOM.Size = New System.Drawing.Size(448, 26)
        Me.TxtC08NOM.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 20)
        Me.Label4.TabIndex = 179
        Me.Label4.Text = "Número Automático : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC08NRO
        '
        Me.TxtC08NRO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08NRO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08NRO.Location = New System.Drawing.Point(323, 208)
        Me.TxtC08NRO.MaxLength = 7
        Me.TxtC08NRO.Name = "TxtC08NRO"
        Me.TxtC08NRO.Size = New System.Drawing.Size(80, 26)
        Me.TxtC08NRO.TabIndex = 3
        Me.TxtC08NRO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(409, 211)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(203, 15)
        Me.Label5.TabIndex = 181
        Me.Label5.Text = " Ultimo Número Automático Usado  "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(174, 20)
        Me.Label7.TabIndex = 184
        Me.Label7.Text = "Nivel de Seguridad : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC08NIV
        '
        Me.TxtC08NIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08NIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08NIV.Location = New System.Drawing.Point(326, 288)
        Me.TxtC08NIV.MaxLength = 1
        Me.TxtC08NIV.Name = "TxtC08NIV"
        Me.TxtC08NIV.Size = New System.Drawing.Size(77, 26)
        Me.TxtC08NIV.TabIndex = 5
        Me.TxtC08NIV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(411, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(293, 15)
        Me.Label8.TabIndex = 186
        Me.Label8.Text = " Nivel de Seguridad Mínimo Requerido Para su Uso "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(576, 350)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(88, 32)
        Me.BtnEliminar.TabIndex = 8
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnModificar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(472, 350)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(88, 32)
        Me.BtnModificar.TabIndex = 7
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnInsertar.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(360, 350)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(96, 32)
        Me.BtnInsertar.TabIndex = 6
        Me.BtnInsertar.Text = "&Incorporar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(680, 350)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(88, 32)
        Me.BtnSalir.TabIndex = 9
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.TabIndex = 191
        Me.Label6.Text = "Bloqueado : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxLOK
        '
        Me.BoxLOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxLOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxLOK.Items.AddRange(New Object() {"S - Si esta Bloqueado Para su Uso", "N - No esta bloqueado Para Su Uso"})
        Me.BoxLOK.Location = New System.Drawing.Point(413, 245)
        Me.BoxLOK.Name = "BoxLOK"
        Me.BoxLOK.Size = New System.Drawing.Size(355, 28)
        Me.BoxLOK.TabIndex = 4
        '
        'TxtC08LOK
        '
        Me.TxtC08LOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08LOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08LOK.Location = New System.Drawing.Point(325, 245)
        Me.TxtC08LOK.MaxLength = 1
        Me.TxtC08LOK.Name = "TxtC08LOK"
        Me.TxtC08LOK.ReadOnly = True
        Me.TxtC08LOK.Size = New System.Drawing.Size(78, 26)
        Me.TxtC08LOK.TabIndex = 73
        Me.TxtC08LOK.TabStop = False
        Me.TxtC08LOK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC08IdeCpb
        '
        Me.TxtC08IdeCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC08IdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC08IdeCpb.Location = New System.Drawing.Point(667, 208)
        Me.TxtC08IdeCpb.MaxLength = 9
        Me.TxtC08IdeCpb.Name = "TxtC08IdeCpb"
        Me.TxtC08IdeCpb.ReadOnly = True
        Me.TxtC08IdeCpb.Size = New System.Drawing.Size(101, 26)
        Me.TxtC08IdeCpb.TabIndex = 192
        Me.TxtC08IdeCpb.TabStop = False
        Me.TxtC08IdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CH0801a
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(850, 450)
        Me.Controls.Add(Me.TxtC08IdeCpb)
        Me.Controls.Add(Me.TxtC08LOK)
        Me.Controls.Add(Me.BoxLOK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtC08NIV)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC08NRO)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC08NOM)
        Me.Controls.Add(Me.TxtC08TIP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblC01NOM)
        Me.Controls.Add(Me.TxtC01CIA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0801a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0801a - (OBTARIX) Contabilidad General"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
