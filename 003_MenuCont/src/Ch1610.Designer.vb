<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1610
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
        Me.TxtMsg = New System.Windows.Forms.TextBox
        Me.BtnImprimir = New System.Windows.Forms.Button
        Me.BtnBuscar = New System.Windows.Forms.Button
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LblTitPdo = New System.Windows.Forms.Label
        Me.LblTitEjr = New System.Windows.Forms.Label
        Me.TxtC16Pdo = New System.Windows.Forms.TextBox
        Me.TxtC16Ejr = New System.Windows.Forms.TextBox
        Me.TxtC16CPB = New System.Windows.Forms.TextBox
        Me.TxtC16IdeCpb = New System.Windows.Forms.TextBox
        Me.LblTipNam = New System.Windows.Forms.Label
        Me.TxtC16TIP = New System.Windows.Forms.TextBox
        Me.LblTitTip = New System.Windows.Forms.Label
        Me.LblCiaNam = New System.Windows.Forms.Label
        Me.TxtCiaNro = New System.Windows.Forms.TextBox
        Me.LblTitCia = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnVerCpbAut = New System.Windows.Forms.Button
        Me.BtnVerCpbMay = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.Location = New System.Drawing.Point(35, 173)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(725, 22)
        Me.TxtMsg.TabIndex = 283
        Me.TxtMsg.TabStop = False
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnImprimir.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnImprimir.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnImprimir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnImprimir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnImprimir.Location = New System.Drawing.Point(360, 200)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(120, 50)
        Me.BtnImprimir.TabIndex = 270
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
        Me.BtnBuscar.Location = New System.Drawing.Point(500, 200)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(120, 50)
        Me.BtnBuscar.TabIndex = 271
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
        Me.BtnSalir.Location = New System.Drawing.Point(640, 200)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 50)
        Me.BtnSalir.TabIndex = 272
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(315, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(129, 25)
        Me.Label7.TabIndex = 282
        Me.Label7.Text = "6.Nro. I.D. Unico: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(34, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(165, 25)
        Me.Label6.TabIndex = 281
        Me.Label6.Text = "5.Comprobante : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitPdo
        '
        Me.LblTitPdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitPdo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitPdo.Location = New System.Drawing.Point(315, 112)
        Me.LblTitPdo.Name = "LblTitPdo"
        Me.LblTitPdo.Size = New System.Drawing.Size(129, 25)
        Me.LblTitPdo.TabIndex = 280
        Me.LblTitPdo.Text = "4.Periodo : "
        Me.LblTitPdo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitEjr
        '
        Me.LblTitEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitEjr.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitEjr.Location = New System.Drawing.Point(34, 112)
        Me.LblTitEjr.Name = "LblTitEjr"
        Me.LblTitEjr.Size = New System.Drawing.Size(165, 25)
        Me.LblTitEjr.TabIndex = 279
        Me.LblTitEjr.Text = "3.Ejercicio : "
        Me.LblTitEjr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC16Pdo
        '
        Me.TxtC16Pdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16Pdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16Pdo.Location = New System.Drawing.Point(450, 112)
        Me.TxtC16Pdo.MaxLength = 2
        Me.TxtC16Pdo.Name = "TxtC16Pdo"
        Me.TxtC16Pdo.Size = New System.Drawing.Size(100, 26)
        Me.TxtC16Pdo.TabIndex = 3
        Me.TxtC16Pdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC16Ejr
        '
        Me.TxtC16Ejr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16Ejr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16Ejr.Location = New System.Drawing.Point(204, 112)
        Me.TxtC16Ejr.MaxLength = 4
        Me.TxtC16Ejr.Name = "TxtC16Ejr"
        Me.TxtC16Ejr.Size = New System.Drawing.Size(104, 26)
        Me.TxtC16Ejr.TabIndex = 2
        Me.TxtC16Ejr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC16CPB
        '
        Me.TxtC16CPB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16CPB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16CPB.Location = New System.Drawing.Point(204, 142)
        Me.TxtC16CPB.MaxLength = 7
        Me.TxtC16CPB.Name = "TxtC16CPB"
        Me.TxtC16CPB.Size = New System.Drawing.Size(104, 26)
        Me.TxtC16CPB.TabIndex = 4
        Me.TxtC16CPB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC16IdeCpb
        '
        Me.TxtC16IdeCpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16IdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16IdeCpb.Location = New System.Drawing.Point(450, 143)
        Me.TxtC16IdeCpb.MaxLength = 9
        Me.TxtC16IdeCpb.Name = "TxtC16IdeCpb"
        Me.TxtC16IdeCpb.Size = New System.Drawing.Size(100, 22)
        Me.TxtC16IdeCpb.TabIndex = 5
        Me.TxtC16IdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTipNam
        '
        Me.LblTipNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTipNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.Color.Brown
        Me.LblTipNam.Location = New System.Drawing.Point(315, 82)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(446, 22)
        Me.LblTipNam.TabIndex = 278
        Me.LblTipNam.Text = "-"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC16TIP
        '
        Me.TxtC16TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC16TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC16TIP.Location = New System.Drawing.Point(204, 82)
        Me.TxtC16TIP.MaxLength = 2
        Me.TxtC16TIP.Name = "TxtC16TIP"
        Me.TxtC16TIP.Size = New System.Drawing.Size(104, 26)
        Me.TxtC16TIP.TabIndex = 1
        Me.TxtC16TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.Location = New System.Drawing.Point(34, 82)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(165, 25)
        Me.LblTitTip.TabIndex = 277
        Me.LblTitTip.Text = "2.Tipo Comprobante : "
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.Info
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.Color.Brown
        Me.LblCiaNam.Location = New System.Drawing.Point(315, 52)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(446, 22)
        Me.LblCiaNam.TabIndex = 276
        Me.LblCiaNam.Text = "-"
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCiaNro
        '
        Me.TxtCiaNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCiaNro.Location = New System.Drawing.Point(204, 52)
        Me.TxtCiaNro.MaxLength = 2
        Me.TxtCiaNro.Name = "TxtCiaNro"
        Me.TxtCiaNro.ReadOnly = True
        Me.TxtCiaNro.Size = New System.Drawing.Size(104, 26)
        Me.TxtCiaNro.TabIndex = 274
        Me.TxtCiaNro.TabStop = False
        Me.TxtCiaNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTitCia
        '
        Me.LblTitCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitCia.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitCia.Location = New System.Drawing.Point(34, 52)
        Me.LblTitCia.Name = "LblTitCia"
        Me.LblTitCia.Size = New System.Drawing.Size(165, 25)
        Me.LblTitCia.TabIndex = 275
        Me.LblTitCia.Text = "1.Compañía : "
        Me.LblTitCia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(35, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(725, 25)
        Me.Label1.TabIndex = 273
        Me.Label1.Text = "Imprime:  Comprobantes de Contabilidad  (Autamaticos) "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnVerCpbAut
        '
        Me.BtnVerCpbAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCpbAut.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnVerCpbAut.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVerCpbAut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCpbAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCpbAut.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCpbAut.Location = New System.Drawing.Point(220, 200)
        Me.BtnVerCpbAut.Name = "BtnVerCpbAut"
        Me.BtnVerCpbAut.Size = New System.Drawing.Size(120, 50)
        Me.BtnVerCpbAut.TabIndex = 285
        Me.BtnVerCpbAut.Text = "&Ver Cpbt. Automaticos"
        Me.BtnVerCpbAut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnVerCpbAut.UseVisualStyleBackColor = False
        '
        'BtnVerCpbMay
        '
        Me.BtnVerCpbMay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCpbMay.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnVerCpbMay.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVerCpbMay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerCpbMay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCpbMay.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerCpbMay.Location = New System.Drawing.Point(80, 200)
        Me.BtnVerCpbMay.Name = "BtnVerCpbMay"
        Me.BtnVerCpbMay.Size = New System.Drawing.Size(120, 50)
        Me.BtnVerCpbMay.TabIndex = 284
        Me.BtnVerCpbMay.Text = "&Ver Cpbt. Actualizados"
        Me.BtnVerCpbMay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnVerCpbMay.UseVisualStyleBackColor = False
        '
        'Ch1610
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
        Me.Controls.Add(Me.TxtC16Pdo)
        Me.Controls.Add(Me.TxtC16Ejr)
        Me.Controls.Add(Me.TxtC16CPB)
        Me.Controls.Add(Me.TxtC16IdeCpb)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.TxtC16TIP)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.TxtCiaNro)
        Me.Controls.Add(Me.LblTitCia)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch1610"
        Me.Text = "Ch1610"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnImprimir As System.Windows.Forms.Button
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblTitPdo As System.Windows.Forms.Label
    Friend WithEvents LblTitEjr As System.Windows.Forms.Label
    Friend WithEvents TxtC16Pdo As System.Windows.Forms.TextBox
    Friend WithEvents TxtC16Ejr As System.Windows.Forms.TextBox
    Friend WithEvents TxtC16CPB As System.Windows.Forms.TextBox
    Friend WithEvents TxtC16IdeCpb As System.Windows.Forms.TextBox
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents TxtC16TIP As System.Windows.Forms.TextBox
    Friend WithEvents LblTitTip As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents TxtCiaNro As System.Windows.Forms.TextBox
    Friend WithEvents LblTitCia As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnVerCpbAut As System.Windows.Forms.Button
    Friend WithEvents BtnVerCpbMay As System.Windows.Forms.Button
End Class
