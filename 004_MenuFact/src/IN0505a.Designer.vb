<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0505a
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
        Me.BoxI05Csg = New System.Windows.Forms.ComboBox()
        Me.BoxI05Isg = New System.Windows.Forms.ComboBox()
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
        Me.BtnSalir = New System.Windows.Forms.Button()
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'BoxI05Csg
        '
        Me.BoxI05Csg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05Csg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Csg.Items.AddRange(New Object() {"+ Positive", "- Negative"})
        Me.BoxI05Csg.Location = New System.Drawing.Point(500, 519)
        Me.BoxI05Csg.Name = "BoxI05Csg"
        Me.BoxI05Csg.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Csg.TabIndex = 457
        '
        'BoxI05Isg
        '
        Me.BoxI05Isg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05Isg.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05Isg.Items.AddRange(New Object() {"+ Positive", "- Negative"})
        Me.BoxI05Isg.Location = New System.Drawing.Point(500, 312)
        Me.BoxI05Isg.Name = "BoxI05Isg"
        Me.BoxI05Isg.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05Isg.TabIndex = 456
        '
        'BoxI05CAP
        '
        Me.BoxI05CAP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05CAP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CAP.Items.AddRange(New Object() {"S - Genera Nueva Capa de Inventario", "N - No Genera Nueva Capa de Inventario"})
        Me.BoxI05CAP.Location = New System.Drawing.Point(500, 408)
        Me.BoxI05CAP.Name = "BoxI05CAP"
        Me.BoxI05CAP.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05CAP.TabIndex = 412
        '
        'BoxI05AGE
        '
        Me.BoxI05AGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05AGE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05AGE.Items.AddRange(New Object() {"S - Sí Exige Agencia o Sucursal", "N - No Exige Agencia o Sucursal  "})
        Me.BoxI05AGE.Location = New System.Drawing.Point(500, 384)
        Me.BoxI05AGE.Name = "BoxI05AGE"
        Me.BoxI05AGE.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05AGE.TabIndex = 411
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(52, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 16)
        Me.Label14.TabIndex = 455
        Me.Label14.Text = "Descripción de la Transacción:  "
        '
        'TxtI05COR
        '
        Me.TxtI05COR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05COR.Location = New System.Drawing.Point(460, 544)
        Me.TxtI05COR.Name = "TxtI05COR"
        Me.TxtI05COR.ReadOnly = True
        Me.TxtI05COR.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05COR.TabIndex = 451
        Me.TxtI05COR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CEX
        '
        Me.TxtI05CEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05CEX.Location = New System.Drawing.Point(116, 544)
        Me.TxtI05CEX.Name = "TxtI05CEX"
        Me.TxtI05CEX.ReadOnly = True
        Me.TxtI05CEX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CEX.TabIndex = 449
        Me.TxtI05CEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CSG
        '
        Me.TxtI05CSG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05CSG.Location = New System.Drawing.Point(460, 520)
        Me.TxtI05CSG.MaxLength = 1
        Me.TxtI05CSG.Name = "TxtI05CSG"
        Me.TxtI05CSG.ReadOnly = True
        Me.TxtI05CSG.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CSG.TabIndex = 415
        Me.TxtI05CSG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(372, 544)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 16)
        Me.Label9.TabIndex = 450
        Me.Label9.Text = "Origen :"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(52, 544)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 16)
        Me.Label11.TabIndex = 448
        Me.Label11.Text = "Genera :"
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(52, 520)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(381, 16)
        Me.Label12.TabIndex = 447
        Me.Label12.Text = "Signo que Genera la Operacion al Momento de su Grabación : "
        '
        'TxtI05ORI
        '
        Me.TxtI05ORI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05ORI.Location = New System.Drawing.Point(460, 456)
        Me.TxtI05ORI.Name = "TxtI05ORI"
        Me.TxtI05ORI.ReadOnly = True
        Me.TxtI05ORI.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05ORI.TabIndex = 445
        Me.TxtI05ORI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CHK
        '
        Me.TxtI05CHK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05CHK.Location = New System.Drawing.Point(460, 432)
        Me.TxtI05CHK.Name = "TxtI05CHK"
        Me.TxtI05CHK.ReadOnly = True
        Me.TxtI05CHK.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CHK.TabIndex = 443
        Me.TxtI05CHK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05CAP
        '
        Me.TxtI05CAP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05CAP.Location = New System.Drawing.Point(460, 408)
        Me.TxtI05CAP.Name = "TxtI05CAP"
        Me.TxtI05CAP.ReadOnly = True
        Me.TxtI05CAP.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05CAP.TabIndex = 441
        Me.TxtI05CAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05AGE
        '
        Me.TxtI05AGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05AGE.Location = New System.Drawing.Point(460, 384)
        Me.TxtI05AGE.Name = "TxtI05AGE"
        Me.TxtI05AGE.ReadOnly = True
        Me.TxtI05AGE.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05AGE.TabIndex = 439
        Me.TxtI05AGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05IXX
        '
        Me.TxtI05IXX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05IXX.Location = New System.Drawing.Point(460, 360)
        Me.TxtI05IXX.Name = "TxtI05IXX"
        Me.TxtI05IXX.ReadOnly = True
        Me.TxtI05IXX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05IXX.TabIndex = 437
        Me.TxtI05IXX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05IEX
        '
        Me.TxtI05IEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05IEX.Location = New System.Drawing.Point(460, 336)
        Me.TxtI05IEX.Name = "TxtI05IEX"
        Me.TxtI05IEX.ReadOnly = True
        Me.TxtI05IEX.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05IEX.TabIndex = 435
        Me.TxtI05IEX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05ISG
        '
        Me.TxtI05ISG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05ISG.Location = New System.Drawing.Point(460, 312)
        Me.TxtI05ISG.MaxLength = 1
        Me.TxtI05ISG.Name = "TxtI05ISG"
        Me.TxtI05ISG.ReadOnly = True
        Me.TxtI05ISG.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05ISG.TabIndex = 408
        Me.TxtI05ISG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(52, 456)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 16)
        Me.Label5.TabIndex = 444
        Me.Label5.Text = "Origen o naturaleza"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(52, 432)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(294, 16)
        Me.Label8.TabIndex = 442
        Me.Label8.Text = "Chequea Existencia Para no Dejarla en Credito :"
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(52, 408)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(246, 16)
        Me.Label23.TabIndex = 440
        Me.Label23.Text = "Genera Una Nueva Capa de Inventario :"
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(52, 384)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(263, 16)
        Me.Label25.TabIndex = 438
        Me.Label25.Text = "Exige Una Agencia o Sucursal de Destino :"
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(52, 360)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(284, 16)
        Me.Label55.TabIndex = 436
        Me.Label55.Text = "Acumulador donde se SEPARA la Mercancia :"
        '
        'Label43
        '
        Me.Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(52, 336)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(288, 16)
        Me.Label43.TabIndex = 453
        Me.Label43.Text = "Acumulador que Lleva el control de Existencia :"
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(52, 312)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(381, 16)
        Me.Label41.TabIndex = 434
        Me.Label41.Text = "Signo que Genera la Operacion al Momento de su Grabación : "
        '
        'TxtI05TRX
        '
        Me.TxtI05TRX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05TRX.Location = New System.Drawing.Point(724, 176)
        Me.TxtI05TRX.MaxLength = 3
        Me.TxtI05TRX.Name = "TxtI05TRX"
        Me.TxtI05TRX.Size = New System.Drawing.Size(48, 20)
        Me.TxtI05TRX.TabIndex = 407
        Me.TxtI05TRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05PQD
        '
        Me.TxtI05PQD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05PQD.Location = New System.Drawing.Point(268, 248)
        Me.TxtI05PQD.Name = "TxtI05PQD"
        Me.TxtI05PQD.ReadOnly = True
        Me.TxtI05PQD.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05PQD.TabIndex = 431
        Me.TxtI05PQD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NIV
        '
        Me.TxtI05NIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05NIV.Location = New System.Drawing.Point(268, 176)
        Me.TxtI05NIV.MaxLength = 1
        Me.TxtI05NIV.Name = "TxtI05NIV"
        Me.TxtI05NIV.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05NIV.TabIndex = 405
        Me.TxtI05NIV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05PRN
        '
        Me.TxtI05PRN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05PRN.Location = New System.Drawing.Point(268, 224)
        Me.TxtI05PRN.Name = "TxtI05PRN"
        Me.TxtI05PRN.ReadOnly = True
        Me.TxtI05PRN.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05PRN.TabIndex = 427
        Me.TxtI05PRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05LOK
        '
        Me.TxtI05LOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05LOK.Location = New System.Drawing.Point(268, 200)
        Me.TxtI05LOK.Name = "TxtI05LOK"
        Me.TxtI05LOK.ReadOnly = True
        Me.TxtI05LOK.Size = New System.Drawing.Size(32, 20)
        Me.TxtI05LOK.TabIndex = 425
        Me.TxtI05LOK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI05NOM
        '
        Me.TxtI05NOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05NOM.Location = New System.Drawing.Point(268, 152)
        Me.TxtI05NOM.MaxLength = 40
        Me.TxtI05NOM.Name = "TxtI05NOM"
        Me.TxtI05NOM.Size = New System.Drawing.Size(504, 22)
        Me.TxtI05NOM.TabIndex = 401
        '
        'TxtI05TRN
        '
        Me.TxtI05TRN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI05TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05TRN.Location = New System.Drawing.Point(244, 94)
        Me.TxtI05TRN.MaxLength = 3
        Me.TxtI05TRN.Name = "TxtI05TRN"
        Me.TxtI05TRN.ReadOnly = True
        Me.TxtI05TRN.Size = New System.Drawing.Size(56, 22)
        Me.TxtI05TRN.TabIndex = 402
        Me.TxtI05TRN.TabStop = False
        Me.TxtI05TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(308, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(178, 16)
        Me.Label3.TabIndex = 429
        Me.Label3.Text = "Contra el Nivel del Operador"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(540, 176)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(176, 16)
        Me.Label27.TabIndex = 432
        Me.Label27.Text = " Transacción Contrapartida :"
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(52, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(130, 16)
        Me.Label22.TabIndex = 430
        Me.Label22.Text = "Tipo de Documento:"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(52, 224)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 426
        Me.Label10.Text = "Que Imprime ? :"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(52, 176)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 428
        Me.Label6.Text = "Nivel de Seguridad :"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(52, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 16)
        Me.Label4.TabIndex = 424
        Me.Label4.Text = "Bloqueada Para su Uso ? :"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 18)
        Me.Label2.TabIndex = 422
        Me.Label2.Text = "Codigo de Transacción:"
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(682, 38)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 40)
        Me.BtnSalir.TabIndex = 421
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BoxI05COR
        '
        Me.BoxI05COR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05COR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05COR.Items.AddRange(New Object() {"01 - Venta de Contado", "02 - Venta a Crédito (Con Plan)", "03 - Venta a Crédito (Sin Plan)", "05 - Cheques Devueltos", "09 - Nota Débito", "11 - Dinero Efectivo", "12 - Dinero Cheuqe", "13 - Dinero Tarjeta Débito", "14 - Dinero Tarjeta Crédito", "15 - Dinero Depósito", "16 - Giros", "18 - Descuentos varios", "19 - Nota Crédito "})
        Me.BoxI05COR.Location = New System.Drawing.Point(500, 544)
        Me.BoxI05COR.Name = "BoxI05COR"
        Me.BoxI05COR.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05COR.TabIndex = 417
        '
        'BoxI05CEX
        '
        Me.BoxI05CEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05CEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CEX.Items.AddRange(New Object() {"1 - Documento Nuevo", "2 - Asiento a Otro documento "})
        Me.BoxI05CEX.Location = New System.Drawing.Point(156, 544)
        Me.BoxI05CEX.Name = "BoxI05CEX"
        Me.BoxI05CEX.Size = New System.Drawing.Size(160, 21)
        Me.BoxI05CEX.TabIndex = 416
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.SystemColors.Info
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(52, 496)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(720, 18)
        Me.Label13.TabIndex = 446
        Me.Label13.Text = " Datos Solo para Transacciones que Mueven las Cuentas por Cobrar a Clientes  "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.Info
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(52, 288)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(720, 18)
        Me.Label7.TabIndex = 433
        Me.Label7.Text = " Datos Solo para Transacciones que Mueven el Inventario   "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxI05ORI
        '
        Me.BoxI05ORI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05ORI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05ORI.Items.AddRange(New Object() {"1 - Compra de Mercancia", "2 - Venta / Devolución", "3 - Obsequio / Regalo", "4 - Devolución / Anulación", "5 - Transferencia de Inventario", "6 - Ajuste de Inventario"})
        Me.BoxI05ORI.Location = New System.Drawing.Point(500, 456)
        Me.BoxI05ORI.Name = "BoxI05ORI"
        Me.BoxI05ORI.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05ORI.TabIndex = 414
        '
        'BoxI05CHK
        '
        Me.BoxI05CHK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05CHK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05CHK.Items.AddRange(New Object() {"S - Sí Chequea Existencia", "N - No Puede Quedar en crédito"})
        Me.BoxI05CHK.Location = New System.Drawing.Point(500, 432)
        Me.BoxI05CHK.Name = "BoxI05CHK"
        Me.BoxI05CHK.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05CHK.TabIndex = 413
        '
        'BoxI05IXX
        '
        Me.BoxI05IXX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05IXX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05IXX.Items.AddRange(New Object() {"0 - No Moviliza Inventario", "1 - Moviliza Acumulador 1", "2 - Moviliza Acumulador 2", "7 - Moviliza Acumulador 7", "9 - Moviliza Acumulador 9"})
        Me.BoxI05IXX.Location = New System.Drawing.Point(500, 360)
        Me.BoxI05IXX.Name = "BoxI05IXX"
        Me.BoxI05IXX.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05IXX.TabIndex = 410
        '
        'BoxI05IEX
        '
        Me.BoxI05IEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05IEX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05IEX.Items.AddRange(New Object() {"0 - No Acumula en Inventario", "1 - Acumulador 1", "2 - Acumulador 2", "7 - Acumulador 7", "9 - Acumulador 9"})
        Me.BoxI05IEX.Location = New System.Drawing.Point(500, 336)
        Me.BoxI05IEX.Name = "BoxI05IEX"
        Me.BoxI05IEX.Size = New System.Drawing.Size(272, 21)
        Me.BoxI05IEX.TabIndex = 409
        '
        'BoxI05PQD
        '
        Me.BoxI05PQD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05PQD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05PQD.Items.AddRange(New Object() {"0 - No Emite un Documento Nuevo", "1 - Ventas a Clientes (I02FV1)", "2 - Devolución o Anulacion de Ventas (I02FV2)", "3 - N/D en Cuentas por Cobrar (I02FC1)", "4 - N/C en Cuentas por Cobrar (I02FC2)", "5 - Movimiento Interno de Inventario - Entradas (I02FI1)", "6 - Movimiento Interno de Inventario - Salidas    (I02FI2)"})
        Me.BoxI05PQD.Location = New System.Drawing.Point(308, 248)
        Me.BoxI05PQD.Name = "BoxI05PQD"
        Me.BoxI05PQD.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05PQD.TabIndex = 406
        '
        'BoxI05PRN
        '
        Me.BoxI05PRN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05PRN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05PRN.Items.AddRange(New Object() {"F - Factura Venta", "C - Factura C x C", "I  - Factura INV.", "N - No Imprime "})
        Me.BoxI05PRN.Location = New System.Drawing.Point(308, 224)
        Me.BoxI05PRN.Name = "BoxI05PRN"
        Me.BoxI05PRN.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05PRN.TabIndex = 404
        '
        'BoxI05LOK
        '
        Me.BoxI05LOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxI05LOK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxI05LOK.Items.AddRange(New Object() {"S - Bloqueada", "N - Libre deUso "})
        Me.BoxI05LOK.Location = New System.Drawing.Point(308, 200)
        Me.BoxI05LOK.Name = "BoxI05LOK"
        Me.BoxI05LOK.Size = New System.Drawing.Size(376, 21)
        Me.BoxI05LOK.TabIndex = 403
        '
        'Label35
        '
        Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label35.BackColor = System.Drawing.SystemColors.Info
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(52, 126)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(720, 18)
        Me.Label35.TabIndex = 423
        Me.Label35.Text = "Datos Comunes a Todas las Transacciones"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(55, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(515, 45)
        Me.Label1.TabIndex = 452
        Me.Label1.Text = "Consulta: Parámetros del Registro de Transacciones "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnValidar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(576, 38)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(90, 40)
        Me.BtnValidar.TabIndex = 454
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'IN0505a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(825, 607)
        Me.Controls.Add(Me.BoxI05Csg)
        Me.Controls.Add(Me.BoxI05Isg)
        Me.Controls.Add(Me.BoxI05CAP)
        Me.Controls.Add(Me.BoxI05AGE)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtI05COR)
        Me.Controls.Add(Me.TxtI05CEX)
        Me.Controls.Add(Me.TxtI05CSG)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtI05ORI)
        Me.Controls.Add(Me.TxtI05CHK)
        Me.Controls.Add(Me.TxtI05CAP)
        Me.Controls.Add(Me.TxtI05AGE)
        Me.Controls.Add(Me.TxtI05IXX)
        Me.Controls.Add(Me.TxtI05IEX)
        Me.Controls.Add(Me.TxtI05ISG)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TxtI05TRX)
        Me.Controls.Add(Me.TxtI05PQD)
        Me.Controls.Add(Me.TxtI05NIV)
        Me.Controls.Add(Me.TxtI05PRN)
        Me.Controls.Add(Me.TxtI05LOK)
        Me.Controls.Add(Me.TxtI05NOM)
        Me.Controls.Add(Me.TxtI05TRN)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BoxI05COR)
        Me.Controls.Add(Me.BoxI05CEX)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BoxI05ORI)
        Me.Controls.Add(Me.BoxI05CHK)
        Me.Controls.Add(Me.BoxI05IXX)
        Me.Controls.Add(Me.BoxI05IEX)
        Me.Controls.Add(Me.BoxI05PQD)
        Me.Controls.Add(Me.BoxI05PRN)
        Me.Controls.Add(Me.BoxI05LOK)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "IN0505a"
        Me.Text = "IN0505a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BoxI05Csg As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05Isg As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05CAP As System.Windows.Forms.ComboBox
    Friend WithEvents BoxI05AGE As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TxtI05COR As TextBox
    Friend WithEvents TxtI05CEX As TextBox
    Friend WithEvents TxtI05CSG As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents TxtI05ORI As TextBox
    Friend WithEvents TxtI05CHK As TextBox
    Friend WithEvents TxtI05CAP As TextBox
    Friend WithEvents TxtI05AGE As TextBox
    Friend WithEvents TxtI05IXX As TextBox
    Friend WithEvents TxtI05IEX As TextBox
    Friend WithEvents TxtI05ISG As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents TxtI05TRX As TextBox
    Friend WithEvents TxtI05PQD As TextBox
    Friend WithEvents TxtI05NIV As TextBox
    Friend WithEvents TxtI05PRN As TextBox
    Friend WithEvents TxtI05LOK As TextBox
    Friend WithEvents TxtI05NOM As TextBox
    Friend WithEvents TxtI05TRN As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnValidar As Button
    Friend WithEvents BtnSalir As Button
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
