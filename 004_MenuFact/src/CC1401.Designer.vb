<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1401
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1401))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtClt = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.RdDebito = New System.Windows.Forms.RadioButton()
        Me.RdCredito = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboTrn = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpFemi = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DtpFvcm = New System.Windows.Forms.DateTimePicker()
        Me.LblTasa = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtPed = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtMonto = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtIvaP = New System.Windows.Forms.TextBox()
        Me.LblIva = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.LblTotalUs = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtTx1 = New System.Windows.Forms.TextBox()
        Me.TxtTx2 = New System.Windows.Forms.TextBox()
        Me.BtnClt = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnCc1406 = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 8)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(560, 44)
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Agencia:"
        '
        'TxtAge
        '
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(160, 70)
        Me.TxtAge.MaxLength = 3
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(45, 20)
        Me.TxtAge.TabIndex = 2
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAgeNam
        '
        Me.LblAgeNam.BackColor = System.Drawing.Color.White
        Me.LblAgeNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.Color.Black
        Me.LblAgeNam.Location = New System.Drawing.Point(215, 70)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(300, 22)
        Me.LblAgeNam.TabIndex = 3
        Me.LblAgeNam.Text = " "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Cliente:"
        '
        'TxtClt
        '
        Me.TxtClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClt.Location = New System.Drawing.Point(160, 100)
        Me.TxtClt.MaxLength = 7
        Me.TxtClt.Name = "TxtClt"
        Me.TxtClt.Size = New System.Drawing.Size(80, 20)
        Me.TxtClt.TabIndex = 5
        Me.TxtClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.White
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.Color.Black
        Me.LblCltNam.Location = New System.Drawing.Point(250, 100)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(300, 22)
        Me.LblCltNam.TabIndex = 6
        Me.LblCltNam.Text = " "
        '
        'RdDebito
        '
        Me.RdDebito.AutoSize = True
        Me.RdDebito.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdDebito.Location = New System.Drawing.Point(160, 134)
        Me.RdDebito.Name = "RdDebito"
        Me.RdDebito.TabIndex = 7
        Me.RdDebito.Text = "Nota de Debito"
        Me.RdDebito.Checked = True
        Me.RdDebito.UseVisualStyleBackColor = True
        '
        'RdCredito
        '
        Me.RdCredito.AutoSize = True
        Me.RdCredito.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdCredito.Location = New System.Drawing.Point(320, 134)
        Me.RdCredito.Name = "RdCredito"
        Me.RdCredito.TabIndex = 8
        Me.RdCredito.Text = "Nota de Credito"
        Me.RdCredito.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Transaccion:"
        '
        'ComboTrn
        '
        Me.ComboTrn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn.FormattingEnabled = True
        Me.ComboTrn.Location = New System.Drawing.Point(160, 162)
        Me.ComboTrn.Name = "ComboTrn"
        Me.ComboTrn.Size = New System.Drawing.Size(300, 21)
        Me.ComboTrn.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Emision:"
        '
        'DtpFemi
        '
        Me.DtpFemi.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFemi.Location = New System.Drawing.Point(160, 192)
        Me.DtpFemi.Name = "DtpFemi"
        Me.DtpFemi.Size = New System.Drawing.Size(100, 20)
        Me.DtpFemi.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(280, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Vence:"
        '
        'DtpFvcm
        '
        Me.DtpFvcm.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFvcm.Location = New System.Drawing.Point(350, 192)
        Me.DtpFvcm.Name = "DtpFvcm"
        Me.DtpFvcm.Size = New System.Drawing.Size(100, 20)
        Me.DtpFvcm.TabIndex = 14
        '
        'LblTasa
        '
        Me.LblTasa.AutoSize = True
        Me.LblTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTasa.ForeColor = System.Drawing.Color.Black
        Me.LblTasa.Location = New System.Drawing.Point(470, 194)
        Me.LblTasa.Name = "LblTasa"
        Me.LblTasa.TabIndex = 15
        Me.LblTasa.Text = " "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Factura Afectada:"
        '
        'TxtPed
        '
        Me.TxtPed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPed.Location = New System.Drawing.Point(160, 222)
        Me.TxtPed.MaxLength = 7
        Me.TxtPed.Name = "TxtPed"
        Me.TxtPed.Size = New System.Drawing.Size(90, 20)
        Me.TxtPed.TabIndex = 17
        Me.TxtPed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(20, 254)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Monto Bs.:"
        '
        'TxtMonto
        '
        Me.TxtMonto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMonto.Location = New System.Drawing.Point(160, 252)
        Me.TxtMonto.Name = "TxtMonto"
        Me.TxtMonto.Size = New System.Drawing.Size(120, 20)
        Me.TxtMonto.TabIndex = 19
        Me.TxtMonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(300, 254)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "% I.V.A.:"
        '
        'TxtIvaP
        '
        Me.TxtIvaP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIvaP.Location = New System.Drawing.Point(380, 252)
        Me.TxtIvaP.Name = "TxtIvaP"
        Me.TxtIvaP.Size = New System.Drawing.Size(50, 20)
        Me.TxtIvaP.TabIndex = 21
        Me.TxtIvaP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblIva
        '
        Me.LblIva.BackColor = System.Drawing.Color.White
        Me.LblIva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblIva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIva.ForeColor = System.Drawing.Color.Black
        Me.LblIva.Location = New System.Drawing.Point(440, 252)
        Me.LblIva.Name = "LblIva"
        Me.LblIva.Size = New System.Drawing.Size(110, 22)
        Me.LblIva.TabIndex = 22
        Me.LblIva.Text = " "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(20, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Total Bs. / US$:"
        '
        'LblTotal
        '
        Me.LblTotal.BackColor = System.Drawing.Color.White
        Me.LblTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.ForeColor = System.Drawing.Color.Black
        Me.LblTotal.Location = New System.Drawing.Point(160, 282)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(120, 22)
        Me.LblTotal.TabIndex = 24
        Me.LblTotal.Text = " "
        '
        'LblTotalUs
        '
        Me.LblTotalUs.BackColor = System.Drawing.Color.White
        Me.LblTotalUs.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTotalUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotalUs.ForeColor = System.Drawing.Color.Black
        Me.LblTotalUs.Location = New System.Drawing.Point(290, 282)
        Me.LblTotalUs.Name = "LblTotalUs"
        Me.LblTotalUs.Size = New System.Drawing.Size(110, 22)
        Me.LblTotalUs.TabIndex = 25
        Me.LblTotalUs.Text = " "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(20, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Concepto:"
        '
        'TxtTx1
        '
        Me.TxtTx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTx1.Location = New System.Drawing.Point(160, 312)
        Me.TxtTx1.MaxLength = 60
        Me.TxtTx1.Name = "TxtTx1"
        Me.TxtTx1.Size = New System.Drawing.Size(390, 20)
        Me.TxtTx1.TabIndex = 27
        '
        'TxtTx2
        '
        Me.TxtTx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTx2.Location = New System.Drawing.Point(160, 338)
        Me.TxtTx2.MaxLength = 60
        Me.TxtTx2.Name = "TxtTx2"
        Me.TxtTx2.Size = New System.Drawing.Size(390, 20)
        Me.TxtTx2.TabIndex = 28
        '
        'BtnClt
        '
        Me.BtnClt.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnClt.BackgroundImage = My.Resources.Resources.Search
        Me.BtnClt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClt.ForeColor = System.Drawing.Color.White
        Me.BtnClt.Location = New System.Drawing.Point(580, 60)
        Me.BtnClt.Name = "BtnClt"
        Me.BtnClt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClt.Size = New System.Drawing.Size(75, 60)
        Me.BtnClt.TabIndex = 29
        Me.BtnClt.Text = "Clientes"
        Me.BtnClt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnClt.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(580, 130)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(75, 60)
        Me.BtnValidar.TabIndex = 30
        Me.BtnValidar.Text = ""
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.Color.White
        Me.BtnGrabar.Location = New System.Drawing.Point(580, 200)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGrabar.Size = New System.Drawing.Size(75, 60)
        Me.BtnGrabar.TabIndex = 31
        Me.BtnGrabar.Text = ""
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnCc1406
        '
        Me.BtnCc1406.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnCc1406.BackgroundImage = My.Resources.Resources.Search
        Me.BtnCc1406.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc1406.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc1406.ForeColor = System.Drawing.Color.White
        Me.BtnCc1406.Location = New System.Drawing.Point(580, 270)
        Me.BtnCc1406.Name = "BtnCc1406"
        Me.BtnCc1406.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCc1406.Size = New System.Drawing.Size(75, 60)
        Me.BtnCc1406.TabIndex = 32
        Me.BtnCc1406.Text = "Nuevos"
        Me.BtnCc1406.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCc1406.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(580, 340)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 33
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CC1401
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(680, 420)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCc1406)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnClt)
        Me.Controls.Add(Me.TxtTx2)
        Me.Controls.Add(Me.TxtTx1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LblTotalUs)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblIva)
        Me.Controls.Add(Me.TxtIvaP)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtMonto)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtPed)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblTasa)
        Me.Controls.Add(Me.DtpFvcm)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpFemi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboTrn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RdCredito)
        Me.Controls.Add(Me.RdDebito)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.TxtClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1401"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1401"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtClt As System.Windows.Forms.TextBox
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents RdDebito As System.Windows.Forms.RadioButton
    Friend WithEvents RdCredito As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboTrn As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpFemi As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DtpFvcm As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblTasa As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtPed As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtMonto As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtIvaP As System.Windows.Forms.TextBox
    Friend WithEvents LblIva As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblTotal As System.Windows.Forms.Label
    Friend WithEvents LblTotalUs As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtTx1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtTx2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnClt As System.Windows.Forms.Button
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnCc1406 As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
