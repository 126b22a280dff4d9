<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0101b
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
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtC01AX8 = New System.Windows.Forms.TextBox()
        Me.TxtC01AX7 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtC01Numer = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtDireccion = New System.Windows.Forms.RichTextBox()
        Me.TxtC01NomL = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtC01CdC = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtC01AX6 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtC01AX5 = New System.Windows.Forms.TextBox()
        Me.TxtC01AX4 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC01MNY2 = New System.Windows.Forms.TextBox()
        Me.TxtC01MNY1 = New System.Windows.Forms.TextBox()
        Me.TxtC01NPP = New System.Windows.Forms.TextBox()
        Me.TxtC01AX3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC01CTA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC01TF2 = New System.Windows.Forms.TextBox()
        Me.TxtC01AX2 = New System.Windows.Forms.TextBox()
        Me.TxtC01AX1 = New System.Windows.Forms.TextBox()
        Me.TxtC01EJR = New System.Windows.Forms.TextBox()
        Me.TxtC01PDO = New System.Windows.Forms.TextBox()
        Me.TxtC01CAN = New System.Windows.Forms.TextBox()
        Me.TxtC01SAV = New System.Windows.Forms.TextBox()
        Me.TxtC01USO = New System.Windows.Forms.TextBox()
        Me.TxtC01NITc = New System.Windows.Forms.TextBox()
        Me.TxtC01RIFc = New System.Windows.Forms.TextBox()
        Me.TxtC01TF1 = New System.Windows.Forms.TextBox()
        Me.TxtC01NOM = New System.Windows.Forms.TextBox()
        Me.TxtC01CIA = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BoxNPP = New System.Windows.Forms.ComboBox()
        Me.BoxCanPdo = New System.Windows.Forms.ComboBox()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BoxUso = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(27, 550)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblMsg.Size = New System.Drawing.Size(846, 25)
        Me.LblMsg.TabIndex = 232
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Maroon
        Me.Label26.Location = New System.Drawing.Point(694, 382)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(58, 15)
        Me.Label26.TabIndex = 231
        Me.Label26.Text = "Bancos Ext."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Maroon
        Me.Label27.Location = New System.Drawing.Point(692, 359)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(61, 15)
        Me.Label27.TabIndex = 230
        Me.Label27.Text = "Bancos Nac."
        '
        'TxtC01AX8
        '
        Me.TxtC01AX8.Location = New System.Drawing.Point(646, 380)
        Me.TxtC01AX8.MaxLength = 2
        Me.TxtC01AX8.Name = "TxtC01AX8"
        Me.TxtC01AX8.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX8.TabIndex = 192
        Me.TxtC01AX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01AX7
        '
        Me.TxtC01AX7.Location = New System.Drawing.Point(646, 357)
        Me.TxtC01AX7.MaxLength = 2
        Me.TxtC01AX7.Name = "TxtC01AX7"
        Me.TxtC01AX7.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX7.TabIndex = 191
        Me.TxtC01AX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(316, 517)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(207, 15)
        Me.Label20.TabIndex = 229
        Me.Label20.Text = "E:Numerar por Ejercicio, P:Numerar por Periodo"
        '
        'TxtC01Numer
        '
        Me.TxtC01Numer.Location = New System.Drawing.Point(268, 515)
        Me.TxtC01Numer.MaxLength = 1
        Me.TxtC01Numer.Name = "TxtC01Numer"
        Me.TxtC01Numer.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01Numer.TabIndex = 199
        Me.TxtC01Numer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(32, 515)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(230, 20)
        Me.Label8.TabIndex = 228
        Me.Label8.Text = "Numero Automatico: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDireccion
        '
        Me.TxtDireccion.Location = New System.Drawing.Point(268, 107)
        Me.TxtDireccion.MaxLength = 150
        Me.TxtDireccion.Name = "TxtDireccion"
        Me.TxtDireccion.Size = New System.Drawing.Size(512, 56)
        Me.TxtDireccion.TabIndex = 173
        Me.TxtDireccion.Text = ""
        '
        'TxtC01NomL
        '
        Me.TxtC01NomL.Location = New System.Drawing.Point(316, 81)
        Me.TxtC01NomL.MaxLength = 70
        Me.TxtC01NomL.Name = "TxtC01NomL"
        Me.TxtC01NomL.Size = New System.Drawing.Size(464, 20)
        Me.TxtC01NomL.TabIndex = 172
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(500, 493)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(71, 15)
        Me.Label24.TabIndex = 227
        Me.Label24.Text = "Moneda Alterna"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Maroon
        Me.Label23.Location = New System.Drawing.Point(316, 496)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(79, 15)
        Me.Label23.TabIndex = 226
        Me.Label23.Text = "Moneda Nacional"
        '
        'TxtC01CdC
        '
        Me.TxtC01CdC.Location = New System.Drawing.Point(268, 430)
        Me.TxtC01CdC.MaxLength = 2
        Me.TxtC01CdC.Name = "TxtC01CdC"
        Me.TxtC01CdC.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CdC.TabIndex = 193
        Me.TxtC01CdC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(32, 431)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(230, 20)
        Me.Label7.TabIndex = 225
        Me.Label7.Text = "Centro de Costo de Nomina:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(499, 405)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(85, 15)
        Me.Label18.TabIndex = 224
        Me.Label18.Text = "Socios / Directores"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(500, 382)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(110, 15)
        Me.Label19.TabIndex = 223
        Me.Label19.Text = "Proveedores Extranjeros"
        '
        'TxtC01AX6
        '
        Me.TxtC01AX6.Location = New System.Drawing.Point(453, 403)
        Me.TxtC01AX6.MaxLength = 2
        Me.TxtC01AX6.Name = "TxtC01AX6"
        Me.TxtC01AX6.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX6.TabIndex = 190
        Me.TxtC01AX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(314, 382)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(109, 15)
        Me.Label22.TabIndex = 222
        Me.Label22.Text = "Proveedores Nacionales"
        '
        'TxtC01AX5
        '
        Me.TxtC01AX5.Location = New System.Drawing.Point(453, 380)
        Me.TxtC01AX5.MaxLength = 2
        Me.TxtC01AX5.Name = "TxtC01AX5"
        Me.TxtC01AX5.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX5.TabIndex = 189
        Me.TxtC01AX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01AX4
        '
        Me.TxtC01AX4.Location = New System.Drawing.Point(268, 380)
        Me.TxtC01AX4.MaxLength = 2
        Me.TxtC01AX4.Name = "TxtC01AX4"
        Me.TxtC01AX4.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX4.TabIndex = 188
        Me.TxtC01AX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(499, 359)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(71, 15)
        Me.Label12.TabIndex = 221
        Me.Label12.Text = "Agente Aduanal"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(314, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "Clientes"
        '
        'TxtC01MNY2
        '
        Me.TxtC01MNY2.Location = New System.Drawing.Point(452, 491)
        Me.TxtC01MNY2.MaxLength = 2
        Me.TxtC01MNY2.Name = "TxtC01MNY2"
        Me.TxtC01MNY2.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01MNY2.TabIndex = 197
        Me.TxtC01MNY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01MNY1
        '
        Me.TxtC01MNY1.Location = New System.Drawing.Point(268, 491)
        Me.TxtC01MNY1.MaxLength = 2
        Me.TxtC01MNY1.Name = "TxtC01MNY1"
        Me.TxtC01MNY1.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01MNY1.TabIndex = 195
        Me.TxtC01MNY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01NPP
        '
        Me.TxtC01NPP.Location = New System.Drawing.Point(268, 459)
        Me.TxtC01NPP.Name = "TxtC01NPP"
        Me.TxtC01NPP.ReadOnly = True
        Me.TxtC01NPP.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01NPP.TabIndex = 219
        Me.TxtC01NPP.TabStop = False
        Me.TxtC01NPP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01AX3
        '
        Me.TxtC01AX3.Location = New System.Drawing.Point(453, 357)
        Me.TxtC01AX3.MaxLength = 2
        Me.TxtC01AX3.Name = "TxtC01AX3"
        Me.TxtC01AX3.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX3.TabIndex = 187
        Me.TxtC01AX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(314, 405)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(101, 15)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Personal de la Nomina"
        '
        'TxtC01CTA
        '
        Me.TxtC01CTA.Location = New System.Drawing.Point(268, 251)
        Me.TxtC01CTA.MaxLength = 2
        Me.TxtC01CTA.Name = "TxtC01CTA"
        Me.TxtC01CTA.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CTA.TabIndex = 180
        Me.TxtC01CTA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(32, 251)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(230, 20)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "Usa el Código de la Cia.: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC01TF2
        '
        Me.TxtC01TF2.Location = New System.Drawing.Point(564, 172)
        Me.TxtC01TF2.MaxLength = 15
        Me.TxtC01TF2.Name = "TxtC01TF2"
        Me.TxtC01TF2.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01TF2.TabIndex = 175
        '
        'TxtC01AX2
        '
        Me.TxtC01AX2.Location = New System.Drawing.Point(268, 357)
        Me.TxtC01AX2.MaxLength = 2
        Me.TxtC01AX2.Name = "TxtC01AX2"
        Me.TxtC01AX2.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX2.TabIndex = 186
        Me.TxtC01AX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01AX1
        '
        Me.TxtC01AX1.Location = New System.Drawing.Point(268, 403)
        Me.TxtC01AX1.MaxLength = 2
        Me.TxtC01AX1.Name = "TxtC01AX1"
        Me.TxtC01AX1.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX1.TabIndex = 185
        Me.TxtC01AX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01EJR
        '
        Me.TxtC01EJR.Location = New System.Drawing.Point(316, 327)
        Me.TxtC01EJR.MaxLength = 4
        Me.TxtC01EJR.Name = "TxtC01EJR"
        Me.TxtC01EJR.Size = New System.Drawing.Size(72, 20)
        Me.TxtC01EJR.TabIndex = 184
        Me.TxtC01EJR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01PDO
        '
        Me.TxtC01PDO.Location = New System.Drawing.Point(268, 327)
        Me.TxtC01PDO.MaxLength = 2
        Me.TxtC01PDO.Name = "TxtC01PDO"
        Me.TxtC01PDO.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01PDO.TabIndex = 183
        Me.TxtC01PDO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01CAN
        '
        Me.TxtC01CAN.Location = New System.Drawing.Point(268, 299)
        Me.TxtC01CAN.MaxLength = 2
        Me.TxtC01CAN.Name = "TxtC01CAN"
        Me.TxtC01CAN.ReadOnly = True
        Me.TxtC01CAN.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CAN.TabIndex = 211
        Me.TxtC01CAN.TabStop = False
        Me.TxtC01CAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01SAV
        '
        Me.TxtC01SAV.Location = New System.Drawing.Point(268, 275)
        Me.TxtC01SAV.MaxLength = 2
        Me.TxtC01SAV.Name = "TxtC01SAV"
        Me.TxtC01SAV.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01SAV.TabIndex = 181
        Me.TxtC01SAV.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01USO
        '
        Me.TxtC01USO.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC01USO.Location = New System.Drawing.Point(268, 225)
        Me.TxtC01USO.MaxLength = 2
        Me.TxtC01USO.Name = "TxtC01USO"
        Me.TxtC01USO.ReadOnly = True
        Me.TxtC01USO.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01USO.TabIndex = 179
        Me.TxtC01USO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC01NITc
        '
        Me.TxtC01NITc.Location = New System.Drawing.Point(564, 196)
        Me.TxtC01NITc.MaxLength = 20
        Me.TxtC01NITc.Name = "TxtC01NITc"
        Me.TxtC01NITc.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01NITc.TabIndex = 178
        '
        'TxtC01RIFc
        '
        Me.TxtC01RIFc.Location = New System.Drawing.Point(268, 196)
        Me.TxtC01RIFc.MaxLength = 20
        Me.TxtC01RIFc.Name = "TxtC01RIFc"
        Me.TxtC01RIFc.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01RIFc.TabIndex = 176
        '
        'TxtC01TF1
        '
        Me.TxtC01TF1.Location = New System.Drawing.Point(268, 172)
        Me.TxtC01TF1.MaxLength = 15
        Me.TxtC01TF1.Name = "TxtC01TF1"
        Me.TxtC01TF1.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01TF1.TabIndex = 174
        '
        'TxtC01NOM
        '
        Me.TxtC01NOM.Location = New System.Drawing.Point(316, 59)
        Me.TxtC01NOM.MaxLength = 40
        Me.TxtC01NOM.Name = "TxtC01NOM"
        Me.TxtC01NOM.Size = New System.Drawing.Size(464, 20)
        Me.TxtC01NOM.TabIndex = 171
        '
        'TxtC01CIA
        '
        Me.TxtC01CIA.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC01CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01CIA.Location = New System.Drawing.Point(268, 59)
        Me.TxtC01CIA.Name = "TxtC01CIA"
        Me.TxtC01CIA.ReadOnly = True
        Me.TxtC01CIA.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CIA.TabIndex = 170
        Me.TxtC01CIA.TabStop = False
        Me.TxtC01CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(32, 491)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(230, 20)
        Me.Label15.TabIndex = 215
        Me.Label15.Text = "Moneda Oficial: "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(32, 356)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(230, 20)
        Me.Label5.TabIndex = 213
        Me.Label5.Text = "Nro. de Auxiliar Standard: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(316, 275)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(245, 16)
        Me.Label3.TabIndex = 209
        Me.Label3.Text = "No cuente el que está en proceso "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(508, 196)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(53, 16)
        Me.Label25.TabIndex = 203
        Me.Label25.Text = "N.I.T.: "
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(32, 459)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(230, 20)
        Me.Label21.TabIndex = 214
        Me.Label21.Text = "Nivel de Carga Presupuesto: "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Location = New System.Drawing.Point(32, 121)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(230, 20)
        Me.Label38.TabIndex = 198
        Me.Label38.Text = "Dirección:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(32, 225)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(230, 20)
        Me.Label16.TabIndex = 204
        Me.Label16.Text = "Status de Uso Actual"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(32, 275)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(230, 20)
        Me.Label13.TabIndex = 207
        Me.Label13.Text = "Cant. de Ejercicios a Guardar: "
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(32, 299)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(230, 20)
        Me.Label10.TabIndex = 210
        Me.Label10.Text = "Cantidad de Períodos: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(32, 172)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(230, 20)
        Me.Label11.TabIndex = 200
        Me.Label11.Text = "Telefono"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(32, 327)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(230, 20)
        Me.Label14.TabIndex = 212
        Me.Label14.Text = "Período y Ejercicio en Proceso: "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(32, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(230, 20)
        Me.Label9.TabIndex = 201
        Me.Label9.Text = "Número de R.I.F.: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(32, 59)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(230, 20)
        Me.Label4.TabIndex = 196
        Me.Label4.Text = "Codigo de Compañía"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BoxNPP
        '
        Me.BoxNPP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxNPP.Items.AddRange(New Object() {"0 - No Usa el Presupuesto", "3 - Lo Usa a Nivel de Cuenta", "4 - Lo Usa a Nivel de Sub-Cuenta", "5 - Lo Usa a Nivel de Centros de Costo", "6 - Lo Usa a Nivel de Auxiliares"})
        Me.BoxNPP.Location = New System.Drawing.Point(316, 459)
        Me.BoxNPP.Name = "BoxNPP"
        Me.BoxNPP.Size = New System.Drawing.Size(216, 21)
        Me.BoxNPP.TabIndex = 194
        '
        'BoxCanPdo
        '
        Me.BoxCanPdo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxCanPdo.Items.AddRange(New Object() {"12 Períodos (Uno por mes)", "24 Períodos (Dos por mes)", "52 Períodos (Uno Semanal)"})
        Me.BoxCanPdo.Location = New System.Drawing.Point(316, 299)
        Me.BoxCanPdo.Name = "BoxCanPdo"
        Me.BoxCanPdo.Size = New System.Drawing.Size(216, 21)
        Me.BoxCanPdo.TabIndex = 182
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnValidar.Location = New System.Drawing.Point(803, 440)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(70, 40)
        Me.BtnValidar.TabIndex = 202
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BoxUso
        '
        Me.BoxUso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxUso.Items.AddRange(New Object() {"0 - No está en USO", "1 - Fin de Día en Proceso", "2 - Fin de Mes en Proceso", "3 - Otros Procesos Especiales"})
        Me.BoxUso.Location = New System.Drawing.Point(316, 225)
        Me.BoxUso.MaxDropDownItems = 9
        Me.BoxUso.Name = "BoxUso"
        Me.BoxUso.Size = New System.Drawing.Size(216, 21)
        Me.BoxUso.TabIndex = 177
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
        Me.BtnSalir.Location = New System.Drawing.Point(803, 495)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 208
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
        Me.BtnEliminar.Location = New System.Drawing.Point(803, 328)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(70, 40)
        Me.BtnEliminar.TabIndex = 206
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnModificar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnModificar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnModificar.Location = New System.Drawing.Point(803, 386)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(70, 40)
        Me.BtnModificar.TabIndex = 205
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTit.Location = New System.Drawing.Point(27, 20)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTit.Size = New System.Drawing.Size(846, 25)
        Me.LblTit.TabIndex = 216
        Me.LblTit.Text = "Mantenimiento de Compañías "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0101b
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(900, 595)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TxtC01AX8)
        Me.Controls.Add(Me.TxtC01AX7)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TxtC01Numer)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtDireccion)
        Me.Controls.Add(Me.TxtC01NomL)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TxtC01CdC)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TxtC01AX6)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TxtC01AX5)
        Me.Controls.Add(Me.TxtC01AX4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtC01MNY2)
        Me.Controls.Add(Me.TxtC01MNY1)
        Me.Controls.Add(Me.TxtC01NPP)
        Me.Controls.Add(Me.TxtC01AX3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC01CTA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC01TF2)
        Me.Controls.Add(Me.TxtC01AX2)
        Me.Controls.Add(Me.TxtC01AX1)
        Me.Controls.Add(Me.TxtC01EJR)
        Me.Controls.Add(Me.TxtC01PDO)
        Me.Controls.Add(Me.TxtC01CAN)
        Me.Controls.Add(Me.TxtC01SAV)
        Me.Controls.Add(Me.TxtC01USO)
        Me.Controls.Add(Me.TxtC01NITc)
        Me.Controls.Add(Me.TxtC01RIFc)
        Me.Controls.Add(Me.TxtC01TF1)
        Me.Controls.Add(Me.TxtC01NOM)
        Me.Controls.Add(Me.TxtC01CIA)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BoxNPP)
        Me.Controls.Add(Me.BoxCanPdo)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BoxUso)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0101b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0101b"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents LblMsg As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtC01AX8 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX7 As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Numer As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtDireccion As System.Windows.Forms.RichTextBox
    Friend WithEvents TxtC01NomL As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TxtC01CdC As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtC01AX6 As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtC01AX5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX4 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC01MNY2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01MNY1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NPP As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX3 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtC01CTA As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC01TF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01EJR As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01PDO As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CAN As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01SAV As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01USO As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NITc As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01RIFc As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01TF1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NOM As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CIA As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BoxNPP As System.Windows.Forms.ComboBox
    Friend WithEvents BoxCanPdo As System.Windows.Forms.ComboBox
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BoxUso As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Public WithEvents LblTit As System.Windows.Forms.Label
End Class
