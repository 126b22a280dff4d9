<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0101a
    Inherits System.Windows.Forms.Form

    'Form remplaza a Dispose para limpiar la lista de componentes.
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
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.BoxMes3 = New System.Windows.Forms.ComboBox()
        Me.TxtIN01AAC = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtIN01MMC = New System.Windows.Forms.TextBox()
        Me.BoxUCC = New System.Windows.Forms.ComboBox()
        Me.TxtIN01UCC = New System.Windows.Forms.TextBox()
        Me.BoxUCV = New System.Windows.Forms.ComboBox()
        Me.TxtIN01UCV = New System.Windows.Forms.TextBox()
        Me.TxtIN01EX9 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtIN01DIV = New System.Windows.Forms.TextBox()
        Me.TxtIN01AGE = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TxtIN01EX7 = New System.Windows.Forms.TextBox()
        Me.TxtIN01EX3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtIN01EX2 = New System.Windows.Forms.TextBox()
        Me.TxtIN01EX1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtIN01CRD = New System.Windows.Forms.TextBox()
        Me.BoxCRD = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtIN01SC2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtIN01SC1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtIN01SIP = New System.Windows.Forms.TextBox()
        Me.BoxSIP = New System.Windows.Forms.ComboBox()
        Me.TxtIN01SIC = New System.Windows.Forms.TextBox()
        Me.BoxSIC = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BoxMes2 = New System.Windows.Forms.ComboBox()
        Me.TxtIN01SI2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BoxTipN = New System.Windows.Forms.ComboBox()
        Me.BoxMes = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtIN01ANO = New System.Windows.Forms.TextBox()
        Me.TxtIN01SI1 = New System.Windows.Forms.TextBox()
        Me.TxtIN01USO = New System.Windows.Forms.TextBox()
        Me.TxtIN01NIT = New System.Windows.Forms.TextBox()
        Me.TxtIN01RIF = New System.Windows.Forms.TextBox()
        Me.TxtIN01TLF = New System.Windows.Forms.TextBox()
        Me.TxtIN01DI2 = New System.Windows.Forms.TextBox()
        Me.TxtIN01DI1 = New System.Windows.Forms.TextBox()
        Me.TxtIN01NOM = New System.Windows.Forms.TextBox()
        Me.TxtIN01CIA = New System.Windows.Forms.TextBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.LblOperNam = New System.Windows.Forms.Label()
        Me.BoxUso = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtIN01MES = New System.Windows.Forms.TextBox()
        Me.TxtIN01TIP = New System.Windows.Forms.TextBox()
        Me.TxtIN01PMM = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.SteelBlue
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Location = New System.Drawing.Point(62, 567)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(779, 21)
        Me.Label29.TabIndex = 360
        Me.Label29.Text = "          Descripción para Algunos Campos "
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.SteelBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Location = New System.Drawing.Point(61, 462)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(779, 21)
        Me.Label28.TabIndex = 359
        Me.Label28.Text = "          Datos para Sistema de Cuentas por Cobrar a Clientes "
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.SteelBlue
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(56, 285)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(779, 21)
        Me.Label27.TabIndex = 358
        Me.Label27.Text = "          Datos para Sistema de Inventario "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.SteelBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label32.Location = New System.Drawing.Point(56, 199)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(779, 21)
        Me.Label32.TabIndex = 357
        Me.Label32.Text = "          Status Generales "
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxMes3
        '
        Me.BoxMes3.Items.AddRange(New Object() {"01 - Enero", "02 - Febrero", "03 - Marzo", "04 - Abril", "05 - Mayo", "06 - Junio", "07 - Julio", "08 - Agosto", "09 - Septiembre", "10 - Octubre", "11 - Noviembre", "12 - Diciembre"})
        Me.BoxMes3.Location = New System.Drawing.Point(320, 514)
        Me.BoxMes3.Name = "BoxMes3"
        Me.BoxMes3.Size = New System.Drawing.Size(151, 21)
        Me.BoxMes3.TabIndex = 302
        '
        'TxtIN01AAC
        '
        Me.TxtIN01AAC.Location = New System.Drawing.Point(480, 514)
        Me.TxtIN01AAC.Name = "TxtIN01AAC"
        Me.TxtIN01AAC.Size = New System.Drawing.Size(56, 20)
        Me.TxtIN01AAC.TabIndex = 303
        Me.TxtIN01AAC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(58, 514)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(170, 16)
        Me.Label30.TabIndex = 356
        Me.Label30.Text = "Mes y Año en Proceso: "
        '
        'TxtIN01MMC
        '
        Me.TxtIN01MMC.Location = New System.Drawing.Point(272, 514)
        Me.TxtIN01MMC.Name = "TxtIN01MMC"
        Me.TxtIN01MMC.ReadOnly = True
        Me.TxtIN01MMC.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01MMC.TabIndex = 355
        Me.TxtIN01MMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxUCC
        '
        Me.BoxUCC.Items.AddRange(New Object() {"S - Si", "N - No"})
        Me.BoxUCC.Location = New System.Drawing.Point(320, 385)
        Me.BoxUCC.Name = "BoxUCC"
        Me.BoxUCC.Size = New System.Drawing.Size(151, 21)
        Me.BoxUCC.TabIndex = 297
        '
        'TxtIN01UCC
        '
        Me.TxtIN01UCC.Location = New System.Drawing.Point(272, 385)
        Me.TxtIN01UCC.Name = "TxtIN01UCC"
        Me.TxtIN01UCC.ReadOnly = True
        Me.TxtIN01UCC.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01UCC.TabIndex = 354
        Me.TxtIN01UCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxUCV
        '
        Me.BoxUCV.Items.AddRange(New Object() {"S - Si", "N - No"})
        Me.BoxUCV.Location = New System.Drawing.Point(320, 361)
        Me.BoxUCV.Name = "BoxUCV"
        Me.BoxUCV.Size = New System.Drawing.Size(151, 21)
        Me.BoxUCV.TabIndex = 296
        '
        'TxtIN01UCV
        '
        Me.TxtIN01UCV.Location = New System.Drawing.Point(272, 361)
        Me.TxtIN01UCV.Name = "TxtIN01UCV"
        Me.TxtIN01UCV.ReadOnly = True
        Me.TxtIN01UCV.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01UCV.TabIndex = 353
        Me.TxtIN01UCV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01EX9
        '
        Me.TxtIN01EX9.Location = New System.Drawing.Point(272, 638)
        Me.TxtIN01EX9.Name = "TxtIN01EX9"
        Me.TxtIN01EX9.Size = New System.Drawing.Size(218, 20)
        Me.TxtIN01EX9.TabIndex = 311
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(61, 639)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(98, 16)
        Me.Label26.TabIndex = 352
        Me.Label26.Text = "Existencia 9: "
        '
        'TxtIN01DIV
        '
        Me.TxtIN01DIV.Location = New System.Drawing.Point(624, 663)
        Me.TxtIN01DIV.Name = "TxtIN01DIV"
        Me.TxtIN01DIV.Size = New System.Drawing.Size(217, 20)
        Me.TxtIN01DIV.TabIndex = 314
        '
        'TxtIN01AGE
        '
        Me.TxtIN01AGE.Location = New System.Drawing.Point(272, 663)
        Me.TxtIN01AGE.Name = "TxtIN01AGE"
        Me.TxtIN01AGE.Size = New System.Drawing.Size(216, 20)
        Me.TxtIN01AGE.TabIndex = 313
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(513, 664)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(67, 16)
        Me.Label23.TabIndex = 351
        Me.Label23.Text = "División:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(61, 664)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(72, 16)
        Me.Label24.TabIndex = 350
        Me.Label24.Text = "Agencia: "
        '
        'TxtIN01EX7
        '
        Me.TxtIN01EX7.Location = New System.Drawing.Point(624, 617)
        Me.TxtIN01EX7.Name = "TxtIN01EX7"
        Me.TxtIN01EX7.Size = New System.Drawing.Size(216, 20)
        Me.TxtIN01EX7.TabIndex = 309
        '
        'TxtIN01EX3
        '
        Me.TxtIN01EX3.Location = New System.Drawing.Point(272, 614)
        Me.TxtIN01EX3.Name = "TxtIN01EX3"
        Me.TxtIN01EX3.Size = New System.Drawing.Size(218, 20)
        Me.TxtIN01EX3.TabIndex = 307
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(513, 618)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(98, 16)
        Me.Label19.TabIndex = 349
        Me.Label19.Text = "Existencia 7: "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(61, 618)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(98, 16)
        Me.Label22.TabIndex = 348
        Me.Label22.Text = "Existencia 3: "
        '
        'TxtIN01EX2
        '
        Me.TxtIN01EX2.Location = New System.Drawing.Point(624, 596)
        Me.TxtIN01EX2.Name = "TxtIN01EX2"
        Me.TxtIN01EX2.Size = New System.Drawing.Size(216, 20)
        Me.TxtIN01EX2.TabIndex = 306
        '
        'TxtIN01EX1
        '
        Me.TxtIN01EX1.Location = New System.Drawing.Point(272, 593)
        Me.TxtIN01EX1.Name = "TxtIN01EX1"
        Me.TxtIN01EX1.Size = New System.Drawing.Size(218, 20)
        Me.TxtIN01EX1.TabIndex = 305
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(513, 597)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(98, 16)
        Me.Label21.TabIndex = 347
        Me.Label21.Text = "Existencia 2: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(61, 594)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(98, 16)
        Me.Label18.TabIndex = 346
        Me.Label18.Text = "Existencia 1: "
        '
        'TxtIN01CRD
        '
        Me.TxtIN01CRD.Location = New System.Drawing.Point(272, 538)
        Me.TxtIN01CRD.Name = "TxtIN01CRD"
        Me.TxtIN01CRD.ReadOnly = True
        Me.TxtIN01CRD.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01CRD.TabIndex = 345
        Me.TxtIN01CRD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxCRD
        '
        Me.BoxCRD.Items.AddRange(New Object() {"D - Factura Directa.", "S - Requiere Aprobación.", "N - No Hay Vta. Crédito."})
        Me.BoxCRD.Location = New System.Drawing.Point(320, 538)
        Me.BoxCRD.Name = "BoxCRD"
        Me.BoxCRD.Size = New System.Drawing.Size(152, 21)
        Me.BoxCRD.TabIndex = 304
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(59, 538)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(147, 16)
        Me.Label15.TabIndex = 344
        Me.Label15.Text = "Política de Crédito:  "
        '
        'TxtIN01SC2
        '
        Me.TxtIN01SC2.Location = New System.Drawing.Point(581, 490)
        Me.TxtIN01SC2.Name = "TxtIN01SC2"
        Me.TxtIN01SC2.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SC2.TabIndex = 301
        Me.TxtIN01SC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(328, 490)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(252, 16)
        Me.Label8.TabIndex = 343
        Me.Label8.Text = "Meses a Guardar Cliente sin Fact. : "
        '
        'TxtIN01SC1
        '
        Me.TxtIN01SC1.Location = New System.Drawing.Point(272, 490)
        Me.TxtIN01SC1.Name = "TxtIN01SC1"
        Me.TxtIN01SC1.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SC1.TabIndex = 300
        Me.TxtIN01SC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(58, 490)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(190, 16)
        Me.Label10.TabIndex = 342
        Me.Label10.Text = "Meses a Guardar Factura: "
        '
        'TxtIN01SIP
        '
        Me.TxtIN01SIP.Location = New System.Drawing.Point(272, 433)
        Me.TxtIN01SIP.Name = "TxtIN01SIP"
        Me.TxtIN01SIP.ReadOnly = True
        Me.TxtIN01SIP.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SIP.TabIndex = 341
        Me.TxtIN01SIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxSIP
        '
        Me.BoxSIP.Items.AddRange(New Object() {"D - Con Documento", "S - Sin Documento", "N - No Requiere"})
        Me.BoxSIP.Location = New System.Drawing.Point(320, 433)
        Me.BoxSIP.Name = "BoxSIP"
        Me.BoxSIP.Size = New System.Drawing.Size(151, 21)
        Me.BoxSIP.TabIndex = 299
        '
        'TxtIN01SIC
        '
        Me.TxtIN01SIC.Location = New System.Drawing.Point(272, 409)
        Me.TxtIN01SIC.Name = "TxtIN01SIC"
        Me.TxtIN01SIC.ReadOnly = True
        Me.TxtIN01SIC.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SIC.TabIndex = 340
        Me.TxtIN01SIC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BoxSIC
        '
        Me.BoxSIC.Items.AddRange(New Object() {"A - A Nivel de Agencia", "D - A Nivel de División", "N - No Requiere"})
        Me.BoxSIC.Location = New System.Drawing.Point(320, 409)
        Me.BoxSIC.Name = "BoxSIC"
        Me.BoxSIC.Size = New System.Drawing.Size(151, 21)
        Me.BoxSIC.TabIndex = 298
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(57, 433)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(146, 16)
        Me.Label7.TabIndex = 339
        Me.Label7.Text = "Control de Almacén:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(57, 409)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(138, 16)
        Me.Label6.TabIndex = 338
        Me.Label6.Text = "Control de Factura:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(57, 385)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(218, 16)
        Me.Label5.TabIndex = 337
        Me.Label5.Text = "Usa Consignación con Cliente:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(56, 361)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(190, 16)
        Me.Label3.TabIndex = 336
        Me.Label3.Text = "Usa Existencia Vendedor: "
        '
        'BoxMes2
        '
        Me.BoxMes2.Items.AddRange(New Object() {"01 - Enero", "02 - Febrero", "03 - Marzo", "04 - Abril", "05 - Mayo", "06 - Junio", "07 - Julio", "08 - Agosto", "09 - Septiembre", "10 - Octubre", "11 - Noviembre", "12 - Diciembre"})
        Me.BoxMes2.Location = New System.Drawing.Point(320, 337)
        Me.BoxMes2.Name = "BoxMes2"
        Me.BoxMes2.Size = New System.Drawing.Size(151, 21)
        Me.BoxMes2.TabIndex = 294
        '
        'TxtIN01SI2
        '
        Me.TxtIN01SI2.Location = New System.Drawing.Point(581, 313)
        Me.TxtIN01SI2.Name = "TxtIN01SI2"
        Me.TxtIN01SI2.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SI2.TabIndex = 293
        Me.TxtIN01SI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(320, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(244, 16)
        Me.Label1.TabIndex = 335
        Me.Label1.Text = "Meses a Guardar Bal. Existencia : "
        '
        'BoxTipN
        '
        Me.BoxTipN.Items.AddRange(New Object() {"D - Distribuidora", "F - Farmacia", "O - Optica", "P - Punto de Venta", "R - Repuestos", "Z - Otros"})
        Me.BoxTipN.Location = New System.Drawing.Point(684, 255)
        Me.BoxTipN.Name = "BoxTipN"
        Me.BoxTipN.Size = New System.Drawing.Size(152, 21)
        Me.BoxTipN.TabIndex = 291
        '
        'BoxMes
        '
        Me.BoxMes.Items.AddRange(New Object() {"01 - Enero", "02 - Febrero", "03 - Marzo", "04 - Abril", "05 - Mayo", "06 - Junio", "07 - Julio", "08 - Agosto", "09 - Septiembre", "10 - Octubre", "11 - Noviembre", "12 - Diciembre"})
        Me.BoxMes.Location = New System.Drawing.Point(320, 253)
        Me.BoxMes.Name = "BoxMes"
        Me.BoxMes.Size = New System.Drawing.Size(149, 21)
        Me.BoxMes.TabIndex = 290
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(508, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(132, 16)
        Me.Label2.TabIndex = 334
        Me.Label2.Text = "Tipo de Negocio: "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(56, 259)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(188, 16)
        Me.Label12.TabIndex = 333
        Me.Label12.Text = "Primer Mes del Ejercicio:  "
        '
        'TxtIN01ANO
        '
        Me.TxtIN01ANO.Location = New System.Drawing.Point(480, 337)
        Me.TxtIN01ANO.Name = "TxtIN01ANO"
        Me.TxtIN01ANO.Size = New System.Drawing.Size(56, 20)
        Me.TxtIN01ANO.TabIndex = 295
        Me.TxtIN01ANO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01SI1
        '
        Me.TxtIN01SI1.Location = New System.Drawing.Point(272, 313)
        Me.TxtIN01SI1.Name = "TxtIN01SI1"
        Me.TxtIN01SI1.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01SI1.TabIndex = 292
        Me.TxtIN01SI1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01USO
        '
        Me.TxtIN01USO.Location = New System.Drawing.Point(272, 227)
        Me.TxtIN01USO.Name = "TxtIN01USO"
        Me.TxtIN01USO.ReadOnly = True
        Me.TxtIN01USO.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01USO.TabIndex = 324
        Me.TxtIN01USO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01NIT
        '
        Me.TxtIN01NIT.Location = New System.Drawing.Point(606, 165)
        Me.TxtIN01NIT.Name = "TxtIN01NIT"
        Me.TxtIN01NIT.Size = New System.Drawing.Size(227, 20)
        Me.TxtIN01NIT.TabIndex = 288
        '
        'TxtIN01RIF
        '
        Me.TxtIN01RIF.Location = New System.Drawing.Point(272, 165)
        Me.TxtIN01RIF.Name = "TxtIN01RIF"
        Me.TxtIN01RIF.Size = New System.Drawing.Size(216, 20)
        Me.TxtIN01RIF.TabIndex = 287
        '
        'TxtIN01TLF
        '
        Me.TxtIN01TLF.Location = New System.Drawing.Point(272, 141)
        Me.TxtIN01TLF.Name = "TxtIN01TLF"
        Me.TxtIN01TLF.Size = New System.Drawing.Size(216, 20)
        Me.TxtIN01TLF.TabIndex = 286
        '
        'TxtIN01DI2
        '
        Me.TxtIN01DI2.Location = New System.Drawing.Point(272, 117)
        Me.TxtIN01DI2.Name = "TxtIN01DI2"
        Me.TxtIN01DI2.Size = New System.Drawing.Size(561, 20)
        Me.TxtIN01DI2.TabIndex = 285
        '
        'TxtIN01DI1
        '
        Me.TxtIN01DI1.Location = New System.Drawing.Point(272, 93)
        Me.TxtIN01DI1.Name = "TxtIN01DI1"
        Me.TxtIN01DI1.Size = New System.Drawing.Size(561, 20)
        Me.TxtIN01DI1.TabIndex = 284
        '
        'TxtIN01NOM
        '
        Me.TxtIN01NOM.Location = New System.Drawing.Point(320, 67)
        Me.TxtIN01NOM.Name = "TxtIN01NOM"
        Me.TxtIN01NOM.Size = New System.Drawing.Size(513, 20)
        Me.TxtIN01NOM.TabIndex = 283
        '
        'TxtIN01CIA
        '
        Me.TxtIN01CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIN01CIA.Location = New System.Drawing.Point(272, 67)
        Me.TxtIN01CIA.Name = "TxtIN01CIA"
        Me.TxtIN01CIA.ReadOnly = True
        Me.TxtIN01CIA.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01CIA.TabIndex = 331
        Me.TxtIN01CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.Color.LightBlue
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnValidar.Location = New System.Drawing.Point(281, 703)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(112, 28)
        Me.BtnValidar.TabIndex = 317
        Me.BtnValidar.Text = "&Validar Datos"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'LblOperNam
        '
        Me.LblOperNam.AutoSize = True
        Me.LblOperNam.BackColor = System.Drawing.SystemColors.Control
        Me.LblOperNam.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblOperNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperNam.ForeColor = System.Drawing.Color.DarkRed
        Me.LblOperNam.Location = New System.Drawing.Point(274, 47)
        Me.LblOperNam.Name = "LblOperNam"
        Me.LblOperNam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblOperNam.Size = New System.Drawing.Size(69, 16)
        Me.LblOperNam.TabIndex = 332
        Me.LblOperNam.Text = "Usuario: "
        '
        'BoxUso
        '
        Me.BoxUso.Items.AddRange(New Object() {"0 - No está en Uso", "1 - Fin de Día en Proceso", "2 - Fin de Mes en Proceso", "3 - Otros Procesos Especiales"})
        Me.BoxUso.Location = New System.Drawing.Point(320, 226)
        Me.BoxUso.Name = "BoxUso"
        Me.BoxUso.Size = New System.Drawing.Size(149, 21)
        Me.BoxUso.TabIndex = 289
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.LightBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(745, 703)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(96, 28)
        Me.BtnSalir.TabIndex = 327
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.Color.LightBlue
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(633, 703)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(96, 28)
        Me.BtnEliminar.TabIndex = 326
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.Color.LightBlue
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnModificar.Location = New System.Drawing.Point(521, 703)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(96, 28)
        Me.BtnModificar.TabIndex = 320
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.Color.LightBlue
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnInsertar.Location = New System.Drawing.Point(409, 703)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(96, 28)
        Me.BtnInsertar.TabIndex = 319
        Me.BtnInsertar.Text = "&Insertar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(56, 117)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(81, 16)
        Me.Label20.TabIndex = 312
        Me.Label20.Text = "Dirección2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(510, 165)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(52, 16)
        Me.Label25.TabIndex = 318
        Me.Label25.Text = "N.I.T.: "
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.SteelBlue
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(268, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(564, 25)
        Me.Label17.TabIndex = 330
        Me.Label17.Text = "Mantenimiento de Compañías "
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(56, 93)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(73, 16)
        Me.Label38.TabIndex = 310
        Me.Label38.Text = "Dirección"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(56, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(151, 16)
        Me.Label16.TabIndex = 321
        Me.Label16.Text = "Status de Uso Actual"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(56, 313)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(188, 16)
        Me.Label13.TabIndex = 328
        Me.Label13.Text = "Meses a Guardar Detalle: "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(56, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(69, 16)
        Me.Label11.TabIndex = 315
        Me.Label11.Text = "Telefono"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(57, 337)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(170, 16)
        Me.Label14.TabIndex = 329
        Me.Label14.Text = "Mes y Año en Proceso: "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(56, 165)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(131, 16)
        Me.Label9.TabIndex = 316
        Me.Label9.Text = "Número de R.I.F.: "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(56, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(153, 16)
        Me.Label4.TabIndex = 308
        Me.Label4.Text = "Codigo de Compañía"
        '
        'TxtIN01MES
        '
        Me.TxtIN01MES.Location = New System.Drawing.Point(272, 337)
        Me.TxtIN01MES.Name = "TxtIN01MES"
        Me.TxtIN01MES.ReadOnly = True
        Me.TxtIN01MES.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01MES.TabIndex = 323
        Me.TxtIN01MES.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01TIP
        '
        Me.TxtIN01TIP.Location = New System.Drawing.Point(636, 255)
        Me.TxtIN01TIP.Name = "TxtIN01TIP"
        Me.TxtIN01TIP.ReadOnly = True
        Me.TxtIN01TIP.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01TIP.TabIndex = 325
        Me.TxtIN01TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIN01PMM
        '
        Me.TxtIN01PMM.Location = New System.Drawing.Point(272, 251)
        Me.TxtIN01PMM.Name = "TxtIN01PMM"
        Me.TxtIN01PMM.ReadOnly = True
        Me.TxtIN01PMM.Size = New System.Drawing.Size(40, 20)
        Me.TxtIN01PMM.TabIndex = 322
        Me.TxtIN01PMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IN0101a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(896, 742)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.BoxMes3)
        Me.Controls.Add(Me.TxtIN01AAC)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TxtIN01MMC)
        Me.Controls.Add(Me.BoxUCC)
        Me.Controls.Add(Me.TxtIN01UCC)
        Me.Controls.Add(Me.BoxUCV)
        Me.Controls.Add(Me.TxtIN01UCV)
        Me.Controls.Add(Me.TxtIN01EX9)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TxtIN01DIV)
        Me.Controls.Add(Me.TxtIN01AGE)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TxtIN01EX7)
        Me.Controls.Add(Me.TxtIN01EX3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TxtIN01EX2)
        Me.Controls.Add(Me.TxtIN01EX1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TxtIN01CRD)
        Me.Controls.Add(Me.BoxCRD)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtIN01SC2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtIN01SC1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtIN01SIP)
        Me.Controls.Add(Me.BoxSIP)
        Me.Controls.Add(Me.TxtIN01SIC)
        Me.Controls.Add(Me.BoxSIC)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BoxMes2)
        Me.Controls.Add(Me.TxtIN01SI2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BoxTipN)
        Me.Controls.Add(Me.BoxMes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtIN01ANO)
        Me.Controls.Add(Me.TxtIN01SI1)
        Me.Controls.Add(Me.TxtIN01USO)
        Me.Controls.Add(Me.TxtIN01NIT)
        Me.Controls.Add(Me.TxtIN01RIF)
        Me.Controls.Add(Me.TxtIN01TLF)
        Me.Controls.Add(Me.TxtIN01DI2)
        Me.Controls.Add(Me.TxtIN01DI1)
        Me.Controls.Add(Me.TxtIN01NOM)
        Me.Controls.Add(Me.TxtIN01CIA)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.LblOperNam)
        Me.Controls.Add(Me.BoxUso)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtIN01MES)
        Me.Controls.Add(Me.TxtIN01TIP)
        Me.Controls.Add(Me.TxtIN01PMM)
        Me.Name = "IN0101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN0101a - (Sagu) Facturacion"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents BoxMes3 As ComboBox
    Friend WithEvents TxtIN01AAC As TextBox
    Public WithEvents Label30 As Label
    Friend WithEvents TxtIN01MMC As TextBox
    Friend WithEvents BoxUCC As ComboBox
    Friend WithEvents TxtIN01UCC As TextBox
    Friend WithEvents BoxUCV As ComboBox
    Friend WithEvents TxtIN01UCV As TextBox
    Friend WithEvents TxtIN01EX9 As TextBox
    Public WithEvents Label26 As Label
    Friend WithEvents TxtIN01DIV As TextBox
    Friend WithEvents TxtIN01AGE As TextBox
    Public WithEvents Label23 As Label
    Public WithEvents Label24 As Label
    Friend WithEvents TxtIN01EX7 As TextBox
    Friend WithEvents TxtIN01EX3 As TextBox
    Public WithEvents Label19 As Label
    Public WithEvents Label22 As Label
    Friend WithEvents TxtIN01EX2 As TextBox
    Friend WithEvents TxtIN01EX1 As TextBox
    Public WithEvents Label21 As Label
    Public WithEvents Label18 As Label
    Friend WithEvents TxtIN01CRD As TextBox
    Friend WithEvents BoxCRD As ComboBox
    Public WithEvents Label15 As Label
    Friend WithEvents TxtIN01SC2 As TextBox
    Public WithEvents Label8 As Label
    Friend WithEvents TxtIN01SC1 As TextBox
    Public WithEvents Label10 As Label
    Friend WithEvents TxtIN01SIP As TextBox
    Friend WithEvents BoxSIP As ComboBox
    Friend WithEvents TxtIN01SIC As TextBox
    Friend WithEvents BoxSIC As ComboBox
    Public WithEvents Label7 As Label
    Public WithEvents Label6 As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label3 As Label
    Friend WithEvents BoxMes2 As ComboBox
    Friend WithEvents TxtIN01SI2 As TextBox
    Public WithEvents Label1 As Label
    Friend WithEvents BoxTipN As ComboBox
    Friend WithEvents BoxMes As ComboBox
    Public WithEvents Label2 As Label
    Public WithEvents Label12 As Label
    Friend WithEvents TxtIN01ANO As TextBox
    Friend WithEvents TxtIN01SI1 As TextBox
    Friend WithEvents TxtIN01USO As TextBox
    Friend WithEvents TxtIN01NIT As TextBox
    Friend WithEvents TxtIN01RIF As TextBox
    Friend WithEvents TxtIN01TLF As TextBox
    Friend WithEvents TxtIN01DI2 As TextBox
    Friend WithEvents TxtIN01DI1 As TextBox
    Friend WithEvents TxtIN01NOM As TextBox
    Friend WithEvents TxtIN01CIA As TextBox
    Friend WithEvents BtnValidar As Button
    Public WithEvents LblOperNam As Label
    Friend WithEvents BoxUso As ComboBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents BtnEliminar As Button
    Friend WithEvents BtnModificar As Button
    Friend WithEvents BtnInsertar As Button
    Public WithEvents Label20 As Label
    Public WithEvents Label25 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label14 As Label
    Friend WithEvents Label9 As Label
    Public WithEvents Label4 As Label
    Friend WithEvents TxtIN01MES As TextBox
    Friend WithEvents TxtIN01TIP As TextBox
    Friend WithEvents TxtIN01PMM As TextBox
End Class
