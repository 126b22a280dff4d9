<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1210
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTitPdo = New System.Windows.Forms.Label()
        Me.LblTitEjr = New System.Windows.Forms.Label()
        Me.TxtC12Pdo = New System.Windows.Forms.TextBox()
        Me.TxtC12Ejr = New System.Windows.Forms.TextBox()
        Me.TxtC12CPB = New System.Windows.Forms.TextBox()
        Me.TxtC12IdeCpb = New System.Windows.Forms.TextBox()
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.TxtC12TIP = New System.Windows.Forms.TextBox()
        Me.LblTitTip = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.TxtCiaNro = New System.Windows.Forms.TextBox()
        Me.LblTitCia = New System.Windows.Forms.Label()
        Me.BtnImprimir = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnVerCpbMay = New System.Windows.Forms.Button()
        Me.BtnVerCpbAut = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(34, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(725, 25)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "Imprime:  Comprobante de Contabilidad  (Actualizado en el Mayor) "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(314, 147)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 25)
        Me.Label7.TabIndex = 247
        Me.Label7.Text = "6.Nro. I.D. Unico: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 147)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 25)
        Me.Label6.TabIndex = 246
        Me.Label6.Text = "5.Comprobante : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitPdo
        '
        Me.LblTitPdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitPdo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitPdo.Location = New System.Drawing.Point(314, 117)
        Me.LblTitPdo.Name = "LblTitPdo"
        Me.LblTitPdo.Size = New System.Drawing.Size(129, 25)
        Me.LblTitPdo.TabIndex = 245
        Me.LblTitPdo.Text = "4.Periodo : "
        Me.LblTitPdo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitEjr
        '
        Me.LblTitEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitEjr.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitEjr.Location = New System.Drawing.Point(33, 117)
        Me.LblTitEjr.Name = "LblTitEjr"
        Me.LblTitEjr.Size = New System.Drawing.Size(165, 25)
        Me.LblTitEjr.TabIndex = 244
        Me.LblTitEjr.Text = "3.Ejercicio : "
        Me.LblTitEjr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC12Pdo
        '
        Me.TxtC12Pdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12Pdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Pdo.Location = New System.Drawing.Point(449, 117)
        Me.TxtC12Pdo.MaxLength = 2
        Me.TxtC12Pdo.Name = "TxtC12Pdo"
        Me.TxtC12Pdo.Size = New System.Drawing.Size(100, 26)
        Me.TxtC12Pdo.TabIndex = 3
        Me.TxtC12Pdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12Ejr
        '
        Me.TxtC12Ejr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12Ejr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12Ejr.Location = New System.Drawing.Point(203, 117)
        Me.TxtC12Ejr.MaxLength = 4
        Me.TxtC12Ejr.Name = "TxtC12Ejr"
        Me.TxtC12Ejr.Size = New System.Drawing.Size(104, 26)
        Me.TxtC12Ejr.TabIndex = 2
        Me.TxtC12Ejr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12CPB
        '
        Me.TxtC12CPB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12CPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12CPB.Location = New System.Drawing.Point(203, 147)
        Me.TxtC12CPB.MaxLength = 7
        Me.TxtC12CPB.Name = "TxtC12CPB"
        Me.TxtC12CPB.Size = New System.Drawing.Size(104, 26)
        Me.TxtC12CPB.TabIndex = 4
        Me.TxtC12CPB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC12IdeCpb
        '
        Me.TxtC12IdeCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12IdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12IdeCpb.Location = New System.Drawing.Point(449, 148)
        Me.TxtC12IdeCpb.MaxLength = 9
        Me.TxtC12IdeCpb.Name = "TxtC12IdeCpb"
        Me.TxtC12IdeCpb.Size = New System.Drawing.Size(100, 22)
        Me.TxtC12IdeCpb.TabIndex = 5
        Me.TxtC12IdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTipNam
        '
        Me.LblTipNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTipNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.Color.Brown
        Me.LblTipNam.Location = New System.Drawing.Point(314, 87)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(446, 22)
        Me.LblTipNam.TabIndex = 243
        Me.LblTipNam.Text = "-"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC12TIP
        '
        Me.TxtC12TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC12TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC12TIP.Location = New System.Drawing.Point(203, 87)
        Me.TxtC12TIP.MaxLength = 2
        Me.TxtC12TIP.Name = "TxtC12TIP"
        Me.TxtC12TIP.Size = New System.Drawing.Size(104, 26)
        Me.TxtC12TIP.TabIndex = 1
        Me.TxtC12TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.Location = New System.Drawing.Point(33, 87)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(165, 25)
        Me.LblTitTip.TabIndex = 242
        Me.LblTitTip.Text = "2.Tipo Comprobante : "
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.Color.Brown
        Me.LblCiaNam.Location = New System.Drawing.Point(314, 57)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(446, 22)
        Me.LblCiaNam.TabIndex = 241
        Me.LblCiaNam.Text = "-"
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCiaNro
        '
        Me.TxtCiaNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCiaNro.Location = New System.Drawing.Point(203, 57)
        Me.TxtCiaNro.MaxLength = 2
        Me.TxtCiaNro.Name = "TxtCiaNro"
        Me.TxtCiaNro.ReadOnly = True
        Me.TxtCiaNro.Size = New System.Drawing.Size(104, 26)
        Me.TxtCiaNro.TabIndex = 239
        Me.TxtCiaNro.TabStop = False
        Me.TxtCiaNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitCia
        '
        Me.LblTitCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitCia.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitCia.Location = New System.Drawing.Point(33, 57)
        Me.LblTitCia.Name = "LblTitCia"
        Me.LblTitCia.Size = New System.Drawing.Size(165, 25)
        Me.LblTitCia.TabIndex = 240
        Me.LblTitCia.Text = "1.Compañía : "
        Me.LblTitCia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(360, 205)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(120, 50)
        Me.BtnImprimir.TabIndex = 23
        Me.BtnImprimir.Text = "&Imprimir"
        Me.BtnImprimir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnImprimir.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(500, 205)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(120, 50)
        Me.BtnBuscar.TabIndex = 24
        Me.BtnBuscar.Text = "&Buscar"
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(640, 205)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 50)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(34, 178)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(725, 22)
        Me.TxtMsg.TabIndex = 264
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnVerCpbMay
        '
        Me.BtnVerCpbMay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCpbMay.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnVerCpbMay.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVerCpbMay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCpbMay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCpbMay.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCpbMay.Location = New System.Drawing.Point(80, 205)
        Me.BtnVerCpbMay.Name = "BtnVerCpbMay"
        Me.BtnVerCpbMay.Size = New System.Drawing.Size(120, 50)
        Me.BtnVerCpbMay.TabIndex = 21
        Me.BtnVerCpbMay.Text = "&Ver Cpbt. Actualizados"
        Me.BtnVerCpbMay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnVerCpbMay.UseVisualStyleBackColor = False
        '
        'BtnVerCpbAut
        '
        Me.BtnVerCpbAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCpbAut.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnVerCpbAut.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVerCpbAut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCpbAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCpbAut.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCpbAut.Location = New System.Drawing.Point(220, 205)
        Me.BtnVerCpbAut.Name = "BtnVerCpbAut"
        Me.BtnVerCpbAut.Size = New System.Drawing.Size(120, 50)
        Me.BtnVerCpbAut.TabIndex = 22
        Me.BtnVerCpbAut.Text = "&Ver Cpbt. Automaticos"
        Me.BtnVerCpbAut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnVerCpbAut.UseVisualStyleBackColor = False
        '
        'Ch1210
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(794, 271)
        Me.Controls.Add(Me.BtnVerCpbAut)
        Me.Controls.Add(Me.BtnVerCpbMay)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblTitPdo)
        Me.Controls.Add(Me.LblTitEjr)
        Me.Controls.Add(Me.TxtC12Pdo)
        Me.Controls.Add(Me.TxtC12Ejr)
        Me.Controls.Add(Me.TxtC12CPB)
        Me.Controls.Add(Me.TxtC12IdeCpb)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.TxtC12TIP)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.TxtCiaNro)
        Me.Controls.Add(Me.LblTitCia)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch1210"
        Me.Text = "Ch1210"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblTitPdo As System.Windows.Forms.Label
    Friend WithEvents LblTitEjr As System.Windows.Forms.Label
    Friend WithEvents TxtC12Pdo As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12Ejr As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12CPB As System.Windows.Forms.TextBox
    Friend WithEvents TxtC12IdeCpb As System.Windows.Forms.TextBox
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents TxtC12TIP As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents TxtCiaNro As System.Windows.Forms.TextBox
    Friend WithEvents LblTitCia As System.Windows.Forms.Label
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnVerCpbMay As System.Windows.Forms.Button
    Friend WithEvents BtnVerCpbAut As System.Windows.Forms.Button
End Class
