<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0501a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0501a))
        Me.BoxI05CAP = New System.Windows.Forms.ComboBox()
        Me.BoxI05AGE = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtI05COR = New System.Windows.Forms.TextBox()
        Me.TxtI05CEX = New System.Windows.Forms.TextBox()
        Me.TxtI05CSG = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtI05ORI = New System.Windows.Forms.TextBox()
        Me.TxtI05CHK = New System.Windows.Forms.TextBox()
        Me.TxtI05CAP = New System.Windows.Forms.TextBox()
        Me.TxtI05AGE = New System.Windows.Forms.TextBox()
        Me.TxtI05IXX = New System.Windows.Forms.TextBox()
        Me.TxtI05IEX = New System.Windows.Forms.TextBox()
        Me.TxtI05ISG = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TxtI05TRX = New System.Windows.Forms.TextBox()
        Me.TxtI05PQD = New System.Windows.Forms.TextBox()
        Me.TxtI05NIV = New System.Windows.Forms.TextBox()
        Me.TxtI05PRN = New System.Windows.Forms.TextBox()
        Me.TxtI05LOK = New System.Windows.Forms.TextBox()
        Me.TxtI05NOM = New System.Windows.Forms.TextBox()
        Me.TxtI05TRN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.BoxI05COR = New System.Windows.Forms.ComboBox()
        Me.BoxI05CEX = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BoxI05ORI = New System.Windows.Forms.ComboBox()
        Me.BoxI05CHK = New System.Windows.Forms.ComboBox()
        Me.BoxI05IXX = New System.Windows.Forms.ComboBox()
        Me.BoxI05IEX = New System.Windows.Forms.ComboBox()
        Me.BoxI05PQD = New System.Windows.Forms.ComboBox()
        Me.BoxI05PRN = New System.Windows.Forms.ComboBox()
        Me.BoxI05LOK = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BoxI05Isg = New System.Windows.Forms.ComboBox()
        Me.BoxI05Csg = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BoxI05CAP
        '
        Me.BoxI05CAP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CAP.Items.AddRange(New Object() {"S - Genera Nueva Capa de Inventario", "N - No Genera Nueva Capa de Inventario"})
        Me.BoxI05CAP.Location = New System.Drawing.Point(470, 135)
        Me.BoxI05CAP.Name = "BoxI05CAP"
        Me.BoxI05CAP.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05CAP.TabIndex = 354
        '
        'BoxI05AGE
        '
        Me.BoxI05AGE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05AGE.Items.AddRange(New Object() {"S - Sí Exige Agencia o Sucursal", "N - No Exige Agencia o Sucursal  "})
        Me.BoxI05AGE.Location = New System.Drawing.Point(470, 111)
        Me.BoxI05AGE.Name = "BoxI05AGE"
        Me.BoxI05AGE.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05AGE.TabIndex = 353
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(22, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(199, 16)
        Me.Label14.TabIndex = 398
        Me.Label14.Text = "Descripción de la Transacción:  "
        '
        'TxtI05COR
        '
        Me.TxtI05COR.Location = New System.Drawing.Point(430, 62)
        Me.TxtI05COR.Name = "TxtI05COR"
        Me.TxtI05COR.ReadOnly = True
        Me.TxtI05COR.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05COR.TabIndex = 393
        Me.TxtI05COR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CEX
        '
        Me.TxtI05CEX.Location = New System.Drawing.Point(86, 62)
        Me.TxtI05CEX.Name = "TxtI05CEX"
        Me.TxtI05CEX.ReadOnly = True
        Me.TxtI05CEX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CEX.TabIndex = 391
        Me.TxtI05CEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CSG
        '
        Me.TxtI05CSG.Location = New System.Drawing.Point(430, 38)
        Me.TxtI05CSG.MaxLength = 1
        Me.TxtI05CSG.Name = "TxtI05CSG"
        Me.TxtI05CSG.ReadOnly = True
        Me.TxtI05CSG.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CSG.TabIndex = 357
        Me.TxtI05CSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(342, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 16)
        Me.Label9.TabIndex = 392
        Me.Label9.Text = "Origen :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(22, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 16)
        Me.Label11.TabIndex = 390
        Me.Label11.Text = "Genera :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(22, 38)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(380, 16)
        Me.Label12.TabIndex = 389
        Me.Label12.Text = "Signo que Genera la Operacion al Momento de su Grabación : "
        '
        'TxtI05ORI
        '
        Me.TxtI05ORI.Location = New System.Drawing.Point(430, 183)
        Me.TxtI05ORI.Name = "TxtI05ORI"
        Me.TxtI05ORI.ReadOnly = True
        Me.TxtI05ORI.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05ORI.TabIndex = 387
        Me.TxtI05ORI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CHK
        '
        Me.TxtI05CHK.Location = New System.Drawing.Point(430, 159)
        Me.TxtI05CHK.Name = "TxtI05CHK"
        Me.TxtI05CHK.ReadOnly = True
        Me.TxtI05CHK.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CHK.TabIndex = 385
        Me.TxtI05CHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CAP
        '
        Me.TxtI05CAP.Location = New System.Drawing.Point(430, 135)
        Me.TxtI05CAP.Name = "TxtI05CAP"
        Me.TxtI05CAP.ReadOnly = True
        Me.TxtI05CAP.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CAP.TabIndex = 383
        Me.TxtI05CAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05AGE
        '
        Me.TxtI05AGE.Location = New System.Drawing.Point(430, 111)
        Me.TxtI05AGE.Name = "TxtI05AGE"
        Me.TxtI05AGE.ReadOnly = True
        Me.TxtI05AGE.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05AGE.TabIndex = 381
        Me.TxtI05AGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05IXX
        '
        Me.TxtI05IXX.Location = New System.Drawing.Point(430, 87)
        Me.TxtI05IXX.Name = "TxtI05IXX"
        Me.TxtI05IXX.ReadOnly = True
        Me.TxtI05IXX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05IXX.TabIndex = 379
        Me.TxtI05IXX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05IEX
        '
        Me.TxtI05IEX.Location = New System.Drawing.Point(430, 63)
        Me.TxtI05IEX.Name = "TxtI05IEX"
        Me.TxtI05IEX.ReadOnly = True
        Me.TxtI05IEX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05IEX.TabIndex = 377
        Me.TxtI05IEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05ISG
        '
        Me.TxtI05ISG.Location = New System.Drawing.Point(430, 39)
        Me.TxtI05ISG.MaxLength = 1
        Me.TxtI05ISG.Name = "TxtI05ISG"
        Me.TxtI05ISG.ReadOnly = True
        Me.TxtI05ISG.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05ISG.TabIndex = 350
        Me.TxtI05ISG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(22, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 16)
        Me.Label5.TabIndex = 386
        Me.Label5.Text = "Origen o naturaleza"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(22, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(293, 16)
        Me.Label8.TabIndex = 384
        Me.Label8.Text = "Chequea Existencia Para no Dejarla en Credito :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(22, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(245, 16)
        Me.Label23.TabIndex = 382
        Me.Label23.Text = "Genera Una Nueva Capa de Inventario :"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(22, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(262, 16)
        Me.Label25.TabIndex = 380
        Me.Label25.Text = "Exige Una Agencia o Sucursal de Destino :"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(22, 87)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(283, 16)
        Me.Label55.TabIndex = 378
        Me.Label55.Text = "Acumulador donde se SEPARA la Mercancia :"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(22, 63)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(287, 16)
        Me.Label43.TabIndex = 395
        Me.Label43.Text = "Acumulador que Lleva el control de Existencia :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(22, 39)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(380, 16)
        Me.Label41.TabIndex = 376
        Me.Label41.Text = "Signo que Genera la Operacion al Momento de su Grabación : "
        '
        'TxtI05TRX
        '
        Me.TxtI05TRX.Location = New System.Drawing.Point(694, 61)
        Me.TxtI05TRX.MaxLength = 3
        Me.TxtI05TRX.Name = "TxtI05TRX"
        Me.TxtI05TRX.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05TRX.TabIndex = 349
        Me.TxtI05TRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05PQD
        '
        Me.TxtI05PQD.Location = New System.Drawing.Point(238, 133)
        Me.TxtI05PQD.Name = "TxtI05PQD"
        Me.TxtI05PQD.ReadOnly = True
        Me.TxtI05PQD.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05PQD.TabIndex = 373
        Me.TxtI05PQD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NIV
        '
        Me.TxtI05NIV.Location = New System.Drawing.Point(238, 61)
        Me.TxtI05NIV.MaxLength = 1
        Me.TxtI05NIV.Name = "TxtI05NIV"
        Me.TxtI05NIV.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05NIV.TabIndex = 347
        Me.TxtI05NIV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05PRN
        '
        Me.TxtI05PRN.Location = New System.Drawing.Point(238, 109)
        Me.TxtI05PRN.Name = "TxtI05PRN"
        Me.TxtI05PRN.ReadOnly = True
        Me.TxtI05PRN.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05PRN.TabIndex = 369
        Me.TxtI05PRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05LOK
        '
        Me.TxtI05LOK.Location = New System.Drawing.Point(238, 85)
        Me.TxtI05LOK.Name = "TxtI05LOK"
        Me.TxtI05LOK.ReadOnly = True
        Me.TxtI05LOK.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05LOK.TabIndex = 367
        Me.TxtI05LOK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NOM
        '
        Me.TxtI05NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05NOM.Location = New System.Drawing.Point(238, 37)
        Me.TxtI05NOM.MaxLength = 40
        Me.TxtI05NOM.Name = "TxtI05NOM"
        Me.TxtI05NOM.Size = New System.Drawing.Size(504, 22)
        Me.TxtI05NOM.TabIndex = 1
        '
        'TxtI05TRN
        '
        Me.TxtI05TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05TRN.Location = New System.Drawing.Point(274, 69)
        Me.TxtI05TRN.MaxLength = 3
        Me.TxtI05TRN.Name = "TxtI05TRN"
        Me.TxtI05TRN.ReadOnly = True
        Me.TxtI05TRN.Size = New System.Drawing.Size(56, 22)
        Me.TxtI05TRN.TabIndex = 343
        Me.TxtI05TRN.TabStop = False
        Me.TxtI05TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(278, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(177, 16)
        Me.Label3.TabIndex = 371
        Me.Label3.Text = "Contra el Nivel del Operador"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(510, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(175, 16)
        Me.Label27.TabIndex = 374
        Me.Label27.Text = " Transacción Contrapartida :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(129, 16)
        Me.Label22.TabIndex = 372
        Me.Label22.Text = "Tipo de Documento:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 16)
        Me.Label10.TabIndex = 368
        Me.Label10.Text = "Que Imprime ? :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 16)
        Me.Label6.TabIndex = 370
        Me.Label6.Text = "Nivel de Seguridad :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 16)
        Me.Label4.TabIndex = 366
        Me.Label4.Text = "Bloqueada Para su Uso ? :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 18)
        Me.Label2.TabIndex = 364
        Me.Label2.Text = "Codigo de Transacción:"
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(672, 20)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(60, 42)
        Me.BtnValidar.TabIndex = 397
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(738, 20)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 42)
        Me.BtnSalir.TabIndex = 363
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(606, 20)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(60, 42)
        Me.BtnEliminar.TabIndex = 362
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(519, 20)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(80, 42)
        Me.BtnModificar.TabIndex = 361
        Me.BtnModificar.Text = "Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(428, 20)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(80, 42)
        Me.BtnInsertar.TabIndex = 360
        Me.BtnInsertar.Text = "Insertar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'BoxI05COR
        '
        Me.BoxI05COR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05COR.Items.AddRange(New Object() {"01 - Venta de Contado", "02 - Venta a Crédito (Con Plan)", "03 - Venta a Crédito (Sin Plan)", "05 - Cheques Devueltos", "09 - Nota Débito", "11 - Dinero Efectivo", "12 - Dinero Cheque", "13 - Dinero Tarjeta Débito", "14 - Dinero Tarjeta Crédito", "15 - Dinero Depósito", "16 - Dinero Transferencia ", "17 - IVA / Impuesto", "18 - Descuentos varios", "19 - Nota Crédito "})
        Me.BoxI05COR.Location = New System.Drawing.Point(470, 62)
        Me.BoxI05COR.Name = "BoxI05COR"
        Me.BoxI05COR.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05COR.TabIndex = 359
        '
        'BoxI05CEX
        '
        Me.BoxI05CEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CEX.Items.AddRange(New Object() {"0 - Sin Documento", "1 - Documento Nuevo", "2 - Asiento a Otro documento "})
        Me.BoxI05CEX.Location = New System.Drawing.Point(126, 62)
        Me.BoxI05CEX.Name = "BoxI05CEX"
        Me.BoxI05CEX.Size = New System.Drawing.Size(160, 21)
        Me.BoxI05CEX.TabIndex = 358
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Info
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(720, 18)
        Me.Label13.TabIndex = 388
        Me.Label13.Text = " Datos Solo para Transacciones que Mueven las Cuentas por Cobrar a Clientes  "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Info
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(720, 18)
        Me.Label7.TabIndex = 375
        Me.Label7.Text = " Datos Solo para Transacciones que Mueven el Inventario   "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxI05ORI
        '
        Me.BoxI05ORI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05ORI.Items.AddRange(New Object() {"1 - Compra de Mercancia", "2 - Venta / Devolución", "3 - Obsequio / Regalo", "4 - Devolución / Anulación", "5 - Transferencia de Inventario", "6 - Ajuste de Inventario"})
        Me.BoxI05ORI.Location = New System.Drawing.Point(470, 183)
        Me.BoxI05ORI.Name = "BoxI05ORI"
        Me.BoxI05ORI.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05ORI.TabIndex = 356
        '
        'BoxI05CHK
        '
        Me.BoxI05CHK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CHK.Items.AddRange(New Object() {"S - Sí Chequea Existencia", "N - No Puede Quedar en crédito"})
        Me.BoxI05CHK.Location = New System.Drawing.Point(470, 159)
        Me.BoxI05CHK.Name = "BoxI05CHK"
        Me.BoxI05CHK.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05CHK.TabIndex = 355
        '
        'BoxI05IXX
        '
        Me.BoxI05IXX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05IXX.Items.AddRange(New Object() {"0 - No Moviliza Inventario", "1 - Existencia en Celda 1", "2 - Existencia en Celda 2", "7 - Existencia en Celda 7", "9 - Existencia en Celda 9"})
        Me.BoxI05IXX.Location = New System.Drawing.Point(470, 87)
        Me.BoxI05IXX.Name = "BoxI05IXX"
        Me.BoxI05IXX.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05IXX.TabIndex = 352
        '
        'BoxI05IEX
        '
        Me.BoxI05IEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05IEX.Items.AddRange(New Object() {"0 - No Celda Origen al Separar", "1 - Separa de Celda 1", "2 - Separa de Celda 2", "7 - Separa de Celda 7", "9 - Separa de Celda 9"})
        Me.BoxI05IEX.Location = New System.Drawing.Point(470, 63)
        Me.BoxI05IEX.Name = "BoxI05IEX"
        Me.BoxI05IEX.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05IEX.TabIndex = 351
        '
        'BoxI05PQD
        '
        Me.BoxI05PQD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05PQD.Items.AddRange(New Object() {"0 - No Emite un Documento Nuevo", "1 - Ventas a Clientes " & vbTab & vbTab & vbTab & "(Trn.: 200)", "2 - Devolución o Anulacion de Ventas " & vbTab & "(Trn.: 200)", "3 - N/D en Cuentas por Cobrar " & vbTab & vbTab & "(Trn.: 400)", "4 - N/C en Cuentas por Cobrar " & vbTab & vbTab & "(Trn.: 400)", "5 - Movimiento Interno de Inventario - Entradas (Trn.: 100)", "6 - Movimiento Interno de Inventario - Salidas    (Trn.: 100)"})
        Me.BoxI05PQD.Location = New System.Drawing.Point(278, 133)
        Me.BoxI05PQD.Name = "BoxI05PQD"
        Me.BoxI05PQD.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05PQD.TabIndex = 348
        '
        'BoxI05PRN
        '
        Me.BoxI05PRN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05PRN.Items.AddRange(New Object() {"F - Factura Venta", "C - Factura C x C", "I  - Factura INV.", "N - No Imprime "})
        Me.BoxI05PRN.Location = New System.Drawing.Point(278, 109)
        Me.BoxI05PRN.Name = "BoxI05PRN"
        Me.BoxI05PRN.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05PRN.TabIndex = 346
        '
        'BoxI05LOK
        '
        Me.BoxI05LOK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05LOK.Items.AddRange(New Object() {"S - Bloqueada", "N - Libre deUso "})
        Me.BoxI05LOK.Location = New System.Drawing.Point(278, 85)
        Me.BoxI05LOK.Name = "BoxI05LOK"
        Me.BoxI05LOK.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05LOK.TabIndex = 345
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Info
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(22, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(720, 18)
        Me.Label35.TabIndex = 365
        Me.Label35.Text = "Datos Comunes a Todas las Transacciones"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(38, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(384, 40)
        Me.LblTit.TabIndex = 394
        Me.LblTit.Text = "TRANSACCIONES: Parámetros"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxI05Isg
        '
        Me.BoxI05Isg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Isg.Items.AddRange(New Object() {"+ Positive", "- Negative"})
        Me.BoxI05Isg.Location = New System.Drawing.Point(470, 39)
        Me.BoxI05Isg.Name = "BoxI05Isg"
        Me.BoxI05Isg.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Isg.TabIndex = 399
        '
        'BoxI05Csg
        '
        Me.BoxI05Csg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Csg.Items.AddRange(New Object() {"+ Positive", "- Negative"})
        Me.BoxI05Csg.Location = New System.Drawing.Point(470, 37)
        Me.BoxI05Csg.Name = "BoxI05Csg"
        Me.BoxI05Csg.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Csg.TabIndex = 400
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.BoxI05LOK)
        Me.Panel1.Controls.Add(Me.BoxI05PRN)
        Me.Panel1.Controls.Add(Me.BoxI05PQD)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TxtI05NOM)
        Me.Panel1.Controls.Add(Me.TxtI05LOK)
        Me.Panel1.Controls.Add(Me.TxtI05PRN)
        Me.Panel1.Controls.Add(Me.TxtI05NIV)
        Me.Panel1.Controls.Add(Me.TxtI05PQD)
        Me.Panel1.Controls.Add(Me.TxtI05TRX)
        Me.Panel1.Location = New System.Drawing.Point(34, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(764, 167)
        Me.Panel1.TabIndex = 401
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.BoxI05IEX)
        Me.Panel2.Controls.Add(Me.BoxI05Isg)
        Me.Panel2.Controls.Add(Me.BoxI05IXX)
        Me.Panel2.Controls.Add(Me.BoxI05CAP)
        Me.Panel2.Controls.Add(Me.BoxI05CHK)
        Me.Panel2.Controls.Add(Me.BoxI05AGE)
        Me.Panel2.Controls.Add(Me.BoxI05ORI)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.TxtI05ORI)
        Me.Panel2.Controls.Add(Me.TxtI05ISG)
        Me.Panel2.Controls.Add(Me.TxtI05CHK)
        Me.Panel2.Controls.Add(Me.TxtI05IEX)
        Me.Panel2.Controls.Add(Me.TxtI05CAP)
        Me.Panel2.Controls.Add(Me.TxtI05IXX)
        Me.Panel2.Controls.Add(Me.TxtI05AGE)
        Me.Panel2.Location = New System.Drawing.Point(34, 273)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(764, 214)
        Me.Panel2.TabIndex = 402
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.BoxI05CEX)
        Me.Panel3.Controls.Add(Me.BoxI05COR)
        Me.Panel3.Controls.Add(Me.BoxI05Csg)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.TxtI05COR)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TxtI05CEX)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.TxtI05CSG)
        Me.Panel3.Location = New System.Drawing.Point(34, 493)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(764, 102)
        Me.Panel3.TabIndex = 403
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblMsg.Location = New System.Drawing.Point(34, 605)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(764, 25)
        Me.LblMsg.TabIndex = 404
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IN0501a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(830, 657)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TxtI05TRN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN0501a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN0501a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BoxI05CAP As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05AGE As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtI05COR As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05CEX As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05CSG As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtI05ORI As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05CHK As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05CAP As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05AGE As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05IXX As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05IEX As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05ISG As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TxtI05TRX As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05PQD As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05NIV As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05PRN As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05LOK As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05NOM As System.Windows.Forms.TextBox
    Friend WithEvents TxtI05TRN As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents BoxI05COR As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05CEX As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BoxI05ORI As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05CHK As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05IXX As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05IEX As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05PQD As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05PRN As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05LOK As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BoxI05Isg As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05Csg As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents LblMsg As Label
End Class
