<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0301a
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
        Me.TxtC03Nom = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnAddMod = New System.Windows.Forms.Button()
        Me.ComboC03Sal = New System.Windows.Forms.ComboBox()
        Me.ComboC03Prp = New System.Windows.Forms.ComboBox()
        Me.ComboC03Sig = New System.Windows.Forms.ComboBox()
        Me.ComboC03Sub = New System.Windows.Forms.ComboBox()
        Me.ComboC03Ordt = New System.Windows.Forms.ComboBox()
        Me.ComboC03CdC = New System.Windows.Forms.ComboBox()
        Me.ComboC03Ban = New System.Windows.Forms.ComboBox()
        Me.ComboC03DoH = New System.Windows.Forms.ComboBox()
        Me.ComboC03Tip = New System.Windows.Forms.ComboBox()
        Me.ComboC03Aux = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblC03CtaE = New System.Windows.Forms.Label()
        Me.RadioTitulo = New System.Windows.Forms.RadioButton()
        Me.RadioCuenta = New System.Windows.Forms.RadioButton()
        Me.PanelTit = New System.Windows.Forms.Panel()
        Me.LblC03Sub = New System.Windows.Forms.Label()
        Me.LblC03Sig = New System.Windows.Forms.Label()
        Me.LblC03Prp = New System.Windows.Forms.Label()
        Me.LblC03Sal = New System.Windows.Forms.Label()
        Me.LblC03Ordt = New System.Windows.Forms.Label()
        Me.PanelCta = New System.Windows.Forms.Panel()
        Me.LblC03Doc = New System.Windows.Forms.Label()
        Me.ComboC03Doc = New System.Windows.Forms.ComboBox()
        Me.LblC03Niv = New System.Windows.Forms.Label()
        Me.ComboC03Niv = New System.Windows.Forms.ComboBox()
        Me.LblC03Nip = New System.Windows.Forms.Label()
        Me.ComboC03Nip = New System.Windows.Forms.ComboBox()
        Me.LblC03Tip = New System.Windows.Forms.Label()
        Me.LblC03DoH = New System.Windows.Forms.Label()
        Me.LblC03Ban = New System.Windows.Forms.Label()
        Me.LblC03Aux = New System.Windows.Forms.Label()
        Me.LblC03CdC = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.LblAsociados11 = New System.Windows.Forms.Label()
        Me.PanelTit.SuspendLayout()
        Me.PanelCta.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtC03Nom
        '
        Me.TxtC03Nom.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC03Nom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC03Nom.Location = New System.Drawing.Point(350, 90)
        Me.TxtC03Nom.MaxLength = 40
        Me.TxtC03Nom.Name = "TxtC03Nom"
        Me.TxtC03Nom.Size = New System.Drawing.Size(408, 22)
        Me.TxtC03Nom.TabIndex = 1
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.OliveDrab
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblTit.Location = New System.Drawing.Point(49, 44)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(709, 25)
        Me.LblTit.TabIndex = 221
        Me.LblTit.Text = "Mantenimiento de:  Codigo Contable"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnValidar.Location = New System.Drawing.Point(49, 424)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(80, 60)
        Me.BtnValidar.TabIndex = 21
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(49, 494)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 60)
        Me.BtnSalir.TabIndex = 25
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(49, 278)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(80, 60)
        Me.BtnEliminar.TabIndex = 23
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnAddMod
        '
        Me.BtnAddMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAddMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAddMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAddMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAddMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAddMod.Location = New System.Drawing.Point(49, 352)
        Me.BtnAddMod.Name = "BtnAddMod"
        Me.BtnAddMod.Size = New System.Drawing.Size(80, 60)
        Me.BtnAddMod.TabIndex = 22
        Me.BtnAddMod.UseVisualStyleBackColor = False
        '
        'ComboC03Sal
        '
        Me.ComboC03Sal.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Sal.FormattingEnabled = True
        Me.ComboC03Sal.Items.AddRange(New Object() {"S:  SI    arrastra el Saldo del Ejercicio Anterior", "N: NO arrastra el Saldo del Ejercicio Anterior"})
        Me.ComboC03Sal.Location = New System.Drawing.Point(60, 10)
        Me.ComboC03Sal.Name = "ComboC03Sal"
        Me.ComboC03Sal.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Sal.TabIndex = 4
        '
        'ComboC03Prp
        '
        Me.ComboC03Prp.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Prp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Prp.FormattingEnabled = True
        Me.ComboC03Prp.Items.AddRange(New Object() {"S:  SI    Lleva Control Presupuestario", "N: NO Lleva Control Presupuestario"})
        Me.ComboC03Prp.Location = New System.Drawing.Point(60, 40)
        Me.ComboC03Prp.Name = "ComboC03Prp"
        Me.ComboC03Prp.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Prp.TabIndex = 5
        '
        'ComboC03Sig
        '
        Me.ComboC03Sig.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Sig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Sig.FormattingEnabled = True
        Me.ComboC03Sig.Items.AddRange(New Object() {"P: Signo Positivo (Signo Natural de la Cta.)", "N: Signo Negativo"})
        Me.ComboC03Sig.Location = New System.Drawing.Point(60, 70)
        Me.ComboC03Sig.Name = "ComboC03Sig"
        Me.ComboC03Sig.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Sig.TabIndex = 6
        '
        'ComboC03Sub
        '
        Me.ComboC03Sub.AutoCompleteCustomSource.AddRange(New String() {"00: No Pertenece a Sub-Cuenta Comun"})
        Me.ComboC03Sub.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Sub.FormattingEnabled = True
        Me.ComboC03Sub.Items.AddRange(New Object() {"00: No Lleva Sub-Cuenta Comun"})
        Me.ComboC03Sub.Location = New System.Drawing.Point(60, 100)
        Me.ComboC03Sub.Name = "ComboC03Sub"
        Me.ComboC03Sub.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Sub.TabIndex = 7
        '
        'ComboC03Ordt
        '
        Me.ComboC03Ordt.AutoCompleteCustomSource.AddRange(New String() {"   : No Va para el Estado de Resultado", "1 : Orden del estado de Resultado "})
        Me.ComboC03Ordt.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Ordt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Ordt.FormattingEnabled = True
        Me.ComboC03Ordt.Items.AddRange(New Object() {"  : No Va al Balance de Estado de Resultado", "1: Ingresos", "2: Costos", "3: Gastos", "5: Otros Ingresos", "6: Otros Egresos"})
        Me.ComboC03Ordt.Location = New System.Drawing.Point(60, 130)
        Me.ComboC03Ordt.Name = "ComboC03Ordt"
        Me.ComboC03Ordt.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Ordt.TabIndex = 11
        '
        'ComboC03CdC
        '
        Me.ComboC03CdC.AutoCompleteCustomSource.AddRange(New String() {"   : No Requiere Centro de Costo"})
        Me.ComboC03CdC.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03CdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03CdC.FormattingEnabled = True
        Me.ComboC03CdC.Items.AddRange(New Object() {"  : No Requiere Centro de Costo"})
        Me.ComboC03CdC.Location = New System.Drawing.Point(60, 10)
        Me.ComboC03CdC.Name = "ComboC03CdC"
        Me.ComboC03CdC.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03CdC.TabIndex = 12
        '
        'ComboC03Ban
        '
        Me.ComboC03Ban.AutoCompleteCustomSource.AddRange(New String() {"0: No Requiere Conciliacion", "1: Requiere Conciliacion Bancaria"})
        Me.ComboC03Ban.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Ban.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Ban.FormattingEnabled = True
        Me.ComboC03Ban.Items.AddRange(New Object() {"0: No Requiere Conciliacion", "1: Requiere Conciliacion Bancaria", "2: Requiere Conciliacion Interna"})
        Me.ComboC03Ban.Location = New System.Drawing.Point(60, 130)
        Me.ComboC03Ban.Name = "ComboC03Ban"
        Me.ComboC03Ban.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Ban.TabIndex = 15
        '
        'ComboC03DoH
        '
        Me.ComboC03DoH.AutoCompleteCustomSource.AddRange(New String() {"0: No Requiere Conciliacion", "1: Requiere Conciliacion Bancaria"})
        Me.ComboC03DoH.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03DoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03DoH.FormattingEnabled = True
        Me.ComboC03DoH.Items.AddRange(New Object() {"   : El Mov. Puede ser al DEBE o al Haber", "D: El Movimiento SOLO puede ser al DEBE", "H: El Movimiento SOLO puede ser al HABER"})
        Me.ComboC03DoH.Location = New System.Drawing.Point(60, 160)
        Me.ComboC03DoH.Name = "ComboC03DoH"
        Me.ComboC03DoH.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03DoH.TabIndex = 17
        '
        'ComboC03Tip
        '
        Me.ComboC03Tip.AutoCompleteCustomSource.AddRange(New String() {"00: Acepta Todo TIPO de Comprobante"})
        Me.ComboC03Tip.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Tip.FormattingEnabled = True
        Me.ComboC03Tip.Items.AddRange(New Object() {"00: Acepta TODOS los Tipos de Comprobante"})
        Me.ComboC03Tip.Location = New System.Drawing.Point(60, 220)
        Me.ComboC03Tip.Name = "ComboC03Tip"
        Me.ComboC03Tip.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Tip.TabIndex = 18
        '
        'ComboC03Aux
        '
        Me.ComboC03Aux.AutoCompleteCustomSource.AddRange(New String() {"00: Acepta Todo TIPO de Comprobante"})
        Me.ComboC03Aux.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Aux.FormattingEnabled = True
        Me.ComboC03Aux.Items.AddRange(New Object() {"00: No Requiere Auxiliar"})
        Me.ComboC03Aux.Location = New System.Drawing.Point(60, 40)
        Me.ComboC03Aux.Name = "ComboC03Aux"
        Me.ComboC03Aux.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Aux.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.OliveDrab
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(65, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(108, 25)
        Me.Label3.TabIndex = 252
        Me.Label3.Text = "2.Cuenta : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC03CtaE
        '
        Me.LblC03CtaE.BackColor = System.Drawing.Color.OliveDrab
        Me.LblC03CtaE.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03CtaE.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03CtaE.Location = New System.Drawing.Point(180, 89)
        Me.LblC03CtaE.Name = "LblC03CtaE"
        Me.LblC03CtaE.Size = New System.Drawing.Size(160, 25)
        Me.LblC03CtaE.TabIndex = 253
        Me.LblC03CtaE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioTitulo
        '
        Me.RadioTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RadioTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioTitulo.Location = New System.Drawing.Point(180, 130)
        Me.RadioTitulo.Name = "RadioTitulo"
        Me.RadioTitulo.Size = New System.Drawing.Size(160, 24)
        Me.RadioTitulo.TabIndex = 254
        Me.RadioTitulo.TabStop = True
        Me.RadioTitulo.Text = "Es un TITULO"
        Me.RadioTitulo.UseVisualStyleBackColor = False
        '
        'RadioCuenta
        '
        Me.RadioCuenta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.RadioCuenta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioCuenta.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RadioCuenta.Location = New System.Drawing.Point(180, 155)
        Me.RadioCuenta.Name = "RadioCuenta"
        Me.RadioCuenta.Size = New System.Drawing.Size(160, 24)
        Me.RadioCuenta.TabIndex = 255
        Me.RadioCuenta.TabStop = True
        Me.RadioCuenta.Text = "Es una CUENTA"
        Me.RadioCuenta.UseVisualStyleBackColor = False
        '
        'PanelTit
        '
        Me.PanelTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelTit.Controls.Add(Me.LblC03Sub)
        Me.PanelTit.Controls.Add(Me.ComboC03Sub)
        Me.PanelTit.Controls.Add(Me.LblC03Sig)
        Me.PanelTit.Controls.Add(Me.LblC03Prp)
        Me.PanelTit.Controls.Add(Me.LblC03Sal)
        Me.PanelTit.Controls.Add(Me.ComboC03Sal)
        Me.PanelTit.Controls.Add(Me.ComboC03Prp)
        Me.PanelTit.Controls.Add(Me.ComboC03Sig)
        Me.PanelTit.Controls.Add(Me.ComboC03Ordt)
        Me.PanelTit.Controls.Add(Me.LblC03Ordt)
        Me.PanelTit.Location = New System.Drawing.Point(350, 128)
        Me.PanelTit.Name = "PanelTit"
        Me.PanelTit.Size = New System.Drawing.Size(408, 165)
        Me.PanelTit.TabIndex = 256
        '
        'LblC03Sub
        '
        Me.LblC03Sub.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Sub.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Sub.Location = New System.Drawing.Point(16, 100)
        Me.LblC03Sub.Name = "LblC03Sub"
        Me.LblC03Sub.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Sub.TabIndex = 262
        Me.LblC03Sub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Sig
        '
        Me.LblC03Sig.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Sig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Sig.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Sig.Location = New System.Drawing.Point(16, 70)
        Me.LblC03Sig.Name = "LblC03Sig"
        Me.LblC03Sig.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Sig.TabIndex = 261
        Me.LblC03Sig.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Prp
        '
        Me.LblC03Prp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Prp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Prp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Prp.Location = New System.Drawing.Point(16, 40)
        Me.LblC03Prp.Name = "LblC03Prp"
        Me.LblC03Prp.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Prp.TabIndex = 260
        Me.LblC03Prp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Sal
        '
        Me.LblC03Sal.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Sal.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Sal.Location = New System.Drawing.Point(16, 10)
        Me.LblC03Sal.Name = "LblC03Sal"
        Me.LblC03Sal.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Sal.TabIndex = 259
        Me.LblC03Sal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Ordt
        '
        Me.LblC03Ordt.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Ordt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Ordt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Ordt.Location = New System.Drawing.Point(16, 130)
        Me.LblC03Ordt.Name = "LblC03Ordt"
        Me.LblC03Ordt.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Ordt.TabIndex = 260
        Me.LblC03Ordt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelCta
        '
        Me.PanelCta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PanelCta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCta.Controls.Add(Me.LblC03Doc)
        Me.PanelCta.Controls.Add(Me.ComboC03Doc)
        Me.PanelCta.Controls.Add(Me.LblC03Niv)
        Me.PanelCta.Controls.Add(Me.ComboC03Niv)
        Me.PanelCta.Controls.Add(Me.LblC03Nip)
        Me.PanelCta.Controls.Add(Me.ComboC03Nip)
        Me.PanelCta.Controls.Add(Me.LblC03Tip)
        Me.PanelCta.Controls.Add(Me.LblC03DoH)
        Me.PanelCta.Controls.Add(Me.LblC03Ban)
        Me.PanelCta.Controls.Add(Me.LblC03Aux)
        Me.PanelCta.Controls.Add(Me.LblC03CdC)
        Me.PanelCta.Controls.Add(Me.ComboC03CdC)
        Me.PanelCta.Controls.Add(Me.ComboC03Ban)
        Me.PanelCta.Controls.Add(Me.ComboC03DoH)
        Me.PanelCta.Controls.Add(Me.ComboC03Tip)
        Me.PanelCta.Controls.Add(Me.ComboC03Aux)
        Me.PanelCta.Location = New System.Drawing.Point(350, 298)
        Me.PanelCta.Name = "PanelCta"
        Me.PanelCta.Size = New System.Drawing.Size(408, 259)
        Me.PanelCta.TabIndex = 257
        '
        'LblC03Doc
        '
        Me.LblC03Doc.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Doc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Doc.Location = New System.Drawing.Point(16, 190)
        Me.LblC03Doc.Name = "LblC03Doc"
        Me.LblC03Doc.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Doc.TabIndex = 271
        Me.LblC03Doc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboC03Doc
        '
        Me.ComboC03Doc.AutoCompleteCustomSource.AddRange(New String() {"00: Acepta Todo TIPO de Comprobante"})
        Me.ComboC03Doc.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Doc.FormattingEnabled = True
        Me.ComboC03Doc.Items.AddRange(New Object() {"N: NO es obligatorio el Numero de Referencia", "S: SI    es obligatorio el Numero de referencia"})
        Me.ComboC03Doc.Location = New System.Drawing.Point(60, 190)
        Me.ComboC03Doc.Name = "ComboC03Doc"
        Me.ComboC03Doc.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Doc.TabIndex = 270
        '
        'LblC03Niv
        '
        Me.LblC03Niv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Niv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Niv.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Niv.Location = New System.Drawing.Point(16, 100)
        Me.LblC03Niv.Name = "LblC03Niv"
        Me.LblC03Niv.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Niv.TabIndex = 269
        Me.LblC03Niv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboC03Niv
        '
        Me.ComboC03Niv.AutoCompleteCustomSource.AddRange(New String() {"00: Acepta Todo TIPO de Comprobante"})
        Me.ComboC03Niv.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Niv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Niv.FormattingEnabled = True
        Me.ComboC03Niv.Items.AddRange(New Object() {"0: Nivel de Seguridad Superior", "1: Nivel de Seguridad", "2: Nivel de Seguridad ", "3: Nivel de Seguridad ", "4: Nivel de Seguridad ", "5: Nivel de Seguridad ", "6: Nivel de Seguridad ", "7: Nivel de Seguridad", "8: Nivel de Seguridad", "9: Nivel de Seguridad Inferior "})
        Me.ComboC03Niv.Location = New System.Drawing.Point(60, 100)
        Me.ComboC03Niv.Name = "ComboC03Niv"
        Me.ComboC03Niv.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Niv.TabIndex = 268
        '
        'LblC03Nip
        '
        Me.LblC03Nip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Nip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Nip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Nip.Location = New System.Drawing.Point(16, 70)
        Me.LblC03Nip.Name = "LblC03Nip"
        Me.LblC03Nip.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Nip.TabIndex = 267
        Me.LblC03Nip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboC03Nip
        '
        Me.ComboC03Nip.AutoCompleteCustomSource.AddRange(New String() {"00: Acepta Todo TIPO de Comprobante"})
        Me.ComboC03Nip.BackColor = System.Drawing.SystemColors.Info
        Me.ComboC03Nip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboC03Nip.FormattingEnabled = True
        Me.ComboC03Nip.Items.AddRange(New Object() {" : Acepta Asientos Manuales y Automaticos", "N:NO Acepta Asientos Manuales"})
        Me.ComboC03Nip.Location = New System.Drawing.Point(60, 70)
        Me.ComboC03Nip.Name = "ComboC03Nip"
        Me.ComboC03Nip.Size = New System.Drawing.Size(328, 24)
        Me.ComboC03Nip.TabIndex = 266
        '
        'LblC03Tip
        '
        Me.LblC03Tip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Tip.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Tip.Location = New System.Drawing.Point(16, 220)
        Me.LblC03Tip.Name = "LblC03Tip"
        Me.LblC03Tip.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Tip.TabIndex = 265
        Me.LblC03Tip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03DoH
        '
        Me.LblC03DoH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03DoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03DoH.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03DoH.Location = New System.Drawing.Point(16, 160)
        Me.LblC03DoH.Name = "LblC03DoH"
        Me.LblC03DoH.Size = New System.Drawing.Size(33, 24)
        Me.LblC03DoH.TabIndex = 264
        Me.LblC03DoH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Ban
        '
        Me.LblC03Ban.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Ban.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Ban.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Ban.Location = New System.Drawing.Point(16, 130)
        Me.LblC03Ban.Name = "LblC03Ban"
        Me.LblC03Ban.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Ban.TabIndex = 263
        Me.LblC03Ban.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03Aux
        '
        Me.LblC03Aux.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03Aux.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03Aux.Location = New System.Drawing.Point(16, 40)
        Me.LblC03Aux.Name = "LblC03Aux"
        Me.LblC03Aux.Size = New System.Drawing.Size(33, 24)
        Me.LblC03Aux.TabIndex = 262
        Me.LblC03Aux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC03CdC
        '
        Me.LblC03CdC.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblC03CdC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC03CdC.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblC03CdC.Location = New System.Drawing.Point(16, 10)
        Me.LblC03CdC.Name = "LblC03CdC"
        Me.LblC03CdC.Size = New System.Drawing.Size(33, 24)
        Me.LblC03CdC.TabIndex = 261
        Me.LblC03CdC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.OliveDrab
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMsg.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LblMsg.Location = New System.Drawing.Point(49, 562)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(709, 20)
        Me.LblMsg.TabIndex = 259
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAsociados11
        '
        Me.LblAsociados11.BackColor = System.Drawing.Color.OliveDrab
        Me.LblAsociados11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAsociados11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAsociados11.Location = New System.Drawing.Point(177, 295)
        Me.LblAsociados11.Name = "LblAsociados11"
        Me.LblAsociados11.Size = New System.Drawing.Size(160, 25)
        Me.LblAsociados11.TabIndex = 260
        Me.LblAsociados11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0301a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(796, 596)
        Me.Controls.Add(Me.LblAsociados11)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.PanelCta)
        Me.Controls.Add(Me.PanelTit)
        Me.Controls.Add(Me.RadioCuenta)
        Me.Controls.Add(Me.RadioTitulo)
        Me.Controls.Add(Me.LblC03CtaE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnAddMod)
        Me.Controls.Add(Me.TxtC03Nom)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0301a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0301a (Sagu - Contabilidad General )"
        Me.PanelTit.ResumeLayout(False)
        Me.PanelCta.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboC03Top As System.Windows.Forms.ComboBox
    Friend WithEvents TxtC03Nom As System.Windows.Forms.TextBox
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnAddMod As System.Windows.Forms.Button
    Friend WithEvents TxtC03Flg As System.Windows.Forms.TextBox
    Friend WithEvents ComboC03Sal As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Prp As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Sig As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Sub As System.Windows.Forms.ComboBox
    Friend WithEvents LblC03Prp As System.Windows.Forms.Label
    Friend WithEvents ComboC03Ordt As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03CdC As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Ban As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03DoH As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Tip As System.Windows.Forms.ComboBox
    Friend WithEvents ComboC03Aux As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblC03CtaE As System.Windows.Forms.Label
    Friend WithEvents RadioTitulo As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCuenta As System.Windows.Forms.RadioButton
    Friend WithEvents PanelTit As System.Windows.Forms.Panel
    Friend WithEvents LblC03Sal As System.Windows.Forms.Label
    Friend WithEvents LblC03Sig As System.Windows.Forms.Label
    Friend WithEvents PanelCta As System.Windows.Forms.Panel
    Friend WithEvents LblC03Sub As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents LblC03Tip As System.Windows.Forms.Label
    Friend WithEvents LblC03DoH As System.Windows.Forms.Label
    Friend WithEvents LblC03Ban As System.Windows.Forms.Label
    Friend WithEvents LblC03Aux As System.Windows.Forms.Label
    Friend WithEvents LblC03CdC As System.Windows.Forms.Label
    Friend WithEvents LblC03Ordt As System.Windows.Forms.Label
    Friend WithEvents LblC03Nip As System.Windows.Forms.Label
    Friend WithEvents ComboC03Nip As System.Windows.Forms.ComboBox
    Friend WithEvents LblC03Niv As System.Windows.Forms.Label
    Friend WithEvents ComboC03Niv As System.Windows.Forms.ComboBox
    Friend WithEvents LblC03Doc As System.Windows.Forms.Label
    Friend WithEvents ComboC03Doc As System.Windows.Forms.ComboBox
    Friend WithEvents LblAsociados11 As System.Windows.Forms.Label

End Class
