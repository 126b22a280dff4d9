<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc1101a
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
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.TxtO11Cia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtO11Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblUsrNam = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.ComboMoneda = New System.Windows.Forms.ComboBox()
        Me.TxtO11TpoRep = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtO11Lin = New System.Windows.Forms.TextBox()
        Me.TxtO11Sub = New System.Windows.Forms.TextBox()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.LblSubNam = New System.Windows.Forms.Label()
        Me.ComboMesesVta = New System.Windows.Forms.ComboBox()
        Me.TxtO11Meses = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtO11FSegr = New System.Windows.Forms.TextBox()
        Me.TxtO11Ciclo = New System.Windows.Forms.TextBox()
        Me.TxtO11CostoH = New System.Windows.Forms.TextBox()
        Me.TxtO11Fact = New System.Windows.Forms.TextBox()
        Me.TxtO11Moneda = New System.Windows.Forms.TextBox()
        Me.TxtO11FacMes = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.LblRango = New System.Windows.Forms.Label()
        Me.TxtO11Orden = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtO11CostoD = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'LblTipNam
        '
        Me.LblTipNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTipNam.AutoSize = True
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblTipNam.Location = New System.Drawing.Point(355, 122)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(39, 16)
        Me.LblTipNam.TabIndex = 156
        Me.LblTipNam.Text = "Tipo"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblCiaNam.Location = New System.Drawing.Point(355, 93)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(34, 16)
        Me.LblCiaNam.TabIndex = 153
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Cia
        '
        Me.TxtO11Cia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Cia.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Cia.Location = New System.Drawing.Point(310, 93)
        Me.TxtO11Cia.Name = "TxtO11Cia"
        Me.TxtO11Cia.ReadOnly = True
        Me.TxtO11Cia.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Cia.TabIndex = 152
        Me.TxtO11Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(239, 20)
        Me.Label2.TabIndex = 151
        Me.Label2.Text = "01- Compañia  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Tip
        '
        Me.TxtO11Tip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Tip.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Tip.Location = New System.Drawing.Point(310, 122)
        Me.TxtO11Tip.Name = "TxtO11Tip"
        Me.TxtO11Tip.ReadOnly = True
        Me.TxtO11Tip.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Tip.TabIndex = 155
        Me.TxtO11Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(65, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(239, 20)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "02- Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblUsrNam
        '
        Me.LblUsrNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblUsrNam.AutoSize = True
        Me.LblUsrNam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsrNam.ForeColor = System.Drawing.Color.DarkRed
        Me.LblUsrNam.Location = New System.Drawing.Point(93, 73)
        Me.LblUsrNam.Name = "LblUsrNam"
        Me.LblUsrNam.Size = New System.Drawing.Size(57, 15)
        Me.LblUsrNam.TabIndex = 150
        Me.LblUsrNam.Text = "Usuario: "
        Me.LblUsrNam.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label28.Location = New System.Drawing.Point(68, 38)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(856, 24)
        Me.Label28.TabIndex = 149
        Me.Label28.Text = "Parametros para el Calculo de Compras x Linea"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.White
        Me.BtnEliminar.Location = New System.Drawing.Point(690, 470)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(110, 35)
        Me.BtnEliminar.TabIndex = 27
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(814, 470)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(110, 35)
        Me.BtnSalir.TabIndex = 29
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'ComboMoneda
        '
        Me.ComboMoneda.AllowDrop = True
        Me.ComboMoneda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboMoneda.BackColor = System.Drawing.SystemColors.Info
        Me.ComboMoneda.FormattingEnabled = True
        Me.ComboMoneda.Items.AddRange(New Object() {"D: Dolares", "N: Moneda Nacional (Bs.)"})
        Me.ComboMoneda.Location = New System.Drawing.Point(611, 369)
        Me.ComboMoneda.Name = "ComboMoneda"
        Me.ComboMoneda.Size = New System.Drawing.Size(226, 21)
        Me.ComboMoneda.TabIndex = 14
        '
        'TxtO11TpoRep
        '
        Me.TxtO11TpoRep.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11TpoRep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11TpoRep.Location = New System.Drawing.Point(310, 279)
        Me.TxtO11TpoRep.MaxLength = 6
        Me.TxtO11TpoRep.Name = "TxtO11TpoRep"
        Me.TxtO11TpoRep.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11TpoRep.TabIndex = 7
        Me.TxtO11TpoRep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(65, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(239, 20)
        Me.Label5.TabIndex = 157
        Me.Label5.Text = "03- Linea :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(65, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(239, 20)
        Me.Label6.TabIndex = 160
        Me.Label6.Text = "04- Sub-Linea :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Lin
        '
        Me.TxtO11Lin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Lin.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Lin.Location = New System.Drawing.Point(310, 150)
        Me.TxtO11Lin.Name = "TxtO11Lin"
        Me.TxtO11Lin.ReadOnly = True
        Me.TxtO11Lin.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Lin.TabIndex = 158
        Me.TxtO11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Sub
        '
        Me.TxtO11Sub.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Sub.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Sub.Location = New System.Drawing.Point(310, 178)
        Me.TxtO11Sub.Name = "TxtO11Sub"
        Me.TxtO11Sub.ReadOnly = True
        Me.TxtO11Sub.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Sub.TabIndex = 161
        Me.TxtO11Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblLinNam
        '
        Me.LblLinNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLinNam.AutoSize = True
        Me.LblLinNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblLinNam.Location = New System.Drawing.Point(355, 150)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(45, 16)
        Me.LblLinNam.TabIndex = 159
        Me.LblLinNam.Text = "Linea"
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSubNam
        '
        Me.LblSubNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblSubNam.AutoSize = True
        Me.LblSubNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblSubNam.Location = New System.Drawing.Point(355, 178)
        Me.LblSubNam.Name = "LblSubNam"
        Me.LblSubNam.Size = New System.Drawing.Size(76, 16)
        Me.LblSubNam.TabIndex = 162
        Me.LblSubNam.Text = "Sub Linea"
        Me.LblSubNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboMesesVta
        '
        Me.ComboMesesVta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboMesesVta.BackColor = System.Drawing.SystemColors.Info
        Me.ComboMesesVta.FormattingEnabled = True
        Me.ComboMesesVta.Items.AddRange(New Object() {"003 - Meses de Venta para obtener el Promedio mensual", "006 - Meses de Venta para obtener el Promedio mensual", "012 - Meses de Venta para obtener el Promedio mensual", "018 - Meses de Venta para obtener el Promedio mensual", "024 - Meses de Venta para obtener el Promedio mensual", "036 - Meses de Venta para obtener el Promedio mensual", "048 - Meses de Venta para obtener el Promedio mensual", "060 - Meses de Venta para obtener el Promedio mensual"})
        Me.ComboMesesVta.Location = New System.Drawing.Point(367, 249)
        Me.ComboMesesVta.Name = "ComboMesesVta"
        Me.ComboMesesVta.Size = New System.Drawing.Size(470, 21)
        Me.ComboMesesVta.TabIndex = 6
        '
        'TxtO11Meses
        '
        Me.TxtO11Meses.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Meses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Meses.Location = New System.Drawing.Point(310, 249)
        Me.TxtO11Meses.MaxLength = 3
        Me.TxtO11Meses.Name = "TxtO11Meses"
        Me.TxtO11Meses.ReadOnly = True
        Me.TxtO11Meses.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Meses.TabIndex = 177
        Me.TxtO11Meses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(65, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(239, 26)
        Me.Label9.TabIndex = 176
        Me.Label9.Text = "06- Cantidad de Meses de Venta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnValidar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(310, 470)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(110, 35)
        Me.BtnValidar.TabIndex = 21
        Me.BtnValidar.Text = "&Validar"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModificar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(566, 470)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnModificar.Size = New System.Drawing.Size(110, 35)
        Me.BtnModificar.TabIndex = 25
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnInsertar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(439, 470)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnInsertar.Size = New System.Drawing.Size(110, 35)
        Me.BtnInsertar.TabIndex = 23
        Me.BtnInsertar.Text = "&Insertar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(65, 275)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(239, 26)
        Me.Label7.TabIndex = 186
        Me.Label7.Text = "07- Tiempo de Reposicion (meses)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(65, 305)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(239, 26)
        Me.Label8.TabIndex = 187
        Me.Label8.Text = "08- Factor de Seguridad (Meses)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(65, 335)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(239, 26)
        Me.Label11.TabIndex = 188
        Me.Label11.Text = "09- Ciclo Administrativo (Meses)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(65, 365)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(239, 26)
        Me.Label12.TabIndex = 189
        Me.Label12.Text = "10- Costo Maximo del Producto:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(65, 395)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(239, 26)
        Me.Label1.TabIndex = 190
        Me.Label1.Text = "11- Cantidad MINIMA de Facturas:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11FSegr
        '
        Me.TxtO11FSegr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11FSegr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11FSegr.Location = New System.Drawing.Point(310, 309)
        Me.TxtO11FSegr.MaxLength = 6
        Me.TxtO11FSegr.Name = "TxtO11FSegr"
        Me.TxtO11FSegr.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11FSegr.TabIndex = 9
        Me.TxtO11FSegr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Ciclo
        '
        Me.TxtO11Ciclo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Ciclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Ciclo.Location = New System.Drawing.Point(310, 339)
        Me.TxtO11Ciclo.MaxLength = 6
        Me.TxtO11Ciclo.Name = "TxtO11Ciclo"
        Me.TxtO11Ciclo.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Ciclo.TabIndex = 11
        Me.TxtO11Ciclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11CostoH
        '
        Me.TxtO11CostoH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11CostoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11CostoH.Location = New System.Drawing.Point(443, 369)
        Me.TxtO11CostoH.MaxLength = 14
        Me.TxtO11CostoH.Name = "TxtO11CostoH"
        Me.TxtO11CostoH.Size = New System.Drawing.Size(125, 20)
        Me.TxtO11CostoH.TabIndex = 13
        Me.TxtO11CostoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Fact
        '
        Me.TxtO11Fact.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Fact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Fact.Location = New System.Drawing.Point(310, 399)
        Me.TxtO11Fact.MaxLength = 5
        Me.TxtO11Fact.Name = "TxtO11Fact"
        Me.TxtO11Fact.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Fact.TabIndex = 16
        Me.TxtO11Fact.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Moneda
        '
        Me.TxtO11Moneda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Moneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Moneda.Location = New System.Drawing.Point(575, 369)
        Me.TxtO11Moneda.MaxLength = 1
        Me.TxtO11Moneda.Name = "TxtO11Moneda"
        Me.TxtO11Moneda.ReadOnly = True
        Me.TxtO11Moneda.Size = New System.Drawing.Size(30, 20)
        Me.TxtO11Moneda.TabIndex = 195
        Me.TxtO11Moneda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11FacMes
        '
        Me.TxtO11FacMes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11FacMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11FacMes.Location = New System.Drawing.Point(310, 429)
        Me.TxtO11FacMes.MaxLength = 3
        Me.TxtO11FacMes.Name = "TxtO11FacMes"
        Me.TxtO11FacMes.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11FacMes.TabIndex = 18
        Me.TxtO11FacMes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(65, 425)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(239, 26)
        Me.Label3.TabIndex = 197
        Me.Label3.Text = "12- Meses para Obtener Pregunta 11:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(366, 281)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(340, 16)
        Me.Label10.TabIndex = 198
        Me.Label10.Text = "Meses que tarda el proveedor en Entregar la Mercancia"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(366, 311)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(359, 16)
        Me.Label13.TabIndex = 199
        Me.Label13.Text = "Meses de Proteccion por Cualquier eventualidad o demora"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(366, 341)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(552, 16)
        Me.Label14.TabIndex = 200
        Me.Label14.Text = "Meses que tardamos para colocar el Producto a la venta despues de tenerlo en alma" &
    "cenes"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(366, 401)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(331, 16)
        Me.Label15.TabIndex = 201
        Me.Label15.Text = "Cantidad MINIMA de Veces que se vendio el Producto"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(366, 431)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(434, 16)
        Me.Label16.TabIndex = 202
        Me.Label16.Text = "Meses de VENTA a analizar para obtener Cantidad minima de Facturas"
        '
        'LblRango
        '
        Me.LblRango.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRango.AutoSize = True
        Me.LblRango.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRango.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblRango.Location = New System.Drawing.Point(355, 207)
        Me.LblRango.Name = "LblRango"
        Me.LblRango.Size = New System.Drawing.Size(53, 16)
        Me.LblRango.TabIndex = 205
        Me.LblRango.Text = "Rango"
        Me.LblRango.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Orden
        '
        Me.TxtO11Orden.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11Orden.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Orden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Orden.Location = New System.Drawing.Point(310, 207)
        Me.TxtO11Orden.Name = "TxtO11Orden"
        Me.TxtO11Orden.ReadOnly = True
        Me.TxtO11Orden.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Orden.TabIndex = 204
        Me.TxtO11Orden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(65, 207)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(239, 20)
        Me.Label18.TabIndex = 203
        Me.Label18.Text = "05- Rango de Costo:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11CostoD
        '
        Me.TxtO11CostoD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtO11CostoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11CostoD.Location = New System.Drawing.Point(310, 369)
        Me.TxtO11CostoD.MaxLength = 14
        Me.TxtO11CostoD.Name = "TxtO11CostoD"
        Me.TxtO11CostoD.Size = New System.Drawing.Size(125, 20)
        Me.TxtO11CostoD.TabIndex = 206
        Me.TxtO11CostoD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Oc1101a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1000, 569)
        Me.Controls.Add(Me.TxtO11CostoD)
        Me.Controls.Add(Me.LblRango)
        Me.Controls.Add(Me.TxtO11Orden)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtO11FacMes)
        Me.Controls.Add(Me.TxtO11Moneda)
        Me.Controls.Add(Me.TxtO11Fact)
        Me.Controls.Add(Me.TxtO11CostoH)
        Me.Controls.Add(Me.TxtO11Ciclo)
        Me.Controls.Add(Me.TxtO11FSegr)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.ComboMesesVta)
        Me.Controls.Add(Me.TxtO11Meses)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblSubNam)
        Me.Controls.Add(Me.LblLinNam)
        Me.Controls.Add(Me.TxtO11Sub)
        Me.Controls.Add(Me.TxtO11Lin)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtO11TpoRep)
        Me.Controls.Add(Me.ComboMoneda)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.TxtO11Cia)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtO11Tip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblUsrNam)
        Me.Controls.Add(Me.Label28)
        Me.Name = "Oc1101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc1101a - (OBTARIX) Facturacion e Inventario"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents TxtO11Cia As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtO11Tip As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblUsrNam As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents ComboMoneda As System.Windows.Forms.ComboBox
    Friend WithEvents TxtO11TpoRep As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtO11Lin As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11Sub As System.Windows.Forms.TextBox
    Friend WithEvents LblLinNam As System.Windows.Forms.Label
    Friend WithEvents LblSubNam As System.Windows.Forms.Label
    Friend WithEvents ComboMesesVta As System.Windows.Forms.ComboBox
    Friend WithEvents TxtO11Meses As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents BtnValidar As System.Windows.Forms.Button
    Public WithEvents BtnModificar As System.Windows.Forms.Button
    Public WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtO11FSegr As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11Ciclo As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11CostoH As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11Fact As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11Moneda As System.Windows.Forms.TextBox
    Friend WithEvents TxtO11FacMes As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LblRango As System.Windows.Forms.Label
    Friend WithEvents TxtO11Orden As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TxtO11CostoD As System.Windows.Forms.TextBox
End Class
