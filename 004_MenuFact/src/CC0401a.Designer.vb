<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0401a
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
        Me.TxtC04Di2 = New System.Windows.Forms.TextBox()
        Me.ComboC04Cnd = New System.Windows.Forms.ComboBox()
        Me.TxtC04Tip = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtC04CIA = New System.Windows.Forms.TextBox()
        Me.TxtC04Di1 = New System.Windows.Forms.TextBox()
        Me.TxtC04EDO = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LblC04EDO = New System.Windows.Forms.Label()
        Me.TxtC04ZOP = New System.Windows.Forms.TextBox()
        Me.TxtC04POB = New System.Windows.Forms.TextBox()
        Me.LblC04POB = New System.Windows.Forms.Label()
        Me.TxtC04TLF = New System.Windows.Forms.TextBox()
        Me.TxtC01NamL = New System.Windows.Forms.TextBox()
        Me.BoxC04Sit = New System.Windows.Forms.ComboBox()
        Me.TxtC04INC = New System.Windows.Forms.TextBox()
        Me.TxtC04COD = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC04Age = New System.Windows.Forms.TextBox()
        Me.TxtCiaNam = New System.Windows.Forms.TextBox()
        Me.TxtAgeNam = New System.Windows.Forms.TextBox()
        Me.TxtC04Pers = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC04Ldc = New System.Windows.Forms.TextBox()
        Me.LblC04Fel = New System.Windows.Forms.Label()
        Me.ComboC04Apr = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC04Zcb = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtC04Zcs = New System.Windows.Forms.TextBox()
        Me.TxtC04LprD = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtC04Lpr = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtC04Ret = New System.Windows.Forms.TextBox()
        Me.TxtTipNam = New System.Windows.Forms.TextBox()
        Me.ComboC04Cla = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'TxtC04Di2
        '
        Me.TxtC04Di2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Di2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Di2.Location = New System.Drawing.Point(470, 250)
        Me.TxtC04Di2.Name = "TxtC04Di2"
        Me.TxtC04Di2.Size = New System.Drawing.Size(384, 20)
        Me.TxtC04Di2.TabIndex = 12
        '
        'ComboC04Cnd
        '
        Me.ComboC04Cnd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboC04Cnd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC04Cnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC04Cnd.Items.AddRange(New Object() {"0: Sin Marca de Gerencia Credito", "1: Sin Uso", "9: Marca de Gerencia"})
        Me.ComboC04Cnd.Location = New System.Drawing.Point(77, 434)
        Me.ComboC04Cnd.Name = "ComboC04Cnd"
        Me.ComboC04Cnd.Size = New System.Drawing.Size(340, 24)
        Me.ComboC04Cnd.TabIndex = 26
        '
        'TxtC04Tip
        '
        Me.TxtC04Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Tip.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC04Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Tip.Location = New System.Drawing.Point(212, 406)
        Me.TxtC04Tip.Name = "TxtC04Tip"
        Me.TxtC04Tip.Size = New System.Drawing.Size(52, 20)
        Me.TxtC04Tip.TabIndex = 24
        Me.TxtC04Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(79, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 21)
        Me.Label6.TabIndex = 356
        Me.Label6.Text = "Persona Contacto :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(79, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 21)
        Me.Label4.TabIndex = 355
        Me.Label4.Text = "Compañia:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label17.Location = New System.Drawing.Point(73, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(780, 27)
        Me.Label17.TabIndex = 345
        Me.Label17.Text = "Dirección de Entrega de Productos"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(467, 300)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(80, 21)
        Me.Label13.TabIndex = 341
        Me.Label13.Text = "Ciudad :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(467, 275)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(94, 21)
        Me.Label10.TabIndex = 342
        Me.Label10.Text = "Zona Postal"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(74, 300)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(94, 21)
        Me.Label16.TabIndex = 340
        Me.Label16.Text = "Estado :"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04CIA
        '
        Me.TxtC04CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04CIA.Location = New System.Drawing.Point(212, 85)
        Me.TxtC04CIA.Name = "TxtC04CIA"
        Me.TxtC04CIA.ReadOnly = True
        Me.TxtC04CIA.Size = New System.Drawing.Size(52, 20)
        Me.TxtC04CIA.TabIndex = 354
        Me.TxtC04CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC04Di1
        '
        Me.TxtC04Di1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Di1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Di1.Location = New System.Drawing.Point(74, 250)
        Me.TxtC04Di1.Name = "TxtC04Di1"
        Me.TxtC04Di1.Size = New System.Drawing.Size(380, 20)
        Me.TxtC04Di1.TabIndex = 11
        '
        'TxtC04EDO
        '
        Me.TxtC04EDO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04EDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04EDO.Location = New System.Drawing.Point(184, 300)
        Me.TxtC04EDO.Name = "TxtC04EDO"
        Me.TxtC04EDO.Size = New System.Drawing.Size(32, 20)
        Me.TxtC04EDO.TabIndex = 15
        Me.TxtC04EDO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(74, 275)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(94, 21)
        Me.Label23.TabIndex = 349
        Me.Label23.Text = "Telefono: "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC04EDO
        '
        Me.LblC04EDO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC04EDO.BackColor = System.Drawing.SystemColors.Control
        Me.LblC04EDO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC04EDO.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC04EDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC04EDO.ForeColor = System.Drawing.Color.Navy
        Me.LblC04EDO.Location = New System.Drawing.Point(222, 300)
        Me.LblC04EDO.Name = "LblC04EDO"
        Me.LblC04EDO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC04EDO.Size = New System.Drawing.Size(232, 20)
        Me.LblC04EDO.TabIndex = 351
        Me.LblC04EDO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04ZOP
        '
        Me.TxtC04ZOP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04ZOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04ZOP.Location = New System.Drawing.Point(593, 275)
        Me.TxtC04ZOP.Name = "TxtC04ZOP"
        Me.TxtC04ZOP.Size = New System.Drawing.Size(258, 20)
        Me.TxtC04ZOP.TabIndex = 14
        Me.TxtC04ZOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC04POB
        '
        Me.TxtC04POB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04POB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04POB.Location = New System.Drawing.Point(553, 300)
        Me.TxtC04POB.Name = "TxtC04POB"
        Me.TxtC04POB.Size = New System.Drawing.Size(32, 20)
        Me.TxtC04POB.TabIndex = 16
        Me.TxtC04POB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC04POB
        '
        Me.LblC04POB.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC04POB.BackColor = System.Drawing.SystemColors.Control
        Me.LblC04POB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC04POB.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC04POB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC04POB.ForeColor = System.Drawing.Color.Navy
        Me.LblC04POB.Location = New System.Drawing.Point(593, 300)
        Me.LblC04POB.Name = "LblC04POB"
        Me.LblC04POB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC04POB.Size = New System.Drawing.Size(258, 20)
        Me.LblC04POB.TabIndex = 352
        Me.LblC04POB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04TLF
        '
        Me.TxtC04TLF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04TLF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04TLF.Location = New System.Drawing.Point(184, 275)
        Me.TxtC04TLF.Name = "TxtC04TLF"
        Me.TxtC04TLF.Size = New System.Drawing.Size(270, 20)
        Me.TxtC04TLF.TabIndex = 13
        '
        'TxtC01NamL
        '
        Me.TxtC01NamL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01NamL.BackColor = System.Drawing.SystemColors.Control
        Me.TxtC01NamL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01NamL.Location = New System.Drawing.Point(320, 60)
        Me.TxtC01NamL.Name = "TxtC01NamL"
        Me.TxtC01NamL.ReadOnly = True
        Me.TxtC01NamL.Size = New System.Drawing.Size(377, 22)
        Me.TxtC01NamL.TabIndex = 317
        '
        'BoxC04Sit
        '
        Me.BoxC04Sit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BoxC04Sit.BackColor = System.Drawing.Color.Maroon
        Me.BoxC04Sit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxC04Sit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BoxC04Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxC04Sit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BoxC04Sit.Items.AddRange(New Object() {"A: Activo", "R: Retirado", "I: Inactivo"})
        Me.BoxC04Sit.Location = New System.Drawing.Point(703, 134)
        Me.BoxC04Sit.Name = "BoxC04Sit"
        Me.BoxC04Sit.Size = New System.Drawing.Size(148, 24)
        Me.BoxC04Sit.TabIndex = 3
        '
        'TxtC04INC
        '
        Me.TxtC04INC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04INC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04INC.Location = New System.Drawing.Point(703, 85)
        Me.TxtC04INC.Name = "TxtC04INC"
        Me.TxtC04INC.ReadOnly = True
        Me.TxtC04INC.Size = New System.Drawing.Size(148, 20)
        Me.TxtC04INC.TabIndex = 343
        Me.TxtC04INC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC04COD
        '
        Me.TxtC04COD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04COD.BackColor = System.Drawing.SystemColors.Control
        Me.TxtC04COD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04COD.Location = New System.Drawing.Point(212, 60)
        Me.TxtC04COD.Name = "TxtC04COD"
        Me.TxtC04COD.ReadOnly = True
        Me.TxtC04COD.Size = New System.Drawing.Size(102, 20)
        Me.TxtC04COD.TabIndex = 339
        Me.TxtC04COD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(79, 60)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(127, 21)
        Me.Label27.TabIndex = 347
        Me.Label27.Text = "Código Interno:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label5.Location = New System.Drawing.Point(73, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(781, 24)
        Me.Label5.TabIndex = 346
        Me.Label5.Text = "Ficha del  Cliente - Datos para Aprobacion de Credito"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label28.Location = New System.Drawing.Point(73, 335)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(780, 24)
        Me.Label28.TabIndex = 344
        Me.Label28.Text = "Datos  Opcionales"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(525, 476)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(88, 69)
        Me.BtnValidar.TabIndex = 31
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(766, 477)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(88, 69)
        Me.BtnSalir.TabIndex = 36
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnGrabar.BackgroundImage = Global.MenuFact.My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnGrabar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGrabar.Location = New System.Drawing.Point(648, 477)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGrabar.Size = New System.Drawing.Size(88, 69)
        Me.BtnGrabar.TabIndex = 32
        Me.BtnGrabar.Text = "&Grabar"
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(79, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(127, 21)
        Me.Label11.TabIndex = 365
        Me.Label11.Text = "Agencia:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Age
        '
        Me.TxtC04Age.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Age.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Age.Location = New System.Drawing.Point(212, 110)
        Me.TxtC04Age.Name = "TxtC04Age"
        Me.TxtC04Age.ReadOnly = True
        Me.TxtC04Age.Size = New System.Drawing.Size(52, 20)
        Me.TxtC04Age.TabIndex = 355
        Me.TxtC04Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCiaNam
        '
        Me.TxtCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCiaNam.BackColor = System.Drawing.SystemColors.Control
        Me.TxtCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCiaNam.Location = New System.Drawing.Point(320, 85)
        Me.TxtCiaNam.Name = "TxtCiaNam"
        Me.TxtCiaNam.ReadOnly = True
        Me.TxtCiaNam.Size = New System.Drawing.Size(377, 22)
        Me.TxtCiaNam.TabIndex = 367
        '
        'TxtAgeNam
        '
        Me.TxtAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtAgeNam.BackColor = System.Drawing.SystemColors.Control
        Me.TxtAgeNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNam.Location = New System.Drawing.Point(320, 110)
        Me.TxtAgeNam.Name = "TxtAgeNam"
        Me.TxtAgeNam.ReadOnly = True
        Me.TxtAgeNam.Size = New System.Drawing.Size(377, 22)
        Me.TxtAgeNam.TabIndex = 368
        '
        'TxtC04Pers
        '
        Me.TxtC04Pers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Pers.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC04Pers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Pers.Location = New System.Drawing.Point(212, 135)
        Me.TxtC04Pers.Name = "TxtC04Pers"
        Me.TxtC04Pers.Size = New System.Drawing.Size(485, 22)
        Me.TxtC04Pers.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(79, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 21)
        Me.Label3.TabIndex = 370
        Me.Label3.Text = "Limite de Credito :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Ldc
        '
        Me.TxtC04Ldc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Ldc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Ldc.Location = New System.Drawing.Point(212, 160)
        Me.TxtC04Ldc.Name = "TxtC04Ldc"
        Me.TxtC04Ldc.Size = New System.Drawing.Size(102, 20)
        Me.TxtC04Ldc.TabIndex = 5
        Me.TxtC04Ldc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC04Fel
        '
        Me.LblC04Fel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC04Fel.AutoSize = True
        Me.LblC04Fel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblC04Fel.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC04Fel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC04Fel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC04Fel.Location = New System.Drawing.Point(320, 161)
        Me.LblC04Fel.Name = "LblC04Fel"
        Me.LblC04Fel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC04Fel.Size = New System.Drawing.Size(97, 16)
        Me.LblC04Fel.TabIndex = 372
        Me.LblC04Fel.Text = "Fecha Mod.: "
        Me.LblC04Fel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboC04Apr
        '
        Me.ComboC04Apr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboC04Apr.BackColor = System.Drawing.Color.Teal
        Me.ComboC04Apr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC04Apr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboC04Apr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC04Apr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ComboC04Apr.Items.AddRange(New Object() {"0: Solo venta de Contado", "1: Credito Incondicional (cuidado)", "2: Credito Normal (limite y sit.)", "3: Credito (Requiere Autorizacion)", "4: Rechazado (Favor Avisar a Cobranza)", "9: Rechazo Incondicional (Ni de contado)"})
        Me.ComboC04Apr.Location = New System.Drawing.Point(564, 160)
        Me.ComboC04Apr.Name = "ComboC04Apr"
        Me.ComboC04Apr.Size = New System.Drawing.Size(287, 24)
        Me.ComboC04Apr.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(79, 373)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 21)
        Me.Label1.TabIndex = 374
        Me.Label1.Text = "Zona de Cobro :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Zcb
        '
        Me.TxtC04Zcb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Zcb.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC04Zcb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Zcb.Location = New System.Drawing.Point(212, 374)
        Me.TxtC04Zcb.Name = "TxtC04Zcb"
        Me.TxtC04Zcb.Size = New System.Drawing.Size(52, 20)
        Me.TxtC04Zcb.TabIndex = 21
        Me.TxtC04Zcb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(320, 378)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(215, 16)
        Me.Label8.TabIndex = 376
        Me.Label8.Text = "Secuencia dentro de la Zona: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Zcs
        '
        Me.TxtC04Zcs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Zcs.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC04Zcs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Zcs.Location = New System.Drawing.Point(541, 378)
        Me.TxtC04Zcs.Name = "TxtC04Zcs"
        Me.TxtC04Zcs.Size = New System.Drawing.Size(49, 20)
        Me.TxtC04Zcs.TabIndex = 22
        Me.TxtC04Zcs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC04LprD
        '
        Me.TxtC04LprD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04LprD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04LprD.Location = New System.Drawing.Point(703, 185)
        Me.TxtC04LprD.Name = "TxtC04LprD"
        Me.TxtC04LprD.Size = New System.Drawing.Size(20, 20)
        Me.TxtC04LprD.TabIndex = 8
        Me.TxtC04LprD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(320, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(377, 16)
        Me.Label12.TabIndex = 380
        Me.Label12.Text = "Nivel de Descuento para Clientes Especiales (0 al 9):"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Lpr
        '
        Me.TxtC04Lpr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Lpr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Lpr.Location = New System.Drawing.Point(212, 185)
        Me.TxtC04Lpr.Name = "TxtC04Lpr"
        Me.TxtC04Lpr.Size = New System.Drawing.Size(52, 20)
        Me.TxtC04Lpr.TabIndex = 7
        Me.TxtC04Lpr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(79, 185)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(127, 21)
        Me.Label14.TabIndex = 378
        Me.Label14.Text = "Lista de Precio :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(79, 405)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 21)
        Me.Label15.TabIndex = 382
        Me.Label15.Text = "Tipo de Cliente :"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC04Ret
        '
        Me.TxtC04Ret.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC04Ret.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC04Ret.Location = New System.Drawing.Point(703, 110)
        Me.TxtC04Ret.Name = "TxtC04Ret"
        Me.TxtC04Ret.ReadOnly = True
        Me.TxtC04Ret.Size = New System.Drawing.Size(148, 20)
        Me.TxtC04Ret.TabIndex = 383
        Me.TxtC04Ret.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTipNam
        '
        Me.TxtTipNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTipNam.BackColor = System.Drawing.SystemColors.Control
        Me.TxtTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTipNam.Location = New System.Drawing.Point(320, 406)
        Me.TxtTipNam.Name = "TxtTipNam"
        Me.TxtTipNam.ReadOnly = True
        Me.TxtTipNam.Size = New System.Drawing.Size(377, 22)
        Me.TxtTipNam.TabIndex = 384
        '
        'ComboC04Cla
        '
        Me.ComboC04Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboC04Cla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC04Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC04Cla.Items.AddRange(New Object() {"0: Cliente Normal", "1: Cadena Master", "2: Cadena Dependiente", "4: Gobierno / Estado", "7: Empleado (Normal)", "8: Empleado (Directivo)"})
        Me.ComboC04Cla.Location = New System.Drawing.Point(525, 434)
        Me.ComboC04Cla.Name = "ComboC04Cla"
        Me.ComboC04Cla.Size = New System.Drawing.Size(329, 24)
        Me.ComboC04Cla.TabIndex = 27
        '
        'CC0401a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(924, 582)
        Me.Controls.Add(Me.ComboC04Cla)
        Me.Controls.Add(Me.TxtTipNam)
        Me.Controls.Add(Me.TxtC04Ret)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtC04LprD)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtC04Lpr)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtC04Zcs)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtC04Zcb)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboC04Apr)
        Me.Controls.Add(Me.LblC04Fel)
        Me.Controls.Add(Me.TxtC04Ldc)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC04Pers)
        Me.Controls.Add(Me.TxtAgeNam)
        Me.Controls.Add(Me.TxtCiaNam)
        Me.Controls.Add(Me.TxtC04Age)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC04Di2)
        Me.Controls.Add(Me.ComboC04Cnd)
        Me.Controls.Add(Me.TxtC04Tip)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtC04CIA)
        Me.Controls.Add(Me.TxtC04Di1)
        Me.Controls.Add(Me.TxtC04EDO)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.LblC04EDO)
        Me.Controls.Add(Me.TxtC04ZOP)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.TxtC04POB)
        Me.Controls.Add(Me.LblC04POB)
        Me.Controls.Add(Me.TxtC04TLF)
        Me.Controls.Add(Me.TxtC01NamL)
        Me.Controls.Add(Me.BoxC04Sit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.TxtC04INC)
        Me.Controls.Add(Me.TxtC04COD)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label28)
        Me.Name = "CC0401a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0401a - (Sagu)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtC04Di2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboC04Cnd As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC04Tip As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtC04CIA As System.Windows.Forms.TextBox
    Friend WithEvents TxtC04Di1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC04EDO As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents LblC04EDO As System.Windows.Forms.Label
    Friend WithEvents TxtC04ZOP As System.Windows.Forms.TextBox
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents TxtC04POB As System.Windows.Forms.TextBox
    Public WithEvents LblC04POB As System.Windows.Forms.Label
    Friend WithEvents TxtC04TLF As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NamL As System.Windows.Forms.TextBox
    Friend WithEvents BoxC04Sit As System.Windows.Forms.ComboBox
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents TxtC04INC As System.Windows.Forms.TextBox
    Friend WithEvents TxtC04COD As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Age As System.Windows.Forms.TextBox
    Friend WithEvents TxtCiaNam As System.Windows.Forms.TextBox
    Friend WithEvents TxtAgeNam As System.Windows.Forms.TextBox
    Friend WithEvents TxtC04Pers As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Ldc As System.Windows.Forms.TextBox
    Public WithEvents LblC04Fel As System.Windows.Forms.Label
    Friend WithEvents ComboC04Apr As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Zcb As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Zcs As System.Windows.Forms.TextBox
    Friend WithEvents TxtC04LprD As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Lpr As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtC04Ret As System.Windows.Forms.TextBox
    Friend WithEvents TxtTipNam As System.Windows.Forms.TextBox
    Friend WithEvents ComboC04Cla As System.Windows.Forms.ComboBox
End Class
