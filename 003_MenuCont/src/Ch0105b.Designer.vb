<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0105b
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
        Me.TxtC01AX3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC01AX2 = New System.Windows.Forms.TextBox()
        Me.TxtC01AX1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC01NomL = New System.Windows.Forms.TextBox()
        Me.LblC01CAN = New System.Windows.Forms.Label()
        Me.LblC01NPP = New System.Windows.Forms.Label()
        Me.LblC01USO = New System.Windows.Forms.Label()
        Me.TxtC01MNY2 = New System.Windows.Forms.TextBox()
        Me.TxtC01MNY1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtC01NPP = New System.Windows.Forms.TextBox()
        Me.TxtC01CTA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC01TF2 = New System.Windows.Forms.TextBox()
        Me.TxtC01EJR = New System.Windows.Forms.TextBox()
        Me.TxtC01PDO = New System.Windows.Forms.TextBox()
        Me.TxtC01CAN = New System.Windows.Forms.TextBox()
        Me.TxtC01SAV = New System.Windows.Forms.TextBox()
        Me.TxtC01USO = New System.Windows.Forms.TextBox()
        Me.TxtC01NITc = New System.Windows.Forms.TextBox()
        Me.TxtC01RIFC = New System.Windows.Forms.TextBox()
        Me.TxtC01TF1 = New System.Windows.Forms.TextBox()
        Me.TxtC01DI2 = New System.Windows.Forms.TextBox()
        Me.TxtC01DI1 = New System.Windows.Forms.TextBox()
        Me.TxtC01NOM = New System.Windows.Forms.TextBox()
        Me.TxtC01CIA = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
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
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TxtC01CdC
        '
        Me.TxtC01CdC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01CdC.BackColor = System.Drawing.Color.White
        Me.TxtC01CdC.Location = New System.Drawing.Point(302, 440)
        Me.TxtC01CdC.Name = "TxtC01CdC"
        Me.TxtC01CdC.ReadOnly = True
        Me.TxtC01CdC.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CdC.TabIndex = 224
        Me.TxtC01CdC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(70, 441)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(202, 16)
        Me.Label7.TabIndex = 225
        Me.Label7.Text = "Centro de Costo de Nomina:"
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(700, 422)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(111, 15)
        Me.Label18.TabIndex = 223
        Me.Label18.Text = "Directores de la Empresa"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(534, 422)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(110, 15)
        Me.Label19.TabIndex = 222
        Me.Label19.Text = "Proveedores Extranjeros"
        '
        'TxtC01AX6
        '
        Me.TxtC01AX6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX6.BackColor = System.Drawing.Color.White
        Me.TxtC01AX6.Location = New System.Drawing.Point(654, 417)
        Me.TxtC01AX6.Name = "TxtC01AX6"
        Me.TxtC01AX6.ReadOnly = True
        Me.TxtC01AX6.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX6.TabIndex = 216
        Me.TxtC01AX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(348, 421)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(109, 15)
        Me.Label22.TabIndex = 221
        Me.Label22.Text = "Proveedores Nacionales"
        '
        'TxtC01AX5
        '
        Me.TxtC01AX5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX5.BackColor = System.Drawing.Color.White
        Me.TxtC01AX5.Location = New System.Drawing.Point(486, 417)
        Me.TxtC01AX5.Name = "TxtC01AX5"
        Me.TxtC01AX5.ReadOnly = True
        Me.TxtC01AX5.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX5.TabIndex = 215
        Me.TxtC01AX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC01AX4
        '
        Me.TxtC01AX4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX4.BackColor = System.Drawing.Color.White
        Me.TxtC01AX4.Location = New System.Drawing.Point(302, 417)
        Me.TxtC01AX4.Name = "TxtC01AX4"
        Me.TxtC01AX4.ReadOnly = True
        Me.TxtC01AX4.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX4.TabIndex = 214
        Me.TxtC01AX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(700, 397)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(90, 15)
        Me.Label12.TabIndex = 220
        Me.Label12.Text = "Clientes Extranjeros"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(534, 397)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 15)
        Me.Label1.TabIndex = 219
        Me.Label1.Text = "Clientes Nacionales"
        '
        'TxtC01AX3
        '
        Me.TxtC01AX3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX3.BackColor = System.Drawing.Color.White
        Me.TxtC01AX3.Location = New System.Drawing.Point(654, 392)
        Me.TxtC01AX3.Name = "TxtC01AX3"
        Me.TxtC01AX3.ReadOnly = True
        Me.TxtC01AX3.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX3.TabIndex = 213
        Me.TxtC01AX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(348, 396)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(101, 15)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Personal de la Nomina"
        '
        'TxtC01AX2
        '
        Me.TxtC01AX2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX2.BackColor = System.Drawing.Color.White
        Me.TxtC01AX2.Location = New System.Drawing.Point(486, 392)
        Me.TxtC01AX2.Name = "TxtC01AX2"
        Me.TxtC01AX2.ReadOnly = True
        Me.TxtC01AX2.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX2.TabIndex = 212
        Me.TxtC01AX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC01AX1
        '
        Me.TxtC01AX1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01AX1.BackColor = System.Drawing.Color.White
        Me.TxtC01AX1.Location = New System.Drawing.Point(302, 392)
        Me.TxtC01AX1.Name = "TxtC01AX1"
        Me.TxtC01AX1.ReadOnly = True
        Me.TxtC01AX1.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01AX1.TabIndex = 211
        Me.TxtC01AX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(70, 396)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(189, 16)
        Me.Label5.TabIndex = 217
        Me.Label5.Text = "Nro. de Auxiliar Standard: "
        '
        'TxtC01NomL
        '
        Me.TxtC01NomL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01NomL.BackColor = System.Drawing.Color.White
        Me.TxtC01NomL.Location = New System.Drawing.Point(350, 122)
        Me.TxtC01NomL.Name = "TxtC01NomL"
        Me.TxtC01NomL.ReadOnly = True
        Me.TxtC01NomL.Size = New System.Drawing.Size(464, 20)
        Me.TxtC01NomL.TabIndex = 210
        '
        'LblC01CAN
        '
        Me.LblC01CAN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01CAN.AutoSize = True
        Me.LblC01CAN.BackColor = System.Drawing.SystemColors.Control
        Me.LblC01CAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC01CAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01CAN.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblC01CAN.Location = New System.Drawing.Point(350, 333)
        Me.LblC01CAN.Name = "LblC01CAN"
        Me.LblC01CAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01CAN.Size = New System.Drawing.Size(13, 16)
        Me.LblC01CAN.TabIndex = 209
        Me.LblC01CAN.Text = "-"
        '
        'LblC01NPP
        '
        Me.LblC01NPP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01NPP.AutoSize = True
        Me.LblC01NPP.BackColor = System.Drawing.SystemColors.Control
        Me.LblC01NPP.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC01NPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01NPP.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblC01NPP.Location = New System.Drawing.Point(350, 471)
        Me.LblC01NPP.Name = "LblC01NPP"
        Me.LblC01NPP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01NPP.Size = New System.Drawing.Size(13, 16)
        Me.LblC01NPP.TabIndex = 208
        Me.LblC01NPP.Text = "-"
        '
        'LblC01USO
        '
        Me.LblC01USO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblC01USO.AutoSize = True
        Me.LblC01USO.BackColor = System.Drawing.SystemColors.Control
        Me.LblC01USO.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC01USO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01USO.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblC01USO.Location = New System.Drawing.Point(350, 259)
        Me.LblC01USO.Name = "LblC01USO"
        Me.LblC01USO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC01USO.Size = New System.Drawing.Size(17, 16)
        Me.LblC01USO.TabIndex = 207
        Me.LblC01USO.Text = "- "
        '
        'TxtC01MNY2
        '
        Me.TxtC01MNY2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01MNY2.BackColor = System.Drawing.Color.White
        Me.TxtC01MNY2.Location = New System.Drawing.Point(302, 527)
        Me.TxtC01MNY2.Name = "TxtC01MNY2"
        Me.TxtC01MNY2.ReadOnly = True
        Me.TxtC01MNY2.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01MNY2.TabIndex = 187
        '
        'TxtC01MNY1
        '
        Me.TxtC01MNY1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01MNY1.BackColor = System.Drawing.Color.White
        Me.TxtC01MNY1.Location = New System.Drawing.Point(302, 503)
        Me.TxtC01MNY1.Name = "TxtC01MNY1"
        Me.TxtC01MNY1.ReadOnly = True
        Me.TxtC01MNY1.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01MNY1.TabIndex = 185
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(70, 527)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(125, 16)
        Me.Label8.TabIndex = 206
        Me.Label8.Text = "Moneda Alterna: "
        '
        'TxtC01NPP
        '
        Me.TxtC01NPP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01NPP.BackColor = System.Drawing.Color.White
        Me.TxtC01NPP.Location = New System.Drawing.Point(302, 471)
        Me.TxtC01NPP.Name = "TxtC01NPP"
        Me.TxtC01NPP.ReadOnly = True
        Me.TxtC01NPP.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01NPP.TabIndex = 205
        '
        'TxtC01CTA
        '
        Me.TxtC01CTA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01CTA.BackColor = System.Drawing.Color.White
        Me.TxtC01CTA.Location = New System.Drawing.Point(302, 285)
        Me.TxtC01CTA.Name = "TxtC01CTA"
        Me.TxtC01CTA.ReadOnly = True
        Me.TxtC01CTA.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CTA.TabIndex = 180
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(70, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(185, 16)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "Usa el Código de la Cia.: "
        '
        'TxtC01TF2
        '
        Me.TxtC01TF2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01TF2.BackColor = System.Drawing.Color.White
        Me.TxtC01TF2.Location = New System.Drawing.Point(598, 207)
        Me.TxtC01TF2.Name = "TxtC01TF2"
        Me.TxtC01TF2.ReadOnly = True
        Me.TxtC01TF2.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01TF2.TabIndex = 177
        '
        'TxtC01EJR
        '
        Me.TxtC01EJR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01EJR.BackColor = System.Drawing.Color.White
        Me.TxtC01EJR.Location = New System.Drawing.Point(350, 357)
        Me.TxtC01EJR.Name = "TxtC01EJR"
        Me.TxtC01EJR.ReadOnly = True
        Me.TxtC01EJR.Size = New System.Drawing.Size(72, 20)
        Me.TxtC01EJR.TabIndex = 183
        '
        'TxtC01PDO
        '
        Me.TxtC01PDO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01PDO.BackColor = System.Drawing.Color.White
        Me.TxtC01PDO.Location = New System.Drawing.Point(302, 357)
        Me.TxtC01PDO.Name = "TxtC01PDO"
        Me.TxtC01PDO.ReadOnly = True
        Me.TxtC01PDO.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01PDO.TabIndex = 182
        '
        'TxtC01CAN
        '
        Me.TxtC01CAN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01CAN.BackColor = System.Drawing.Color.White
        Me.TxtC01CAN.Location = New System.Drawing.Point(302, 333)
        Me.TxtC01CAN.Name = "TxtC01CAN"
        Me.TxtC01CAN.ReadOnly = True
        Me.TxtC01CAN.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CAN.TabIndex = 198
        '
        'TxtC01SAV
        '
        Me.TxtC01SAV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01SAV.BackColor = System.Drawing.Color.White
        Me.TxtC01SAV.Location = New System.Drawing.Point(302, 309)
        Me.TxtC01SAV.Name = "TxtC01SAV"
        Me.TxtC01SAV.ReadOnly = True
        Me.TxtC01SAV.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01SAV.TabIndex = 181
        '
        'TxtC01USO
        '
        Me.TxtC01USO.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01USO.BackColor = System.Drawing.Color.White
        Me.TxtC01USO.Location = New System.Drawing.Point(302, 259)
        Me.TxtC01USO.Name = "TxtC01USO"
        Me.TxtC01USO.ReadOnly = True
        Me.TxtC01USO.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01USO.TabIndex = 194
        '
        'TxtC01NITc
        '
        Me.TxtC01NITc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01NITc.BackColor = System.Drawing.Color.White
        Me.TxtC01NITc.Location = New System.Drawing.Point(598, 231)
        Me.TxtC01NITc.Name = "TxtC01NITc"
        Me.TxtC01NITc.ReadOnly = True
        Me.TxtC01NITc.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01NITc.TabIndex = 179
        '
        'TxtC01RIFC
        '
        Me.TxtC01RIFC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01RIFC.BackColor = System.Drawing.Color.White
        Me.TxtC01RIFC.Location = New System.Drawing.Point(302, 231)
        Me.TxtC01RIFC.Name = "TxtC01RIFC"
        Me.TxtC01RIFC.ReadOnly = True
        Me.TxtC01RIFC.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01RIFC.TabIndex = 178
        '
        'TxtC01TF1
        '
        Me.TxtC01TF1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01TF1.BackColor = System.Drawing.Color.White
        Me.TxtC01TF1.Location = New System.Drawing.Point(302, 207)
        Me.TxtC01TF1.Name = "TxtC01TF1"
        Me.TxtC01TF1.ReadOnly = True
        Me.TxtC01TF1.Size = New System.Drawing.Size(216, 20)
        Me.TxtC01TF1.TabIndex = 176
        '
        'TxtC01DI2
        '
        Me.TxtC01DI2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01DI2.BackColor = System.Drawing.Color.White
        Me.TxtC01DI2.Location = New System.Drawing.Point(302, 183)
        Me.TxtC01DI2.Name = "TxtC01DI2"
        Me.TxtC01DI2.ReadOnly = True
        Me.TxtC01DI2.Size = New System.Drawing.Size(512, 20)
        Me.TxtC01DI2.TabIndex = 175
        '
        'TxtC01DI1
        '
        Me.TxtC01DI1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01DI1.BackColor = System.Drawing.Color.White
        Me.TxtC01DI1.Location = New System.Drawing.Point(302, 159)
        Me.TxtC01DI1.Name = "TxtC01DI1"
        Me.TxtC01DI1.ReadOnly = True
        Me.TxtC01DI1.Size = New System.Drawing.Size(512, 20)
        Me.TxtC01DI1.TabIndex = 174
        '
        'TxtC01NOM
        '
        Me.TxtC01NOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01NOM.BackColor = System.Drawing.Color.White
        Me.TxtC01NOM.Location = New System.Drawing.Point(350, 98)
        Me.TxtC01NOM.Name = "TxtC01NOM"
        Me.TxtC01NOM.ReadOnly = True
        Me.TxtC01NOM.Size = New System.Drawing.Size(464, 20)
        Me.TxtC01NOM.TabIndex = 173
        '
        'TxtC01CIA
        '
        Me.TxtC01CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC01CIA.BackColor = System.Drawing.Color.White
        Me.TxtC01CIA.Location = New System.Drawing.Point(302, 98)
        Me.TxtC01CIA.Name = "TxtC01CIA"
        Me.TxtC01CIA.ReadOnly = True
        Me.TxtC01CIA.Size = New System.Drawing.Size(40, 20)
        Me.TxtC01CIA.TabIndex = 172
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(70, 183)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(82, 16)
        Me.Label20.TabIndex = 189
        Me.Label20.Text = "Dirección2"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(70, 503)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(120, 16)
        Me.Label15.TabIndex = 201
        Me.Label15.Text = "Moneda Oficial: "
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(350, 309)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(245, 16)
        Me.Label3.TabIndex = 196
        Me.Label3.Text = "No cuente el que está en proceso "
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(542, 231)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(53, 16)
        Me.Label25.TabIndex = 192
        Me.Label25.Text = "N.I.T.: "
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(70, 471)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(233, 16)
        Me.Label21.TabIndex = 200
        Me.Label21.Text = "Nivel de Carga de Presupuesto: "
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(70, 159)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(74, 16)
        Me.Label38.TabIndex = 188
        Me.Label38.Text = "Dirección"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(70, 259)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(152, 16)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "Status de Uso Actual"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(70, 309)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(219, 16)
        Me.Label13.TabIndex = 195
        Me.Label13.Text = "Cant. de Ejercicios a Guardar: "
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(70, 333)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(167, 16)
        Me.Label10.TabIndex = 197
        Me.Label10.Text = "Cantidad de Períodos: "
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(70, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(70, 16)
        Me.Label11.TabIndex = 190
        Me.Label11.Text = "Telefono"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(70, 357)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(231, 16)
        Me.Label14.TabIndex = 199
        Me.Label14.Text = "Período y Ejercicio en Proceso: "
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(70, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(132, 16)
        Me.Label9.TabIndex = 191
        Me.Label9.Text = "Número de R.I.F.: "
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(70, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(154, 16)
        Me.Label4.TabIndex = 186
        Me.Label4.Text = "Codigo de Compañía"
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(703, 539)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(111, 30)
        Me.BtnSalir.TabIndex = 184
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.BackColor = System.Drawing.Color.SteelBlue
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(302, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(512, 25)
        Me.Label17.TabIndex = 202
        Me.Label17.Text = "Consulta de Todos los Datos de Una Compañía"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch0105b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(884, 601)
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
        Me.Controls.Add(Me.TxtC01AX3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC01AX2)
        Me.Controls.Add(Me.TxtC01AX1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC01NomL)
        Me.Controls.Add(Me.LblC01CAN)
        Me.Controls.Add(Me.LblC01NPP)
        Me.Controls.Add(Me.LblC01USO)
        Me.Controls.Add(Me.TxtC01MNY2)
        Me.Controls.Add(Me.TxtC01MNY1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtC01NPP)
        Me.Controls.Add(Me.TxtC01CTA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC01TF2)
        Me.Controls.Add(Me.TxtC01EJR)
        Me.Controls.Add(Me.TxtC01PDO)
        Me.Controls.Add(Me.TxtC01CAN)
        Me.Controls.Add(Me.TxtC01SAV)
        Me.Controls.Add(Me.TxtC01USO)
        Me.Controls.Add(Me.TxtC01NITc)
        Me.Controls.Add(Me.TxtC01RIFC)
        Me.Controls.Add(Me.TxtC01TF1)
        Me.Controls.Add(Me.TxtC01DI2)
        Me.Controls.Add(Me.TxtC01DI1)
        Me.Controls.Add(Me.TxtC01NOM)
        Me.Controls.Add(Me.TxtC01CIA)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label15)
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
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch0105b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch0105b"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents TxtC01AX3 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtC01AX2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01AX1 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtC01NomL As System.Windows.Forms.TextBox
    Public WithEvents LblC01CAN As System.Windows.Forms.Label
    Public WithEvents LblC01NPP As System.Windows.Forms.Label
    Public WithEvents LblC01USO As System.Windows.Forms.Label
    Friend WithEvents TxtC01MNY2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01MNY1 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtC01NPP As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CTA As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC01TF2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01EJR As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01PDO As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CAN As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01SAV As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01USO As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NITc As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01RIFC As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01TF1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01DI2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01DI1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01NOM As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CIA As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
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
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents Label17 As System.Windows.Forms.Label
End Class
