<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch3105a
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
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Txtw31Cia = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.TxtU61Nam = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtU62Nam = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtW31AuxNam = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txtw31Mon = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txtw31EyP = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txtw31Fg1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txtw31Fg2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtE31Cia = New System.Windows.Forms.TextBox()
        Me.TxtE31Bco = New System.Windows.Forms.TextBox()
        Me.TxtE31Cta = New System.Windows.Forms.TextBox()
        Me.TxtE31Aux = New System.Windows.Forms.TextBox()
        Me.TxtE31Mon = New System.Windows.Forms.TextBox()
        Me.TxtE31EyP = New System.Windows.Forms.TextBox()
        Me.TxtE31Fg1 = New System.Windows.Forms.TextBox()
        Me.TxtE31Fg2 = New System.Windows.Forms.TextBox()
        Me.BtnDetalle = New System.Windows.Forms.Button()
        Me.TxtC31BcoCanT = New System.Windows.Forms.TextBox()
        Me.TxtC31BcoCan = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Location = New System.Drawing.Point(627, 35)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(93, 40)
        Me.BtnSalir.TabIndex = 1
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Txtw31Cia
        '
        Me.Txtw31Cia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txtw31Cia.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Txtw31Cia.Location = New System.Drawing.Point(337, 83)
        Me.Txtw31Cia.Name = "Txtw31Cia"
        Me.Txtw31Cia.ReadOnly = True
        Me.Txtw31Cia.Size = New System.Drawing.Size(383, 20)
        Me.Txtw31Cia.TabIndex = 8
        Me.Txtw31Cia.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(63, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 28)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Compañia:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitulo
        '
        Me.LblTitulo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTitulo.Location = New System.Drawing.Point(63, 38)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(424, 33)
        Me.LblTitulo.TabIndex = 6
        Me.LblTitulo.Text = "Conciliacion Bancaria: Datos de la CUENTA"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtU61Nam
        '
        Me.TxtU61Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtU61Nam.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtU61Nam.Location = New System.Drawing.Point(337, 111)
        Me.TxtU61Nam.Name = "TxtU61Nam"
        Me.TxtU61Nam.ReadOnly = True
        Me.TxtU61Nam.Size = New System.Drawing.Size(383, 20)
        Me.TxtU61Nam.TabIndex = 12
        Me.TxtU61Nam.TabStop = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(63, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 28)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Banco:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtU62Nam
        '
        Me.TxtU62Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtU62Nam.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtU62Nam.Location = New System.Drawing.Point(337, 139)
        Me.TxtU62Nam.Name = "TxtU62Nam"
        Me.TxtU62Nam.ReadOnly = True
        Me.TxtU62Nam.Size = New System.Drawing.Size(383, 20)
        Me.TxtU62Nam.TabIndex = 14
        Me.TxtU62Nam.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(63, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(187, 28)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Cuenta:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtW31AuxNam
        '
        Me.TxtW31AuxNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtW31AuxNam.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtW31AuxNam.Location = New System.Drawing.Point(337, 167)
        Me.TxtW31AuxNam.Name = "TxtW31AuxNam"
        Me.TxtW31AuxNam.ReadOnly = True
        Me.TxtW31AuxNam.Size = New System.Drawing.Size(383, 20)
        Me.TxtW31AuxNam.TabIndex = 16
        Me.TxtW31AuxNam.TabStop = False
        Me.TxtW31AuxNam.Text = "Numero de Auxiliar en el Sistema de Contabilidad"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(63, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 28)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Auxiliar Contable:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txtw31Mon
        '
        Me.Txtw31Mon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txtw31Mon.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Txtw31Mon.Location = New System.Drawing.Point(337, 195)
        Me.Txtw31Mon.Name = "Txtw31Mon"
        Me.Txtw31Mon.ReadOnly = True
        Me.Txtw31Mon.Size = New System.Drawing.Size(383, 20)
        Me.Txtw31Mon.TabIndex = 18
        Me.Txtw31Mon.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(63, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(187, 28)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Saldo Final Anterior:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txtw31EyP
        '
        Me.Txtw31EyP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txtw31EyP.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Txtw31EyP.Location = New System.Drawing.Point(337, 223)
        Me.Txtw31EyP.Name = "Txtw31EyP"
        Me.Txtw31EyP.ReadOnly = True
        Me.Txtw31EyP.Size = New System.Drawing.Size(383, 20)
        Me.Txtw31EyP.TabIndex = 20
        Me.Txtw31EyP.TabStop = False
        Me.Txtw31EyP.Text = "Ejercicio y Periodo en Proceso."
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(63, 217)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(187, 28)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Ejercicio y Periodo:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txtw31Fg1
        '
        Me.Txtw31Fg1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txtw31Fg1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Txtw31Fg1.Location = New System.Drawing.Point(337, 251)
        Me.Txtw31Fg1.Name = "Txtw31Fg1"
        Me.Txtw31Fg1.ReadOnly = True
        Me.Txtw31Fg1.Size = New System.Drawing.Size(383, 20)
        Me.Txtw31Fg1.TabIndex = 22
        Me.Txtw31Fg1.TabStop = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(63, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(187, 28)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Tipo de Conciliacion:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Txtw31Fg2
        '
        Me.Txtw31Fg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Txtw31Fg2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Txtw31Fg2.Location = New System.Drawing.Point(337, 279)
        Me.Txtw31Fg2.Name = "Txtw31Fg2"
        Me.Txtw31Fg2.ReadOnly = True
        Me.Txtw31Fg2.Size = New System.Drawing.Size(383, 20)
        Me.Txtw31Fg2.TabIndex = 24
        Me.Txtw31Fg2.TabStop = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(63, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(187, 28)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Status de la Cuenta:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtE31Cia
        '
        Me.TxtE31Cia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Cia.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Cia.Location = New System.Drawing.Point(253, 83)
        Me.TxtE31Cia.Name = "TxtE31Cia"
        Me.TxtE31Cia.ReadOnly = True
        Me.TxtE31Cia.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Cia.TabIndex = 25
        Me.TxtE31Cia.TabStop = False
        Me.TxtE31Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Bco
        '
        Me.TxtE31Bco.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Bco.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Bco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Bco.Location = New System.Drawing.Point(253, 111)
        Me.TxtE31Bco.Name = "TxtE31Bco"
        Me.TxtE31Bco.ReadOnly = True
        Me.TxtE31Bco.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Bco.TabIndex = 26
        Me.TxtE31Bco.TabStop = False
        Me.TxtE31Bco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Cta
        '
        Me.TxtE31Cta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Cta.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Cta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Cta.Location = New System.Drawing.Point(253, 139)
        Me.TxtE31Cta.Name = "TxtE31Cta"
        Me.TxtE31Cta.ReadOnly = True
        Me.TxtE31Cta.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Cta.TabIndex = 27
        Me.TxtE31Cta.TabStop = False
        Me.TxtE31Cta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Aux
        '
        Me.TxtE31Aux.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Aux.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Aux.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Aux.Location = New System.Drawing.Point(253, 167)
        Me.TxtE31Aux.Name = "TxtE31Aux"
        Me.TxtE31Aux.ReadOnly = True
        Me.TxtE31Aux.Size = New System.Drawing.Size(81, 20)
        Me.TxtE31Aux.TabIndex = 28
        Me.TxtE31Aux.TabStop = False
        Me.TxtE31Aux.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Mon
        '
        Me.TxtE31Mon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Mon.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Mon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Mon.Location = New System.Drawing.Point(253, 195)
        Me.TxtE31Mon.Name = "TxtE31Mon"
        Me.TxtE31Mon.ReadOnly = True
        Me.TxtE31Mon.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Mon.TabIndex = 29
        Me.TxtE31Mon.TabStop = False
        Me.TxtE31Mon.Text = "En Banco: "
        Me.TxtE31Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31EyP
        '
        Me.TxtE31EyP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31EyP.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31EyP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31EyP.Location = New System.Drawing.Point(253, 223)
        Me.TxtE31EyP.Name = "TxtE31EyP"
        Me.TxtE31EyP.ReadOnly = True
        Me.TxtE31EyP.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31EyP.TabIndex = 30
        Me.TxtE31EyP.TabStop = False
        Me.TxtE31EyP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Fg1
        '
        Me.TxtE31Fg1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Fg1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Fg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Fg1.Location = New System.Drawing.Point(253, 251)
        Me.TxtE31Fg1.Name = "TxtE31Fg1"
        Me.TxtE31Fg1.ReadOnly = True
        Me.TxtE31Fg1.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Fg1.TabIndex = 31
        Me.TxtE31Fg1.TabStop = False
        Me.TxtE31Fg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtE31Fg2
        '
        Me.TxtE31Fg2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtE31Fg2.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtE31Fg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtE31Fg2.Location = New System.Drawing.Point(253, 279)
        Me.TxtE31Fg2.Name = "TxtE31Fg2"
        Me.TxtE31Fg2.ReadOnly = True
        Me.TxtE31Fg2.Size = New System.Drawing.Size(81, 21)
        Me.TxtE31Fg2.TabIndex = 32
        Me.TxtE31Fg2.TabStop = False
        Me.TxtE31Fg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnDetalle
        '
        Me.BtnDetalle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDetalle.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnDetalle.BackgroundImage = My.Resources.Resources.Search
        Me.BtnDetalle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDetalle.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDetalle.Location = New System.Drawing.Point(528, 35)
        Me.BtnDetalle.Name = "BtnDetalle"
        Me.BtnDetalle.Size = New System.Drawing.Size(93, 40)
        Me.BtnDetalle.TabIndex = 0
        Me.BtnDetalle.Text = "Ver. Edo. Cta."
        Me.BtnDetalle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnDetalle.UseVisualStyleBackColor = False
        '
        'TxtC31BcoCanT
        '
        Me.TxtC31BcoCanT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC31BcoCanT.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtC31BcoCanT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC31BcoCanT.Location = New System.Drawing.Point(253, 303)
        Me.TxtC31BcoCanT.Name = "TxtC31BcoCanT"
        Me.TxtC31BcoCanT.ReadOnly = True
        Me.TxtC31BcoCanT.Size = New System.Drawing.Size(81, 21)
        Me.TxtC31BcoCanT.TabIndex = 36
        Me.TxtC31BcoCanT.TabStop = False
        Me.TxtC31BcoCanT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtC31BcoCanT.UseWaitCursor = True
        '
        'TxtC31BcoCan
        '
        Me.TxtC31BcoCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC31BcoCan.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TxtC31BcoCan.Location = New System.Drawing.Point(337, 303)
        Me.TxtC31BcoCan.Name = "TxtC31BcoCan"
        Me.TxtC31BcoCan.ReadOnly = True
        Me.TxtC31BcoCan.Size = New System.Drawing.Size(383, 20)
        Me.TxtC31BcoCan.TabIndex = 35
        Me.TxtC31BcoCan.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(63, 297)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(187, 28)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Registros del Banco:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ch3105a
        '
        Me.AcceptButton = Me.BtnSalir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(780, 357)
        Me.Controls.Add(Me.TxtC31BcoCanT)
        Me.Controls.Add(Me.TxtC31BcoCan)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BtnDetalle)
        Me.Controls.Add(Me.TxtE31Fg2)
        Me.Controls.Add(Me.TxtE31Fg1)
        Me.Controls.Add(Me.TxtE31EyP)
        Me.Controls.Add(Me.TxtE31Mon)
        Me.Controls.Add(Me.TxtE31Aux)
        Me.Controls.Add(Me.TxtE31Cta)
        Me.Controls.Add(Me.TxtE31Bco)
        Me.Controls.Add(Me.TxtE31Cia)
        Me.Controls.Add(Me.Txtw31Fg2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Txtw31Fg1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Txtw31EyP)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Txtw31Mon)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtW31AuxNam)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtU62Nam)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtU61Nam)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Txtw31Cia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch3105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch3105a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Txtw31Cia As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents TxtU61Nam As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtU62Nam As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtW31AuxNam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Txtw31Mon As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Txtw31EyP As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Txtw31Fg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Txtw31Fg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtE31Cia As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Bco As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Cta As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Aux As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Mon As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31EyP As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Fg1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtE31Fg2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnDetalle As System.Windows.Forms.Button
    Friend WithEvents TxtC31BcoCanT As System.Windows.Forms.TextBox
    Friend WithEvents TxtC31BcoCan As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
