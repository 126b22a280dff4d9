<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In0201a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In0201a))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblTip = New System.Windows.Forms.Label()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LblUso = New System.Windows.Forms.Label()
        Me.LblSit = New System.Windows.Forms.Label()
        Me.LblPob = New System.Windows.Forms.Label()
        Me.LblReg = New System.Windows.Forms.Label()
        Me.TxtSit = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TxtFehEgr = New System.Windows.Forms.TextBox()
        Me.LblFechaRet = New System.Windows.Forms.Label()
        Me.TxtFehIng = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtUso = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtReg = New System.Windows.Forms.TextBox()
        Me.TxtMail = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtZop = New System.Windows.Forms.TextBox()
        Me.TxtFax = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblEdo = New System.Windows.Forms.Label()
        Me.TxtEdo = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtPob = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtTlf1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtDir = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCodAge = New System.Windows.Forms.TextBox()
        Me.TxtCodCia = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblNamAge = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblNamCia = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblTip)
        Me.Panel1.Controls.Add(Me.TxtTip)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.LblUso)
        Me.Panel1.Controls.Add(Me.LblSit)
        Me.Panel1.Controls.Add(Me.LblPob)
        Me.Panel1.Controls.Add(Me.LblReg)
        Me.Panel1.Controls.Add(Me.TxtSit)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.TxtFehEgr)
        Me.Panel1.Controls.Add(Me.LblFechaRet)
        Me.Panel1.Controls.Add(Me.TxtFehIng)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.TxtUso)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.TxtReg)
        Me.Panel1.Controls.Add(Me.TxtMail)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TxtZop)
        Me.Panel1.Controls.Add(Me.TxtFax)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.LblEdo)
        Me.Panel1.Controls.Add(Me.TxtEdo)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TxtPob)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TxtTlf1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TxtDir)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TxtCodAge)
        Me.Panel1.Controls.Add(Me.TxtCodCia)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LblNamAge)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblNamCia)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Location = New System.Drawing.Point(18, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(845, 430)
        Me.Panel1.TabIndex = 1
        '
        'LblTip
        '
        Me.LblTip.AutoSize = True
        Me.LblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTip.ForeColor = System.Drawing.Color.Navy
        Me.LblTip.Location = New System.Drawing.Point(186, 330)
        Me.LblTip.Name = "LblTip"
        Me.LblTip.Size = New System.Drawing.Size(16, 16)
        Me.LblTip.TabIndex = 183
        Me.LblTip.Text = "- "
        '
        'TxtTip
        '
        Me.TxtTip.BackColor = System.Drawing.Color.Linen
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.Location = New System.Drawing.Point(146, 330)
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.ReadOnly = True
        Me.TxtTip.Size = New System.Drawing.Size(36, 22)
        Me.TxtTip.TabIndex = 182
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 333)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 16)
        Me.Label11.TabIndex = 181
        Me.Label11.Text = "Tipo de Agencia:"
        '
        'LblUso
        '
        Me.LblUso.AutoSize = True
        Me.LblUso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUso.ForeColor = System.Drawing.Color.Navy
        Me.LblUso.Location = New System.Drawing.Point(186, 305)
        Me.LblUso.Name = "LblUso"
        Me.LblUso.Size = New System.Drawing.Size(16, 16)
        Me.LblUso.TabIndex = 180
        Me.LblUso.Text = "- "
        '
        'LblSit
        '
        Me.LblSit.AutoSize = True
        Me.LblSit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSit.ForeColor = System.Drawing.Color.Navy
        Me.LblSit.Location = New System.Drawing.Point(186, 280)
        Me.LblSit.Name = "LblSit"
        Me.LblSit.Size = New System.Drawing.Size(16, 16)
        Me.LblSit.TabIndex = 179
        Me.LblSit.Text = "- "
        '
        'LblPob
        '
        Me.LblPob.AutoSize = True
        Me.LblPob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPob.ForeColor = System.Drawing.Color.Navy
        Me.LblPob.Location = New System.Drawing.Point(186, 180)
        Me.LblPob.Name = "LblPob"
        Me.LblPob.Size = New System.Drawing.Size(16, 16)
        Me.LblPob.TabIndex = 176
        Me.LblPob.Text = "- "
        '
        'LblReg
        '
        Me.LblReg.AutoSize = True
        Me.LblReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblReg.ForeColor = System.Drawing.Color.Navy
        Me.LblReg.Location = New System.Drawing.Point(186, 205)
        Me.LblReg.Name = "LblReg"
        Me.LblReg.Size = New System.Drawing.Size(16, 16)
        Me.LblReg.TabIndex = 164
        Me.LblReg.Text = "- "
        '
        'TxtSit
        '
        Me.TxtSit.BackColor = System.Drawing.Color.Linen
        Me.TxtSit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSit.Location = New System.Drawing.Point(146, 280)
        Me.TxtSit.Name = "TxtSit"
        Me.TxtSit.ReadOnly = True
        Me.TxtSit.Size = New System.Drawing.Size(36, 22)
        Me.TxtSit.TabIndex = 174
        Me.TxtSit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(18, 283)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 16)
        Me.Label30.TabIndex = 173
        Me.Label30.Text = "Situación:"
        '
        'TxtFehEgr
        '
        Me.TxtFehEgr.BackColor = System.Drawing.Color.Linen
        Me.TxtFehEgr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFehEgr.Location = New System.Drawing.Point(650, 305)
        Me.TxtFehEgr.Name = "TxtFehEgr"
        Me.TxtFehEgr.ReadOnly = True
        Me.TxtFehEgr.Size = New System.Drawing.Size(176, 22)
        Me.TxtFehEgr.TabIndex = 172
        Me.TxtFehEgr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblFechaRet
        '
        Me.LblFechaRet.AutoSize = True
        Me.LblFechaRet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFechaRet.Location = New System.Drawing.Point(513, 307)
        Me.LblFechaRet.Name = "LblFechaRet"
        Me.LblFechaRet.Size = New System.Drawing.Size(126, 16)
        Me.LblFechaRet.TabIndex = 171
        Me.LblFechaRet.Text = "Fecha de Retiro :"
        '
        'TxtFehIng
        '
        Me.TxtFehIng.BackColor = System.Drawing.Color.Linen
        Me.TxtFehIng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFehIng.Location = New System.Drawing.Point(650, 280)
        Me.TxtFehIng.Name = "TxtFehIng"
        Me.TxtFehIng.ReadOnly = True
        Me.TxtFehIng.Size = New System.Drawing.Size(176, 22)
        Me.TxtFehIng.TabIndex = 168
        Me.TxtFehIng.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(461, 283)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(179, 16)
        Me.Label27.TabIndex = 167
        Me.Label27.Text = "Fecha de Incorporación :"
        '
        'TxtUso
        '
        Me.TxtUso.BackColor = System.Drawing.Color.Linen
        Me.TxtUso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUso.Location = New System.Drawing.Point(146, 305)
        Me.TxtUso.Name = "TxtUso"
        Me.TxtUso.ReadOnly = True
        Me.TxtUso.Size = New System.Drawing.Size(36, 22)
        Me.TxtUso.TabIndex = 170
        Me.TxtUso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(18, 308)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 16)
        Me.Label25.TabIndex = 169
        Me.Label25.Text = "Uso :"
        '
        'TxtReg
        '
        Me.TxtReg.BackColor = System.Drawing.Color.Linen
        Me.TxtReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtReg.Location = New System.Drawing.Point(146, 205)
        Me.TxtReg.Name = "TxtReg"
        Me.TxtReg.ReadOnly = True
        Me.TxtReg.Size = New System.Drawing.Size(36, 22)
        Me.TxtReg.TabIndex = 163
        Me.TxtReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtMail
        '
        Me.TxtMail.BackColor = System.Drawing.Color.Linen
        Me.TxtMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMail.Location = New System.Drawing.Point(146, 355)
        Me.TxtMail.Name = "TxtMail"
        Me.TxtMail.ReadOnly = True
        Me.TxtMail.Size = New System.Drawing.Size(400, 22)
        Me.TxtMail.TabIndex = 166
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(21, 358)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 16)
        Me.Label17.TabIndex = 165
        Me.Label17.Text = "E - MAIL :"
        '
        'TxtZop
        '
        Me.TxtZop.BackColor = System.Drawing.Color.Linen
        Me.TxtZop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtZop.Location = New System.Drawing.Point(146, 230)
        Me.TxtZop.Name = "TxtZop"
        Me.TxtZop.ReadOnly = True
        Me.TxtZop.Size = New System.Drawing.Size(160, 22)
        Me.TxtZop.TabIndex = 160
        Me.TxtZop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFax
        '
        Me.TxtFax.BackColor = System.Drawing.Color.Linen
        Me.TxtFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFax.Location = New System.Drawing.Point(650, 255)
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.ReadOnly = True
        Me.TxtFax.Size = New System.Drawing.Size(176, 22)
        Me.TxtFax.TabIndex = 162
        Me.TxtFax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(603, 257)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 16)
        Me.Label18.TabIndex = 161
        Me.Label18.Text = "Fax :"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(18, 233)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(94, 16)
        Me.Label23.TabIndex = 159
        Me.Label23.Text = "Zona Postal:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(18, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 16)
        Me.Label13.TabIndex = 158
        Me.Label13.Text = "Región :"
        '
        'LblEdo
        '
        Me.LblEdo.AutoSize = True
        Me.LblEdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEdo.ForeColor = System.Drawing.Color.Navy
        Me.LblEdo.Location = New System.Drawing.Point(186, 155)
        Me.LblEdo.Name = "LblEdo"
        Me.LblEdo.Size = New System.Drawing.Size(16, 16)
        Me.LblEdo.TabIndex = 175
        Me.LblEdo.Text = "- "
        '
        'TxtEdo
        '
        Me.TxtEdo.BackColor = System.Drawing.Color.Linen
        Me.TxtEdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEdo.Location = New System.Drawing.Point(146, 155)
        Me.TxtEdo.Name = "TxtEdo"
        Me.TxtEdo.ReadOnly = True
        Me.TxtEdo.Size = New System.Drawing.Size(36, 22)
        Me.TxtEdo.TabIndex = 157
        Me.TxtEdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 16)
        Me.Label8.TabIndex = 156
        Me.Label8.Text = "Estado :"
        '
        'TxtPob
        '
        Me.TxtPob.BackColor = System.Drawing.Color.Linen
        Me.TxtPob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPob.Location = New System.Drawing.Point(146, 180)
        Me.TxtPob.Name = "TxtPob"
        Me.TxtPob.ReadOnly = True
        Me.TxtPob.Size = New System.Drawing.Size(36, 22)
        Me.TxtPob.TabIndex = 155
        Me.TxtPob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(18, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 18)
        Me.Label7.TabIndex = 154
        Me.Label7.Text = "Ciudad :"
        '
        'TxtTlf1
        '
        Me.TxtTlf1.BackColor = System.Drawing.Color.Linen
        Me.TxtTlf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTlf1.Location = New System.Drawing.Point(146, 255)
        Me.TxtTlf1.Name = "TxtTlf1"
        Me.TxtTlf1.ReadOnly = True
        Me.TxtTlf1.Size = New System.Drawing.Size(160, 22)
        Me.TxtTlf1.TabIndex = 153
        Me.TxtTlf1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 16)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Telefono 1 :"
        '
        'TxtDir
        '
        Me.TxtDir.BackColor = System.Drawing.Color.Linen
        Me.TxtDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDir.Location = New System.Drawing.Point(146, 130)
        Me.TxtDir.Name = "TxtDir"
        Me.TxtDir.ReadOnly = True
        Me.TxtDir.Size = New System.Drawing.Size(680, 22)
        Me.TxtDir.TabIndex = 151
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 16)
        Me.Label2.TabIndex = 150
        Me.Label2.Text = "Dirección"
        '
        'TxtCodAge
        '
        Me.TxtCodAge.BackColor = System.Drawing.Color.Bisque
        Me.TxtCodAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodAge.Location = New System.Drawing.Point(146, 93)
        Me.TxtCodAge.Name = "TxtCodAge"
        Me.TxtCodAge.ReadOnly = True
        Me.TxtCodAge.Size = New System.Drawing.Size(36, 22)
        Me.TxtCodAge.TabIndex = 148
        Me.TxtCodAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCodCia
        '
        Me.TxtCodCia.BackColor = System.Drawing.Color.Bisque
        Me.TxtCodCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodCia.Location = New System.Drawing.Point(146, 69)
        Me.TxtCodCia.Name = "TxtCodCia"
        Me.TxtCodCia.ReadOnly = True
        Me.TxtCodCia.Size = New System.Drawing.Size(36, 22)
        Me.TxtCodCia.TabIndex = 145
        Me.TxtCodCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(21, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(711, 36)
        Me.Label1.TabIndex = 143
        Me.Label1.Text = "  Muestra todos los Datos de Sucursales y/o Agencias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNamAge
        '
        Me.LblNamAge.AutoSize = True
        Me.LblNamAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamAge.ForeColor = System.Drawing.Color.Navy
        Me.LblNamAge.Location = New System.Drawing.Point(186, 93)
        Me.LblNamAge.Name = "LblNamAge"
        Me.LblNamAge.Size = New System.Drawing.Size(12, 16)
        Me.LblNamAge.TabIndex = 149
        Me.LblNamAge.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 16)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "Agencia:"
        '
        'LblNamCia
        '
        Me.LblNamCia.AutoSize = True
        Me.LblNamCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamCia.ForeColor = System.Drawing.Color.Navy
        Me.LblNamCia.Location = New System.Drawing.Point(186, 69)
        Me.LblNamCia.Name = "LblNamCia"
        Me.LblNamCia.Size = New System.Drawing.Size(12, 16)
        Me.LblNamCia.TabIndex = 146
        Me.LblNamCia.Text = "-"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 16)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "Compañía :"
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(738, 22)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(88, 36)
        Me.BtnSalir.TabIndex = 142
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'In0201a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 467)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In0201a"
        Me.Text = "In0201a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblTip As System.Windows.Forms.Label
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LblUso As System.Windows.Forms.Label
    Friend WithEvents LblSit As System.Windows.Forms.Label
    Friend WithEvents LblPob As System.Windows.Forms.Label
    Friend WithEvents LblReg As System.Windows.Forms.Label
    Friend WithEvents TxtSit As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TxtFehEgr As System.Windows.Forms.TextBox
    Friend WithEvents LblFechaRet As System.Windows.Forms.Label
    Friend WithEvents TxtFehIng As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtUso As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtReg As System.Windows.Forms.TextBox
    Friend WithEvents TxtMail As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtZop As System.Windows.Forms.TextBox
    Friend WithEvents TxtFax As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblEdo As System.Windows.Forms.Label
    Friend WithEvents TxtEdo As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtPob As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtTlf1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDir As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodAge As System.Windows.Forms.TextBox
    Friend WithEvents TxtCodCia As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblNamAge As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblNamCia As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
