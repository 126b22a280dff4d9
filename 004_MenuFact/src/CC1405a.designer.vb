<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC1405a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC1405a))
        Me.LblMonUS = New System.Windows.Forms.Label()
        Me.LblMonBs = New System.Windows.Forms.Label()
        Me.TxtC14SalD = New System.Windows.Forms.TextBox()
        Me.TxtC14IsrD = New System.Windows.Forms.TextBox()
        Me.TxtC14BaseD = New System.Windows.Forms.TextBox()
        Me.TxtC14DctD = New System.Windows.Forms.TextBox()
        Me.TxtC14BruD = New System.Windows.Forms.TextBox()
        Me.LblIdeR = New System.Windows.Forms.Label()
        Me.LblRojo = New System.Windows.Forms.Label()
        Me.BtnProximo = New System.Windows.Forms.Button()
        Me.BtnAnterior = New System.Windows.Forms.Button()
        Me.TxtC14Sal = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TxtC14Isr = New System.Windows.Forms.TextBox()
        Me.LblIVA = New System.Windows.Forms.Label()
        Me.TxtC14Base = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TxtC14Dct = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TxtC14Bru = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtQue = New System.Windows.Forms.TextBox()
        Me.TxtSeq = New System.Windows.Forms.TextBox()
        Me.TxtC14Qud = New System.Windows.Forms.TextBox()
        Me.TxtC14Ped = New System.Windows.Forms.TextBox()
        Me.LblDocu = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtC14Chq = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtC14BcoCta = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtC14Atraso = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC14FVcm = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtC14Div = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblTrnNam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtFac = New System.Windows.Forms.TextBox()
        Me.LblTipDoc = New System.Windows.Forms.Label()
        Me.TxtC14FEmi = New System.Windows.Forms.TextBox()
        Me.TxtC14TRN = New System.Windows.Forms.TextBox()
        Me.TxtC14Ven = New System.Windows.Forms.TextBox()
        Me.TxtC14CLT = New System.Windows.Forms.TextBox()
        Me.TxtC14AGE = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblC14Txt = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnDel = New System.Windows.Forms.Button()
        Me.LblC14Flg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblMonUS
        '
        Me.LblMonUS.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblMonUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonUS.Location = New System.Drawing.Point(320, 304)
        Me.LblMonUS.Name = "LblMonUS"
        Me.LblMonUS.Size = New System.Drawing.Size(130, 19)
        Me.LblMonUS.TabIndex = 251
        Me.LblMonUS.Text = "Tasa:"
        Me.LblMonUS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMonBs
        '
        Me.LblMonBs.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblMonBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMonBs.Location = New System.Drawing.Point(165, 304)
        Me.LblMonBs.Name = "LblMonBs"
        Me.LblMonBs.Size = New System.Drawing.Size(150, 19)
        Me.LblMonBs.TabIndex = 250
        Me.LblMonBs.Text = "Monto en Bs. "
        Me.LblMonBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC14SalD
        '
        Me.TxtC14SalD.BackColor = System.Drawing.Color.Teal
        Me.TxtC14SalD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14SalD.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtC14SalD.Location = New System.Drawing.Point(320, 417)
        Me.TxtC14SalD.Name = "TxtC14SalD"
        Me.TxtC14SalD.ReadOnly = True
        Me.TxtC14SalD.Size = New System.Drawing.Size(130, 21)
        Me.TxtC14SalD.TabIndex = 247
        Me.TxtC14SalD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14IsrD
        '
        Me.TxtC14IsrD.BackColor = System.Drawing.Color.Linen
        Me.TxtC14IsrD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14IsrD.Location = New System.Drawing.Point(320, 394)
        Me.TxtC14IsrD.Name = "TxtC14IsrD"
        Me.TxtC14IsrD.ReadOnly = True
        Me.TxtC14IsrD.Size = New System.Drawing.Size(130, 21)
        Me.TxtC14IsrD.TabIndex = 244
        Me.TxtC14IsrD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14BaseD
        '
        Me.TxtC14BaseD.BackColor = System.Drawing.Color.Linen
        Me.TxtC14BaseD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14BaseD.Location = New System.Drawing.Point(320, 372)
        Me.TxtC14BaseD.Name = "TxtC14BaseD"
        Me.TxtC14BaseD.ReadOnly = True
        Me.TxtC14BaseD.Size = New System.Drawing.Size(130, 21)
        Me.TxtC14BaseD.TabIndex = 243
        Me.TxtC14BaseD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14DctD
        '
        Me.TxtC14DctD.BackColor = System.Drawing.Color.Linen
        Me.TxtC14DctD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14DctD.Location = New System.Drawing.Point(320, 348)
        Me.TxtC14DctD.Name = "TxtC14DctD"
        Me.TxtC14DctD.ReadOnly = True
        Me.TxtC14DctD.Size = New System.Drawing.Size(130, 21)
        Me.TxtC14DctD.TabIndex = 242
        Me.TxtC14DctD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14BruD
        '
        Me.TxtC14BruD.BackColor = System.Drawing.Color.Linen
        Me.TxtC14BruD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14BruD.Location = New System.Drawing.Point(320, 325)
        Me.TxtC14BruD.Name = "TxtC14BruD"
        Me.TxtC14BruD.ReadOnly = True
        Me.TxtC14BruD.Size = New System.Drawing.Size(130, 21)
        Me.TxtC14BruD.TabIndex = 241
        Me.TxtC14BruD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblIdeR
        '
        Me.LblIdeR.BackColor = System.Drawing.Color.Linen
        Me.LblIdeR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblIdeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdeR.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblIdeR.Location = New System.Drawing.Point(472, 325)
        Me.LblIdeR.Name = "LblIdeR"
        Me.LblIdeR.Size = New System.Drawing.Size(200, 21)
        Me.LblIdeR.TabIndex = 239
        Me.LblIdeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRojo
        '
        Me.LblRojo.BackColor = System.Drawing.Color.Linen
        Me.LblRojo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblRojo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRojo.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblRojo.Location = New System.Drawing.Point(472, 348)
        Me.LblRojo.Name = "LblRojo"
        Me.LblRojo.Size = New System.Drawing.Size(200, 21)
        Me.LblRojo.TabIndex = 238
        Me.LblRojo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnProximo
        '
        Me.BtnProximo.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnProximo.BackgroundImage = My.Resources.Resources.Forward
        Me.BtnProximo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnProximo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnProximo.Location = New System.Drawing.Point(127, 29)
        Me.BtnProximo.Name = "BtnProximo"
        Me.BtnProximo.Size = New System.Drawing.Size(80, 30)
        Me.BtnProximo.TabIndex = 218
        Me.BtnProximo.UseVisualStyleBackColor = False
        '
        'BtnAnterior
        '
        Me.BtnAnterior.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnAnterior.BackgroundImage = My.Resources.Resources.Back
        Me.BtnAnterior.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAnterior.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAnterior.Location = New System.Drawing.Point(41, 27)
        Me.BtnAnterior.Name = "BtnAnterior"
        Me.BtnAnterior.Size = New System.Drawing.Size(80, 30)
        Me.BtnAnterior.TabIndex = 217
        Me.BtnAnterior.UseVisualStyleBackColor = False
        '
        'TxtC14Sal
        '
        Me.TxtC14Sal.BackColor = System.Drawing.Color.Teal
        Me.TxtC14Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Sal.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtC14Sal.Location = New System.Drawing.Point(165, 417)
        Me.TxtC14Sal.Name = "TxtC14Sal"
        Me.TxtC14Sal.ReadOnly = True
        Me.TxtC14Sal.Size = New System.Drawing.Size(150, 21)
        Me.TxtC14Sal.TabIndex = 207
        Me.TxtC14Sal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(41, 417)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 21)
        Me.Label62.TabIndex = 216
        Me.Label62.Text = "Monto NETO: "
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14Isr
        '
        Me.TxtC14Isr.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Isr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Isr.Location = New System.Drawing.Point(165, 394)
        Me.TxtC14Isr.Name = "TxtC14Isr"
        Me.TxtC14Isr.ReadOnly = True
        Me.TxtC14Isr.Size = New System.Drawing.Size(150, 21)
        Me.TxtC14Isr.TabIndex = 204
        Me.TxtC14Isr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblIVA
        '
        Me.LblIVA.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblIVA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIVA.Location = New System.Drawing.Point(41, 394)
        Me.LblIVA.Name = "LblIVA"
        Me.LblIVA.Size = New System.Drawing.Size(120, 21)
        Me.LblIVA.TabIndex = 213
        Me.LblIVA.Text = "I.V.A.: "
        Me.LblIVA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14Base
        '
        Me.TxtC14Base.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Base.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Base.Location = New System.Drawing.Point(165, 372)
        Me.TxtC14Base.Name = "TxtC14Base"
        Me.TxtC14Base.ReadOnly = True
        Me.TxtC14Base.Size = New System.Drawing.Size(150, 21)
        Me.TxtC14Base.TabIndex = 203
        Me.TxtC14Base.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(41, 372)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(120, 21)
        Me.Label55.TabIndex = 212
        Me.Label55.Text = "Sub-Total: "
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14Dct
        '
        Me.TxtC14Dct.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Dct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Dct.Location = New System.Drawing.Point(165, 348)
        Me.TxtC14Dct.Name = "TxtC14Dct"
        Me.TxtC14Dct.ReadOnly = True
        Me.TxtC14Dct.Size = New System.Drawing.Size(150, 21)
        Me.TxtC14Dct.TabIndex = 202
        Me.TxtC14Dct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(41, 348)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(120, 21)
        Me.Label54.TabIndex = 211
        Me.Label54.Text = "Descuento: "
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14Bru
        '
        Me.TxtC14Bru.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Bru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Bru.Location = New System.Drawing.Point(165, 325)
        Me.TxtC14Bru.Name = "TxtC14Bru"
        Me.TxtC14Bru.ReadOnly = True
        Me.TxtC14Bru.Size = New System.Drawing.Size(150, 21)
        Me.TxtC14Bru.TabIndex = 201
        Me.TxtC14Bru.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(41, 325)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(120, 21)
        Me.Label52.TabIndex = 210
        Me.Label52.Text = "Bruto: "
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(41, 62)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(631, 57)
        Me.LblTit.TabIndex = 200
        Me.LblTit.Text = "Documento NUEVO en Proceso Diario"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(600, 17)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 192
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtQue
        '
        Me.TxtQue.BackColor = System.Drawing.Color.Linen
        Me.TxtQue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtQue.Location = New System.Drawing.Point(165, 169)
        Me.TxtQue.Name = "TxtQue"
        Me.TxtQue.ReadOnly = True
        Me.TxtQue.Size = New System.Drawing.Size(19, 21)
        Me.TxtQue.TabIndex = 286
        Me.TxtQue.TabStop = False
        Me.TxtQue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSeq
        '
        Me.TxtSeq.BackColor = System.Drawing.Color.Linen
        Me.TxtSeq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSeq.Location = New System.Drawing.Point(274, 169)
        Me.TxtSeq.Name = "TxtSeq"
        Me.TxtSeq.ReadOnly = True
        Me.TxtSeq.Size = New System.Drawing.Size(51, 21)
        Me.TxtSeq.TabIndex = 285
        Me.TxtSeq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC14Qud
        '
        Me.TxtC14Qud.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Qud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Qud.Location = New System.Drawing.Point(329, 169)
        Me.TxtC14Qud.Name = "TxtC14Qud"
        Me.TxtC14Qud.ReadOnly = True
        Me.TxtC14Qud.Size = New System.Drawing.Size(30, 21)
        Me.TxtC14Qud.TabIndex = 284
        Me.TxtC14Qud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC14Ped
        '
        Me.TxtC14Ped.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Ped.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Ped.Location = New System.Drawing.Point(598, 169)
        Me.TxtC14Ped.Name = "TxtC14Ped"
        Me.TxtC14Ped.ReadOnly = True
        Me.TxtC14Ped.Size = New System.Drawing.Size(74, 21)
        Me.TxtC14Ped.TabIndex = 283
        Me.TxtC14Ped.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDocu
        '
        Me.LblDocu.BackColor = System.Drawing.Color.Linen
        Me.LblDocu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblDocu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocu.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDocu.Location = New System.Drawing.Point(362, 169)
        Me.LblDocu.Name = "LblDocu"
        Me.LblDocu.Size = New System.Drawing.Size(232, 21)
        Me.LblDocu.TabIndex = 282
        Me.LblDocu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(509, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 21)
        Me.Label13.TabIndex = 281
        Me.Label13.Text = "Nro. Doc.:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC14Chq
        '
        Me.TxtC14Chq.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Chq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Chq.Location = New System.Drawing.Point(598, 237)
        Me.TxtC14Chq.Name = "TxtC14Chq"
        Me.TxtC14Chq.ReadOnly = True
        Me.TxtC14Chq.Size = New System.Drawing.Size(74, 21)
        Me.TxtC14Chq.TabIndex = 280
        Me.TxtC14Chq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(275, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 21)
        Me.Label14.TabIndex = 279
        Me.Label14.Text = "Banco - Cuenta :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC14BcoCta
        '
        Me.TxtC14BcoCta.BackColor = System.Drawing.Color.Linen
        Me.TxtC14BcoCta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14BcoCta.Location = New System.Drawing.Point(406, 238)
        Me.TxtC14BcoCta.Name = "TxtC14BcoCta"
        Me.TxtC14BcoCta.ReadOnly = True
        Me.TxtC14BcoCta.Size = New System.Drawing.Size(94, 21)
        Me.TxtC14BcoCta.TabIndex = 278
        Me.TxtC14BcoCta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(509, 261)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 21)
        Me.Label12.TabIndex = 277
        Me.Label12.Text = "Dias Atraso:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC14Atraso
        '
        Me.TxtC14Atraso.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Atraso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Atraso.Location = New System.Drawing.Point(598, 260)
        Me.TxtC14Atraso.Name = "TxtC14Atraso"
        Me.TxtC14Atraso.ReadOnly = True
        Me.TxtC14Atraso.Size = New System.Drawing.Size(74, 21)
        Me.TxtC14Atraso.TabIndex = 276
        Me.TxtC14Atraso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(275, 261)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 21)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "Fecha Vencimiento:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC14FVcm
        '
        Me.TxtC14FVcm.BackColor = System.Drawing.Color.Linen
        Me.TxtC14FVcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14FVcm.Location = New System.Drawing.Point(406, 261)
        Me.TxtC14FVcm.Name = "TxtC14FVcm"
        Me.TxtC14FVcm.ReadOnly = True
        Me.TxtC14FVcm.Size = New System.Drawing.Size(94, 21)
        Me.TxtC14FVcm.TabIndex = 274
        Me.TxtC14FVcm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(41, 261)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 21)
        Me.Label10.TabIndex = 273
        Me.Label10.Text = "Fecha Emision: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14Div
        '
        Me.TxtC14Div.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Div.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Div.Location = New System.Drawing.Point(165, 238)
        Me.TxtC14Div.Name = "TxtC14Div"
        Me.TxtC14Div.ReadOnly = True
        Me.TxtC14Div.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14Div.TabIndex = 272
        Me.TxtC14Div.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(41, 238)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 271
        Me.Label9.Text = "Division: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVenNam
        '
        Me.LblVenNam.BackColor = System.Drawing.Color.Linen
        Me.LblVenNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVenNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(274, 215)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(398, 21)
        Me.LblVenNam.TabIndex = 270
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(41, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 21)
        Me.Label7.TabIndex = 269
        Me.Label7.Text = "Vendedor: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrnNam
        '
        Me.LblTrnNam.BackColor = System.Drawing.Color.Linen
        Me.LblTrnNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTrnNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(274, 192)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(398, 21)
        Me.LblTrnNam.TabIndex = 268
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(41, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 21)
        Me.Label2.TabIndex = 267
        Me.Label2.Text = "Transaccion: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtFac
        '
        Me.TxtFac.BackColor = System.Drawing.Color.Linen
        Me.TxtFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFac.Location = New System.Drawing.Point(186, 169)
        Me.TxtFac.Name = "TxtFac"
        Me.TxtFac.ReadOnly = True
        Me.TxtFac.Size = New System.Drawing.Size(84, 21)
        Me.TxtFac.TabIndex = 266
        Me.TxtFac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTipDoc
        '
        Me.LblTipDoc.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblTipDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LblTipDoc.Location = New System.Drawing.Point(41, 169)
        Me.LblTipDoc.Name = "LblTipDoc"
        Me.LblTipDoc.Size = New System.Drawing.Size(120, 21)
        Me.LblTipDoc.TabIndex = 265
        Me.LblTipDoc.Text = "Documento: "
        Me.LblTipDoc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtC14FEmi
        '
        Me.TxtC14FEmi.BackColor = System.Drawing.Color.Linen
        Me.TxtC14FEmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14FEmi.Location = New System.Drawing.Point(165, 261)
        Me.TxtC14FEmi.Name = "TxtC14FEmi"
        Me.TxtC14FEmi.ReadOnly = True
        Me.TxtC14FEmi.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14FEmi.TabIndex = 262
        Me.TxtC14FEmi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC14TRN
        '
        Me.TxtC14TRN.BackColor = System.Drawing.Color.Linen
        Me.TxtC14TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14TRN.Location = New System.Drawing.Point(165, 192)
        Me.TxtC14TRN.Name = "TxtC14TRN"
        Me.TxtC14TRN.ReadOnly = True
        Me.TxtC14TRN.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14TRN.TabIndex = 261
        Me.TxtC14TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14Ven
        '
        Me.TxtC14Ven.BackColor = System.Drawing.Color.Linen
        Me.TxtC14Ven.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14Ven.Location = New System.Drawing.Point(165, 215)
        Me.TxtC14Ven.Name = "TxtC14Ven"
        Me.TxtC14Ven.ReadOnly = True
        Me.TxtC14Ven.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14Ven.TabIndex = 260
        Me.TxtC14Ven.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14CLT
        '
        Me.TxtC14CLT.BackColor = System.Drawing.Color.Teal
        Me.TxtC14CLT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14CLT.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtC14CLT.Location = New System.Drawing.Point(165, 145)
        Me.TxtC14CLT.Name = "TxtC14CLT"
        Me.TxtC14CLT.ReadOnly = True
        Me.TxtC14CLT.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14CLT.TabIndex = 258
        Me.TxtC14CLT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC14AGE
        '
        Me.TxtC14AGE.BackColor = System.Drawing.Color.Linen
        Me.TxtC14AGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC14AGE.Location = New System.Drawing.Point(165, 123)
        Me.TxtC14AGE.Name = "TxtC14AGE"
        Me.TxtC14AGE.ReadOnly = True
        Me.TxtC14AGE.Size = New System.Drawing.Size(105, 21)
        Me.TxtC14AGE.TabIndex = 256
        Me.TxtC14AGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblCltNam
        '
        Me.LblCltNam.BackColor = System.Drawing.Color.Teal
        Me.LblCltNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCltNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCltNam.Location = New System.Drawing.Point(274, 145)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(398, 21)
        Me.LblCltNam.TabIndex = 259
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(41, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 21)
        Me.Label6.TabIndex = 264
        Me.Label6.Text = "Cliente: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAgeNam
        '
        Me.LblAgeNam.BackColor = System.Drawing.Color.Linen
        Me.LblAgeNam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAgeNam.Location = New System.Drawing.Point(274, 123)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(398, 21)
        Me.LblAgeNam.TabIndex = 257
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(41, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 21)
        Me.Label3.TabIndex = 263
        Me.Label3.Text = "Agencia: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblC14Txt
        '
        Me.LblC14Txt.BackColor = System.Drawing.Color.Linen
        Me.LblC14Txt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC14Txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC14Txt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC14Txt.Location = New System.Drawing.Point(165, 441)
        Me.LblC14Txt.Name = "LblC14Txt"
        Me.LblC14Txt.Size = New System.Drawing.Size(507, 114)
        Me.LblC14Txt.TabIndex = 287
        Me.LblC14Txt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(41, 441)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 21)
        Me.Label5.TabIndex = 289
        Me.Label5.Text = "Memo: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnDel
        '
        Me.BtnDel.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnDel.BackgroundImage = CType(resources.GetObject("BtnDel.BackgroundImage"), System.Drawing.Image)
        Me.BtnDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnDel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDel.Location = New System.Drawing.Point(514, 17)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(70, 40)
        Me.BtnDel.TabIndex = 290
        Me.BtnDel.UseVisualStyleBackColor = False
        '
        'LblC14Flg
        '
        Me.LblC14Flg.BackColor = System.Drawing.Color.Linen
        Me.LblC14Flg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC14Flg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC14Flg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblC14Flg.Location = New System.Drawing.Point(472, 372)
        Me.LblC14Flg.Name = "LblC14Flg"
        Me.LblC14Flg.Size = New System.Drawing.Size(200, 21)
        Me.LblC14Flg.TabIndex = 291
        Me.LblC14Flg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CC1405a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(713, 576)
        Me.Controls.Add(Me.LblC14Flg)
        Me.Controls.Add(Me.BtnDel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LblC14Txt)
        Me.Controls.Add(Me.TxtQue)
        Me.Controls.Add(Me.TxtSeq)
        Me.Controls.Add(Me.TxtC14Qud)
        Me.Controls.Add(Me.TxtC14Ped)
        Me.Controls.Add(Me.LblDocu)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtC14Chq)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtC14BcoCta)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtC14Atraso)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC14FVcm)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtC14Div)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblVenNam)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblTrnNam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtFac)
        Me.Controls.Add(Me.LblTipDoc)
        Me.Controls.Add(Me.TxtC14FEmi)
        Me.Controls.Add(Me.TxtC14TRN)
        Me.Controls.Add(Me.TxtC14Ven)
        Me.Controls.Add(Me.TxtC14CLT)
        Me.Controls.Add(Me.TxtC14AGE)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblMonUS)
        Me.Controls.Add(Me.LblMonBs)
        Me.Controls.Add(Me.TxtC14SalD)
        Me.Controls.Add(Me.TxtC14IsrD)
        Me.Controls.Add(Me.TxtC14BaseD)
        Me.Controls.Add(Me.TxtC14DctD)
        Me.Controls.Add(Me.TxtC14BruD)
        Me.Controls.Add(Me.LblIdeR)
        Me.Controls.Add(Me.LblRojo)
        Me.Controls.Add(Me.BtnProximo)
        Me.Controls.Add(Me.BtnAnterior)
        Me.Controls.Add(Me.TxtC14Sal)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TxtC14Isr)
        Me.Controls.Add(Me.LblIVA)
        Me.Controls.Add(Me.TxtC14Base)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TxtC14Dct)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TxtC14Bru)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC1405a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC1405a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblMonUS As System.Windows.Forms.Label
    Friend WithEvents LblMonBs As System.Windows.Forms.Label
    Friend WithEvents TxtC14SalD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14IsrD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14BaseD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14DctD As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14BruD As System.Windows.Forms.TextBox
    Friend WithEvents LblIdeR As System.Windows.Forms.Label
    Friend WithEvents LblRojo As System.Windows.Forms.Label
    Friend WithEvents BtnProximo As System.Windows.Forms.Button
    Friend WithEvents BtnAnterior As System.Windows.Forms.Button
    Friend WithEvents TxtC14Sal As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Isr As System.Windows.Forms.TextBox
    Friend WithEvents LblIVA As System.Windows.Forms.Label
    Friend WithEvents TxtC14Base As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Dct As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Bru As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtQue As System.Windows.Forms.TextBox
    Friend WithEvents TxtSeq As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14Qud As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14Ped As System.Windows.Forms.TextBox
    Friend WithEvents LblDocu As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Chq As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtC14BcoCta As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Atraso As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC14FVcm As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtC14Div As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblVenNam As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblTrnNam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtFac As System.Windows.Forms.TextBox
    Friend WithEvents LblTipDoc As System.Windows.Forms.Label
    Friend WithEvents TxtC14FEmi As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14TRN As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14Ven As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14CLT As System.Windows.Forms.TextBox
    Friend WithEvents TxtC14AGE As System.Windows.Forms.TextBox
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblC14Txt As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents LblC14Flg As System.Windows.Forms.Label
End Class
