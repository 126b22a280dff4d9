<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1305a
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
        Me.LblRegActual = New System.Windows.Forms.Label
        Me.LblAux = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TxtIdeMov = New System.Windows.Forms.TextBox
        Me.TxtCOD = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.LblCdC = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TxtREF = New System.Windows.Forms.TextBox
        Me.TxtMOND = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TxtMON = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TxtNroAux = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtIdeAux = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtCDC = New System.Windows.Forms.TextBox
        Me.TxtCtaE = New System.Windows.Forms.TextBox
        Me.BtnProximo = New System.Windows.Forms.Button
        Me.BtnAnterior = New System.Windows.Forms.Button
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.TxtMemo12 = New System.Windows.Forms.TextBox
        Me.TxtDatos = New System.Windows.Forms.TextBox
        Me.TxtSys = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtNro = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtTip = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtCpb = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtIdeCpb = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblTip = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtEjr = New System.Windows.Forms.TextBox
        Me.LblCia = New System.Windows.Forms.Label
        Me.TxtCia = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TxtPdo = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TxtFeh = New System.Windows.Forms.TextBox
        Me.TxtOrden = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtClb = New System.Windows.Forms.TextBox
        Me.LblCtaN = New System.Windows.Forms.RichTextBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblRegActual
        '
        Me.LblRegActual.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblRegActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRegActual.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblRegActual.Location = New System.Drawing.Point(49, 528)
        Me.LblRegActual.Name = "LblRegActual"
        Me.LblRegActual.Size = New System.Drawing.Size(468, 24)
        Me.LblRegActual.TabIndex = 311
        Me.LblRegActual.Text = "El Registro que se esta Mostrando es el Nro:  "
        Me.LblRegActual.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAux
        '
        Me.LblAux.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblAux.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAux.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAux.Location = New System.Drawing.Point(409, 312)
        Me.LblAux.Name = "LblAux"
        Me.LblAux.Size = New System.Drawing.Size(484, 20)
        Me.LblAux.TabIndex = 310
        Me.LblAux.Text = "-"
        Me.LblAux.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(48, 461)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(200, 20)
        Me.Label23.TabIndex = 306
        Me.Label23.Text = "I.D. Unico de Asiento :"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIdeMov
        '
        Me.TxtIdeMov.BackColor = System.Drawing.Color.YellowGreen
        Me.TxtIdeMov.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdeMov.Location = New System.Drawing.Point(252, 459)
        Me.TxtIdeMov.Name = "TxtIdeMov"
        Me.TxtIdeMov.ReadOnly = True
        Me.TxtIdeMov.Size = New System.Drawing.Size(150, 26)
        Me.TxtIdeMov.TabIndex = 287
        Me.TxtIdeMov.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCOD
        '
        Me.TxtCOD.BackColor = System.Drawing.Color.White
        Me.TxtCOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCOD.Location = New System.Drawing.Point(253, 369)
        Me.TxtCOD.Name = "TxtCOD"
        Me.TxtCOD.ReadOnly = True
        Me.TxtCOD.Size = New System.Drawing.Size(641, 22)
        Me.TxtCOD.TabIndex = 282
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(48, 371)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 20)
        Me.Label19.TabIndex = 302
        Me.Label19.Text = "Concepto : "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCdC
        '
        Me.LblCdC.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCdC.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCdC.Location = New System.Drawing.Point(409, 341)
        Me.LblCdC.Name = "LblCdC"
        Me.LblCdC.Size = New System.Drawing.Size(484, 20)
        Me.LblCdC.TabIndex = 301
        Me.LblCdC.Text = "-"
        Me.LblCdC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(48, 251)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 20)
        Me.Label5.TabIndex = 296
        Me.Label5.Text = "Cuenta de Mayor :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(48, 431)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 20)
        Me.Label24.TabIndex = 294
        Me.Label24.Text = "Documento/Ref."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtREF
        '
        Me.TxtREF.BackColor = System.Drawing.Color.White
        Me.TxtREF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtREF.Location = New System.Drawing.Point(252, 429)
        Me.TxtREF.Name = "TxtREF"
        Me.TxtREF.ReadOnly = True
        Me.TxtREF.Size = New System.Drawing.Size(641, 22)
        Me.TxtREF.TabIndex = 283
        '
        'TxtMOND
        '
        Me.TxtMOND.BackColor = System.Drawing.Color.White
        Me.TxtMOND.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMOND.Location = New System.Drawing.Point(717, 399)
        Me.TxtMOND.Name = "TxtMOND"
        Me.TxtMOND.ReadOnly = True
        Me.TxtMOND.Size = New System.Drawing.Size(177, 26)
        Me.TxtMOND.TabIndex = 281
        Me.TxtMOND.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(649, 401)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 20)
        Me.Label21.TabIndex = 293
        Me.Label21.Text = "US$ : "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtMON
        '
        Me.TxtMON.BackColor = System.Drawing.Color.Pink
        Me.TxtMON.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMON.Location = New System.Drawing.Point(253, 399)
        Me.TxtMON.Name = "TxtMON"
        Me.TxtMON.ReadOnly = True
        Me.TxtMON.Size = New System.Drawing.Size(374, 26)
        Me.TxtMON.TabIndex = 280
        Me.TxtMON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(48, 401)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(200, 20)
        Me.Label22.TabIndex = 292
        Me.Label22.Text = "Moneda Nacional : "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtNroAux
        '
        Me.TxtNroAux.BackColor = System.Drawing.Color.White
        Me.TxtNroAux.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNroAux.Location = New System.Drawing.Point(285, 309)
        Me.TxtNroAux.Name = "TxtNroAux"
        Me.TxtNroAux.ReadOnly = True
        Me.TxtNroAux.Size = New System.Drawing.Size(117, 26)
        Me.TxtNroAux.TabIndex = 279
        Me.TxtNroAux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(48, 311)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 20)
        Me.Label16.TabIndex = 291
        Me.Label16.Text = "Auxiliar:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIdeAux
        '
        Me.TxtIdeAux.BackColor = System.Drawing.Color.White
        Me.TxtIdeAux.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdeAux.Location = New System.Drawing.Point(253, 309)
        Me.TxtIdeAux.Name = "TxtIdeAux"
        Me.TxtIdeAux.ReadOnly = True
        Me.TxtIdeAux.Size = New System.Drawing.Size(32, 26)
        Me.TxtIdeAux.TabIndex = 278
        Me.TxtIdeAux.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 341)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.TabIndex = 290
        Me.Label12.Text = "Centro de Costo"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCDC
        '
        Me.TxtCDC.BackColor = System.Drawing.Color.White
        Me.TxtCDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCDC.Location = New System.Drawing.Point(252, 339)
        Me.TxtCDC.Name = "TxtCDC"
        Me.TxtCDC.ReadOnly = True
        Me.TxtCDC.Size = New System.Drawing.Size(150, 26)
        Me.TxtCDC.TabIndex = 277
        Me.TxtCDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCtaE
        '
        Me.TxtCtaE.BackColor = System.Drawing.Color.White
        Me.TxtCtaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCtaE.Location = New System.Drawing.Point(252, 249)
        Me.TxtCtaE.Name = "TxtCtaE"
        Me.TxtCtaE.ReadOnly = True
        Me.TxtCtaE.Size = New System.Drawing.Size(150, 26)
        Me.TxtCtaE.TabIndex = 275
        Me.TxtCtaE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnProximo
        '
        Me.BtnProximo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnProximo.BackgroundImage = My.Resources.Resources.Forward
        Me.BtnProximo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnProximo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProximo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnProximo.Location = New System.Drawing.Point(672, 503)
        Me.BtnProximo.Name = "BtnProximo"
        Me.BtnProximo.Size = New System.Drawing.Size(100, 50)
        Me.BtnProximo.TabIndex = 309
        Me.BtnProximo.Text = "Próximo"
        Me.BtnProximo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnProximo.UseVisualStyleBackColor = False
        '
        'BtnAnterior
        '
        Me.BtnAnterior.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAnterior.BackgroundImage = My.Resources.Resources.Back
        Me.BtnAnterior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAnterior.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAnterior.Location = New System.Drawing.Point(551, 503)
        Me.BtnAnterior.Name = "BtnAnterior"
        Me.BtnAnterior.Size = New System.Drawing.Size(100, 50)
        Me.BtnAnterior.TabIndex = 308
        Me.BtnAnterior.Text = "Anterior"
        Me.BtnAnterior.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAnterior.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(793, 503)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 50)
        Me.BtnSalir.TabIndex = 274
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(22, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(900, 25)
        Me.Label1.TabIndex = 288
        Me.Label1.Text = "Consulta:  Items de Un Comprobante Actualizado"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxtMemo12)
        Me.Panel1.Controls.Add(Me.TxtDatos)
        Me.Panel1.Controls.Add(Me.TxtSys)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TxtNro)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtTip)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtCpb)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtIdeCpb)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.LblTip)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.TxtEjr)
        Me.Panel1.Controls.Add(Me.LblCia)
        Me.Panel1.Controls.Add(Me.TxtCia)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TxtPdo)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TxtFeh)
        Me.Panel1.Location = New System.Drawing.Point(22, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(900, 190)
        Me.Panel1.TabIndex = 312
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(27, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 20)
        Me.Label7.TabIndex = 216
        Me.Label7.Text = "Memo Concepto : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMemo12
        '
        Me.TxtMemo12.BackColor = System.Drawing.Color.White
        Me.TxtMemo12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMemo12.Location = New System.Drawing.Point(230, 125)
        Me.TxtMemo12.Name = "TxtMemo12"
        Me.TxtMemo12.ReadOnly = True
        Me.TxtMemo12.Size = New System.Drawing.Size(640, 22)
        Me.TxtMemo12.TabIndex = 215
        '
        'TxtDatos
        '
        Me.TxtDatos.BackColor = System.Drawing.Color.White
        Me.TxtDatos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDatos.Location = New System.Drawing.Point(231, 155)
        Me.TxtDatos.Name = "TxtDatos"
        Me.TxtDatos.ReadOnly = True
        Me.TxtDatos.Size = New System.Drawing.Size(640, 21)
        Me.TxtDatos.TabIndex = 214
        '
        'TxtSys
        '
        Me.TxtSys.BackColor = System.Drawing.Color.White
        Me.TxtSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSys.Location = New System.Drawing.Point(764, 35)
        Me.TxtSys.Name = "TxtSys"
        Me.TxtSys.ReadOnly = True
        Me.TxtSys.Size = New System.Drawing.Size(107, 24)
        Me.TxtSys.TabIndex = 213
        Me.TxtSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(676, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 20)
        Me.Label4.TabIndex = 212
        Me.Label4.Text = "Sistema:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtNro
        '
        Me.TxtNro.BackColor = System.Drawing.Color.White
        Me.TxtNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNro.Location = New System.Drawing.Point(764, 95)
        Me.TxtNro.Name = "TxtNro"
        Me.TxtNro.ReadOnly = True
        Me.TxtNro.Size = New System.Drawing.Size(108, 24)
        Me.TxtNro.TabIndex = 210
        Me.TxtNro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(642, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(114, 20)
        Me.Label2.TabIndex = 211
        Me.Label2.Text = "Nro. Interno:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTip
        '
        Me.TxtTip.BackColor = System.Drawing.Color.White
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.Location = New System.Drawing.Point(231, 65)
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.ReadOnly = True
        Me.TxtTip.Size = New System.Drawing.Size(56, 24)
        Me.TxtTip.TabIndex = 203
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 20)
        Me.Label3.TabIndex = 206
        Me.Label3.Text = "Tipo de Comprobante : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCpb
        '
        Me.TxtCpb.BackColor = System.Drawing.Color.White
        Me.TxtCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCpb.Location = New System.Drawing.Point(231, 95)
        Me.TxtCpb.Name = "TxtCpb"
        Me.TxtCpb.ReadOnly = True
        Me.TxtCpb.Size = New System.Drawing.Size(99, 24)
        Me.TxtCpb.TabIndex = 204
        Me.TxtCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(27, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 20)
        Me.Label6.TabIndex = 208
        Me.Label6.Text = "Numero de Comprobante : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtIdeCpb
        '
        Me.TxtIdeCpb.BackColor = System.Drawing.Color.YellowGreen
        Me.TxtIdeCpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdeCpb.Location = New System.Drawing.Point(501, 95)
        Me.TxtIdeCpb.Name = "TxtIdeCpb"
        Me.TxtIdeCpb.ReadOnly = True
        Me.TxtIdeCpb.Size = New System.Drawing.Size(135, 24)
        Me.TxtIdeCpb.TabIndex = 205
        Me.TxtIdeCpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(336, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 20)
        Me.Label8.TabIndex = 209
        Me.Label8.Text = "I.D. Unico de Cpb.:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTip
        '
        Me.LblTip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTip.ForeColor = System.Drawing.Color.Brown
        Me.LblTip.Location = New System.Drawing.Point(290, 67)
        Me.LblTip.Name = "LblTip"
        Me.LblTip.Size = New System.Drawing.Size(581, 20)
        Me.LblTip.TabIndex = 207
        Me.LblTip.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(475, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 20)
        Me.Label13.TabIndex = 202
        Me.Label13.Text = "Fecha : "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtEjr
        '
        Me.TxtEjr.BackColor = System.Drawing.Color.White
        Me.TxtEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEjr.Location = New System.Drawing.Point(231, 35)
        Me.TxtEjr.Name = "TxtEjr"
        Me.TxtEjr.ReadOnly = True
        Me.TxtEjr.Size = New System.Drawing.Size(56, 24)
        Me.TxtEjr.TabIndex = 195
        Me.TxtEjr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.Color.Brown
        Me.LblCia.Location = New System.Drawing.Point(290, 7)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(581, 20)
        Me.LblCia.TabIndex = 199
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCia
        '
        Me.TxtCia.BackColor = System.Drawing.Color.White
        Me.TxtCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCia.Location = New System.Drawing.Point(231, 5)
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(56, 24)
        Me.TxtCia.TabIndex = 194
        Me.TxtCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 20)
        Me.Label15.TabIndex = 198
        Me.Label15.Text = "Compañía : "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(290, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 20)
        Me.Label17.TabIndex = 201
        Me.Label17.Text = "Período : "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPdo
        '
        Me.TxtPdo.BackColor = System.Drawing.Color.White
        Me.TxtPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdo.Location = New System.Drawing.Point(386, 35)
        Me.TxtPdo.Name = "TxtPdo"
        Me.TxtPdo.ReadOnly = True
        Me.TxtPdo.Size = New System.Drawing.Size(56, 24)
        Me.TxtPdo.TabIndex = 196
        Me.TxtPdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 37)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 20)
        Me.Label18.TabIndex = 200
        Me.Label18.Text = "Ejercicio : "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtFeh
        '
        Me.TxtFeh.BackColor = System.Drawing.Color.White
        Me.TxtFeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFeh.Location = New System.Drawing.Point(557, 35)
        Me.TxtFeh.Name = "TxtFeh"
        Me.TxtFeh.ReadOnly = True
        Me.TxtFeh.Size = New System.Drawing.Size(114, 24)
        Me.TxtFeh.TabIndex = 197
        Me.TxtFeh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtOrden
        '
        Me.TxtOrden.BackColor = System.Drawing.Color.White
        Me.TxtOrden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOrden.Location = New System.Drawing.Point(523, 459)
        Me.TxtOrden.Name = "TxtOrden"
        Me.TxtOrden.ReadOnly = True
        Me.TxtOrden.Size = New System.Drawing.Size(104, 26)
        Me.TxtOrden.TabIndex = 313
        Me.TxtOrden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(409, 461)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(108, 20)
        Me.Label9.TabIndex = 314
        Me.Label9.Text = "Nro. Orden : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(635, 461)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 20)
        Me.Label11.TabIndex = 316
        Me.Label11.Text = "Status Conciliación :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtClb
        '
        Me.TxtClb.BackColor = System.Drawing.Color.White
        Me.TxtClb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClb.Location = New System.Drawing.Point(823, 459)
        Me.TxtClb.Name = "TxtClb"
        Me.TxtClb.ReadOnly = True
        Me.TxtClb.Size = New System.Drawing.Size(71, 26)
        Me.TxtClb.TabIndex = 315
        Me.TxtClb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCtaN
        '
        Me.LblCtaN.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCtaN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCtaN.Location = New System.Drawing.Point(408, 249)
        Me.LblCtaN.Name = "LblCtaN"
        Me.LblCtaN.Size = New System.Drawing.Size(485, 57)
        Me.LblCtaN.TabIndex = 317
        Me.LblCtaN.Text = ""
        '
        'Ch1305a
        '
        Me.AcceptButton = Me.BtnProximo
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(949, 578)
        Me.Controls.Add(Me.LblCtaN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtClb)
        Me.Controls.Add(Me.TxtOrden)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblRegActual)
        Me.Controls.Add(Me.LblAux)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TxtIdeMov)
        Me.Controls.Add(Me.TxtCOD)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.LblCdC)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TxtREF)
        Me.Controls.Add(Me.TxtMOND)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TxtMON)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TxtNroAux)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtIdeAux)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtCDC)
        Me.Controls.Add(Me.TxtCtaE)
        Me.Controls.Add(Me.BtnProximo)
        Me.Controls.Add(Me.BtnAnterior)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "Ch1305a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch1305a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblRegActual As System.Windows.Forms.Label
    Friend WithEvents LblAux As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TxtIdeMov As System.Windows.Forms.TextBox
    Friend WithEvents TxtCOD As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LblCdC As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TxtREF As System.Windows.Forms.TextBox
    Friend WithEvents TxtMOND As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtMON As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtNroAux As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtIdeAux As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtCDC As System.Windows.Forms.TextBox
    Friend WithEvents TxtCtaE As System.Windows.Forms.TextBox
    Friend WithEvents BtnProximo As System.Windows.Forms.Button
    Friend WithEvents BtnAnterior As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCpb As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtIdeCpb As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblTip As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtEjr As System.Windows.Forms.TextBox
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents TxtCia As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtPdo As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtFeh As System.Windows.Forms.TextBox
    Friend WithEvents TxtSys As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtNro As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtOrden As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtClb As System.Windows.Forms.TextBox
    Friend WithEvents LblCtaN As System.Windows.Forms.RichTextBox
    Friend WithEvents TxtDatos As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtMemo12 As System.Windows.Forms.TextBox
End Class
