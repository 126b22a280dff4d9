<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0501f
    Inherits System.Windows.Forms.Form

    'Descartar reemplazos de formulario para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0501f))
        Me.TxtNom = New System.Windows.Forms.TextBox()
        Me.TxtCaj = New System.Windows.Forms.TextBox()
        Me.TxtDiv = New System.Windows.Forms.TextBox()
        Me.TxtSuc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblP05Sys = New System.Windows.Forms.Label()
        Me.LblP05Usr = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtVen = New System.Windows.Forms.TextBox()
        Me.CBInv = New System.Windows.Forms.ComboBox()
        Me.PanINV = New System.Windows.Forms.Panel()
        Me.CkInv5 = New System.Windows.Forms.CheckBox()
        Me.CkInv4 = New System.Windows.Forms.CheckBox()
        Me.CkInv3 = New System.Windows.Forms.CheckBox()
        Me.CkInv2 = New System.Windows.Forms.CheckBox()
        Me.CkInv1 = New System.Windows.Forms.CheckBox()
        Me.LblInv0 = New System.Windows.Forms.Label()
        Me.PanFAC = New System.Windows.Forms.Panel()
        Me.CkFac4 = New System.Windows.Forms.CheckBox()
        Me.CkFac3 = New System.Windows.Forms.CheckBox()
        Me.CkFac2 = New System.Windows.Forms.CheckBox()
        Me.CkFac1 = New System.Windows.Forms.CheckBox()
        Me.LblFac0 = New System.Windows.Forms.Label()
        Me.CBFac = New System.Windows.Forms.ComboBox()
        Me.PanCXC = New System.Windows.Forms.Panel()
        Me.CkCxc4 = New System.Windows.Forms.CheckBox()
        Me.CkCxc3 = New System.Windows.Forms.CheckBox()
        Me.CkCxc2 = New System.Windows.Forms.CheckBox()
        Me.CkCxc1 = New System.Windows.Forms.CheckBox()
        Me.LblCxc0 = New System.Windows.Forms.Label()
        Me.CBCxC = New System.Windows.Forms.ComboBox()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.BtnEli = New System.Windows.Forms.Button()
        Me.LblP05Cia = New System.Windows.Forms.Label()
        Me.LblNivel = New System.Windows.Forms.Label()
        Me.PanINV.SuspendLayout()
        Me.PanFAC.SuspendLayout()
        Me.PanCXC.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtNom
        '
        Me.TxtNom.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNom.Location = New System.Drawing.Point(185, 232)
        Me.TxtNom.MaxLength = 6
        Me.TxtNom.Name = "TxtNom"
        Me.TxtNom.Size = New System.Drawing.Size(71, 22)
        Me.TxtNom.TabIndex = 139
        Me.TxtNom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCaj
        '
        Me.TxtCaj.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCaj.Location = New System.Drawing.Point(185, 207)
        Me.TxtCaj.MaxLength = 2
        Me.TxtCaj.Name = "TxtCaj"
        Me.TxtCaj.Size = New System.Drawing.Size(40, 22)
        Me.TxtCaj.TabIndex = 138
        Me.TxtCaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtDiv
        '
        Me.TxtDiv.BackColor = System.Drawing.SystemColors.Info
        Me.TxtDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDiv.Location = New System.Drawing.Point(185, 182)
        Me.TxtDiv.MaxLength = 1
        Me.TxtDiv.Name = "TxtDiv"
        Me.TxtDiv.Size = New System.Drawing.Size(40, 22)
        Me.TxtDiv.TabIndex = 137
        Me.TxtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtSuc
        '
        Me.TxtSuc.BackColor = System.Drawing.SystemColors.Info
        Me.TxtSuc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSuc.Location = New System.Drawing.Point(185, 157)
        Me.TxtSuc.MaxLength = 2
        Me.TxtSuc.Name = "TxtSuc"
        Me.TxtSuc.Size = New System.Drawing.Size(40, 22)
        Me.TxtSuc.TabIndex = 136
        Me.TxtSuc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(34, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 25)
        Me.Label2.TabIndex = 142
        Me.Label2.Text = "Usuario:  "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(34, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 141
        Me.Label3.Text = "Sistema:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Franklin Gothic Demi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(34, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(550, 40)
        Me.Label1.TabIndex = 140
        Me.Label1.Text = "Acceso a los Modulos de Facturacion y Cuentas por Cobrar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Solo Para Usuarios con Nivel de s" & _
    "eguridad entre 3 y 9"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(34, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 25)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Compañia:  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(34, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 24)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "1. Agencia: "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblP05Sys
        '
        Me.LblP05Sys.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblP05Sys.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblP05Sys.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblP05Sys.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblP05Sys.Location = New System.Drawing.Point(178, 73)
        Me.LblP05Sys.Name = "LblP05Sys"
        Me.LblP05Sys.Size = New System.Drawing.Size(205, 25)
        Me.LblP05Sys.TabIndex = 149
        Me.LblP05Sys.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblP05Usr
        '
        Me.LblP05Usr.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblP05Usr.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblP05Usr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblP05Usr.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblP05Usr.Location = New System.Drawing.Point(178, 98)
        Me.LblP05Usr.Name = "LblP05Usr"
        Me.LblP05Usr.Size = New System.Drawing.Size(405, 25)
        Me.LblP05Usr.TabIndex = 150
        Me.LblP05Usr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(34, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 24)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "2. Division: "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(34, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 24)
        Me.Label8.TabIndex = 152
        Me.Label8.Text = "3. Nro. de Caja: "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(34, 230)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 24)
        Me.Label9.TabIndex = 153
        Me.Label9.Text = "5. Cod. Nomina: "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Location = New System.Drawing.Point(34, 255)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 24)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "6. Cod. Vendedor: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtVen
        '
        Me.TxtVen.BackColor = System.Drawing.SystemColors.Info
        Me.TxtVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVen.Location = New System.Drawing.Point(185, 257)
        Me.TxtVen.MaxLength = 6
        Me.TxtVen.Name = "TxtVen"
        Me.TxtVen.Size = New System.Drawing.Size(71, 22)
        Me.TxtVen.TabIndex = 154
        Me.TxtVen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CBInv
        '
        Me.CBInv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBInv.FormattingEnabled = True
        Me.CBInv.Items.AddRange(New Object() {"N:  INVENTARIO (No Tiene Acceso)", "S:   INVENTARIO ( Si   Tiene Acceso)", "L:  INVENTARIO  ( Acceso Limitado) "})
        Me.CBInv.Location = New System.Drawing.Point(620, 75)
        Me.CBInv.Name = "CBInv"
        Me.CBInv.Size = New System.Drawing.Size(340, 24)
        Me.CBInv.TabIndex = 156
        '
        'PanINV
        '
        Me.PanINV.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PanINV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanINV.Controls.Add(Me.CkInv5)
        Me.PanINV.Controls.Add(Me.CkInv4)
        Me.PanINV.Controls.Add(Me.CkInv3)
        Me.PanINV.Controls.Add(Me.CkInv2)
        Me.PanINV.Controls.Add(Me.CkInv1)
        Me.PanINV.Location = New System.Drawing.Point(588, 100)
        Me.PanINV.Name = "PanINV"
        Me.PanINV.Size = New System.Drawing.Size(372, 140)
        Me.PanINV.TabIndex = 161
        '
        'CkInv5
        '
        Me.CkInv5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkInv5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkInv5.Location = New System.Drawing.Point(24, 108)
        Me.CkInv5.Name = "CkInv5"
        Me.CkInv5.Size = New System.Drawing.Size(330, 24)
        Me.CkInv5.TabIndex = 171
        Me.CkInv5.Text = "Puede Hacer Recolecta de Materiales Venta"
        Me.CkInv5.UseVisualStyleBackColor = True
        '
        'CkInv4
        '
        Me.CkInv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkInv4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkInv4.Location = New System.Drawing.Point(24, 82)
        Me.CkInv4.Name = "CkInv4"
        Me.CkInv4.Size = New System.Drawing.Size(330, 24)
        Me.CkInv4.TabIndex = 170
        Me.CkInv4.Text = "Puede Hacer Transferencias"
        Me.CkInv4.UseVisualStyleBackColor = True
        '
        'CkInv3
        '
        Me.CkInv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkInv3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkInv3.Location = New System.Drawing.Point(24, 56)
        Me.CkInv3.Name = "CkInv3"
        Me.CkInv3.Size = New System.Drawing.Size(330, 24)
        Me.CkInv3.TabIndex = 169
        Me.CkInv3.Text = "Puede Hacer AJUSTES INV."
        Me.CkInv3.UseVisualStyleBackColor = True
        '
        'CkInv2
        '
        Me.CkInv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkInv2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkInv2.Location = New System.Drawing.Point(24, 30)
        Me.CkInv2.Name = "CkInv2"
        Me.CkInv2.Size = New System.Drawing.Size(330, 24)
        Me.CkInv2.TabIndex = 168
        Me.CkInv2.Text = "Puede Hacer COMPRAS"
        Me.CkInv2.UseVisualStyleBackColor = True
        '
        'CkInv1
        '
        Me.CkInv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkInv1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkInv1.Location = New System.Drawing.Point(24, 4)
        Me.CkInv1.Name = "CkInv1"
        Me.CkInv1.Size = New System.Drawing.Size(330, 24)
        Me.CkInv1.TabIndex = 167
        Me.CkInv1.Text = "Productos: Incorporar / Mod."
        Me.CkInv1.UseVisualStyleBackColor = True
        '
        'LblInv0
        '
        Me.LblInv0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblInv0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInv0.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblInv0.Location = New System.Drawing.Point(588, 75)
        Me.LblInv0.Name = "LblInv0"
        Me.LblInv0.Size = New System.Drawing.Size(30, 24)
        Me.LblInv0.TabIndex = 162
        Me.LblInv0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanFAC
        '
        Me.PanFAC.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PanFAC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanFAC.Controls.Add(Me.CkFac4)
        Me.PanFAC.Controls.Add(Me.CkFac3)
        Me.PanFAC.Controls.Add(Me.CkFac2)
        Me.PanFAC.Controls.Add(Me.CkFac1)
        Me.PanFAC.Location = New System.Drawing.Point(588, 281)
        Me.PanFAC.Name = "PanFAC"
        Me.PanFAC.Size = New System.Drawing.Size(373, 140)
        Me.PanFAC.TabIndex = 162
        '
        'CkFac4
        '
        Me.CkFac4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFac4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkFac4.Location = New System.Drawing.Point(24, 82)
        Me.CkFac4.Name = "CkFac4"
        Me.CkFac4.Size = New System.Drawing.Size(330, 24)
        Me.CkFac4.TabIndex = 166
        Me.CkFac4.Text = "Puede Solicitar Productos"
        Me.CkFac4.UseVisualStyleBackColor = True
        '
        'CkFac3
        '
        Me.CkFac3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFac3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkFac3.Location = New System.Drawing.Point(24, 56)
        Me.CkFac3.Name = "CkFac3"
        Me.CkFac3.Size = New System.Drawing.Size(330, 24)
        Me.CkFac3.TabIndex = 165
        Me.CkFac3.Text = "Hacer Devoluciones / Anulaciones "
        Me.CkFac3.UseVisualStyleBackColor = True
        '
        'CkFac2
        '
        Me.CkFac2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFac2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkFac2.Location = New System.Drawing.Point(24, 30)
        Me.CkFac2.Name = "CkFac2"
        Me.CkFac2.Size = New System.Drawing.Size(330, 24)
        Me.CkFac2.TabIndex = 164
        Me.CkFac2.Text = "Hacer Factura Credito"
        Me.CkFac2.UseVisualStyleBackColor = True
        '
        'CkFac1
        '
        Me.CkFac1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFac1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkFac1.Location = New System.Drawing.Point(24, 4)
        Me.CkFac1.Name = "CkFac1"
        Me.CkFac1.Size = New System.Drawing.Size(330, 24)
        Me.CkFac1.TabIndex = 163
        Me.CkFac1.Text = "Hacer Factura Contado"
        Me.CkFac1.UseVisualStyleBackColor = True
        '
        'LblFac0
        '
        Me.LblFac0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFac0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFac0.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFac0.Location = New System.Drawing.Point(588, 255)
        Me.LblFac0.Name = "LblFac0"
        Me.LblFac0.Size = New System.Drawing.Size(30, 24)
        Me.LblFac0.TabIndex = 162
        Me.LblFac0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBFac
        '
        Me.CBFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBFac.FormattingEnabled = True
        Me.CBFac.Items.AddRange(New Object() {"N:  FACTURACION (No Tiene Acceso)", "S:   FACTURACION ( Si   Tiene Acceso)", "L:   FACTURACION ( Acceso Limitado) "})
        Me.CBFac.Location = New System.Drawing.Point(620, 255)
        Me.CBFac.Name = "CBFac"
        Me.CBFac.Size = New System.Drawing.Size(340, 24)
        Me.CBFac.TabIndex = 156
        '
        'PanCXC
        '
        Me.PanCXC.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.PanCXC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanCXC.Controls.Add(Me.CkCxc4)
        Me.PanCXC.Controls.Add(Me.CkCxc3)
        Me.PanCXC.Controls.Add(Me.CkCxc2)
        Me.PanCXC.Controls.Add(Me.CkCxc1)
        Me.PanCXC.Location = New System.Drawing.Point(588, 462)
        Me.PanCXC.Name = "PanCXC"
        Me.PanCXC.Size = New System.Drawing.Size(372, 140)
        Me.PanCXC.TabIndex = 163
        '
        'CkCxc4
        '
        Me.CkCxc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCxc4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkCxc4.Location = New System.Drawing.Point(24, 82)
        Me.CkCxc4.Name = "CkCxc4"
        Me.CkCxc4.Size = New System.Drawing.Size(330, 24)
        Me.CkCxc4.TabIndex = 170
        Me.CkCxc4.Text = "Puede Aprobar Fac. Credito"
        Me.CkCxc4.UseVisualStyleBackColor = True
        '
        'CkCxc3
        '
        Me.CkCxc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCxc3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkCxc3.Location = New System.Drawing.Point(24, 56)
        Me.CkCxc3.Name = "CkCxc3"
        Me.CkCxc3.Size = New System.Drawing.Size(330, 24)
        Me.CkCxc3.TabIndex = 169
        Me.CkCxc3.Text = "Puede Hacer N/Db. y N/Cr."
        Me.CkCxc3.UseVisualStyleBackColor = True
        '
        'CkCxc2
        '
        Me.CkCxc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCxc2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkCxc2.Location = New System.Drawing.Point(24, 30)
        Me.CkCxc2.Name = "CkCxc2"
        Me.CkCxc2.Size = New System.Drawing.Size(330, 24)
        Me.CkCxc2.TabIndex = 168
        Me.CkCxc2.Text = "Puede Grabar Cobranza"
        Me.CkCxc2.UseVisualStyleBackColor = True
        '
        'CkCxc1
        '
        Me.CkCxc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCxc1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.CkCxc1.Location = New System.Drawing.Point(24, 4)
        Me.CkCxc1.Name = "CkCxc1"
        Me.CkCxc1.Size = New System.Drawing.Size(330, 24)
        Me.CkCxc1.TabIndex = 167
        Me.CkCxc1.Text = "Clientes: Incorporar./Mod."
        Me.CkCxc1.UseVisualStyleBackColor = True
        '
        'LblCxc0
        '
        Me.LblCxc0.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCxc0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCxc0.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCxc0.Location = New System.Drawing.Point(588, 436)
        Me.LblCxc0.Name = "LblCxc0"
        Me.LblCxc0.Size = New System.Drawing.Size(30, 24)
        Me.LblCxc0.TabIndex = 162
        Me.LblCxc0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBCxC
        '
        Me.CBCxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBCxC.FormattingEnabled = True
        Me.CBCxC.Items.AddRange(New Object() {"N:  Cuentas Por Cobrar  (No Tiene Acceso)", "S:   Cuentas Por Cobrar  ( Si   Tiene Acceso)", "L:   Cuentas Por Cobrar  ( Acceso Limitado) "})
        Me.CBCxC.Location = New System.Drawing.Point(620, 436)
        Me.CBCxC.Name = "CBCxC"
        Me.CBCxC.Size = New System.Drawing.Size(340, 24)
        Me.CBCxC.TabIndex = 156
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblMsg.Location = New System.Drawing.Point(34, 612)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(927, 25)
        Me.LblMsg.TabIndex = 169
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.RichTextBox1.Location = New System.Drawing.Point(38, 287)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(299, 134)
        Me.RichTextBox1.TabIndex = 170
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Location = New System.Drawing.Point(800, 26)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 36)
        Me.BtnEnter.TabIndex = 165
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(890, 27)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(70, 36)
        Me.BtnExit.TabIndex = 164
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.LANMEDEX_Logo_Contrast
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(37, 491)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 100)
        Me.PictureBox1.TabIndex = 168
        Me.PictureBox1.TabStop = False
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnMod.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMod.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMod.Location = New System.Drawing.Point(710, 26)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(70, 36)
        Me.BtnMod.TabIndex = 167
        Me.BtnMod.Text = "AGREGAR"
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'BtnEli
        '
        Me.BtnEli.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnEli.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnEli.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEli.Location = New System.Drawing.Point(620, 26)
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Size = New System.Drawing.Size(70, 36)
        Me.BtnEli.TabIndex = 166
        Me.BtnEli.Text = "ELIMINAR"
        Me.BtnEli.UseVisualStyleBackColor = False
        '
        'LblP05Cia
        '
        Me.LblP05Cia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblP05Cia.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblP05Cia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblP05Cia.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblP05Cia.Location = New System.Drawing.Point(178, 123)
        Me.LblP05Cia.Name = "LblP05Cia"
        Me.LblP05Cia.Size = New System.Drawing.Size(405, 25)
        Me.LblP05Cia.TabIndex = 171
        Me.LblP05Cia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNivel
        '
        Me.LblNivel.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblNivel.Font = New System.Drawing.Font("Franklin Gothic Book", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNivel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNivel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNivel.Location = New System.Drawing.Point(383, 73)
        Me.LblNivel.Name = "LblNivel"
        Me.LblNivel.Size = New System.Drawing.Size(200, 25)
        Me.LblNivel.TabIndex = 172
        Me.LblNivel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pa0501f
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(993, 646)
        Me.Controls.Add(Me.LblNivel)
        Me.Controls.Add(Me.LblP05Cia)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnMod)
        Me.Controls.Add(Me.BtnEli)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblCxc0)
        Me.Controls.Add(Me.CBCxC)
        Me.Controls.Add(Me.LblFac0)
        Me.Controls.Add(Me.CBFac)
        Me.Controls.Add(Me.PanCXC)
        Me.Controls.Add(Me.LblInv0)
        Me.Controls.Add(Me.CBInv)
        Me.Controls.Add(Me.PanFAC)
        Me.Controls.Add(Me.PanINV)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtVen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblP05Usr)
        Me.Controls.Add(Me.LblP05Sys)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtNom)
        Me.Controls.Add(Me.TxtCaj)
        Me.Controls.Add(Me.TxtDiv)
        Me.Controls.Add(Me.TxtSuc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0501f"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0501f"
        Me.PanINV.ResumeLayout(False)
        Me.PanFAC.ResumeLayout(False)
        Me.PanCXC.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtNom As System.Windows.Forms.TextBox
    Friend WithEvents TxtCaj As System.Windows.Forms.TextBox
    Friend WithEvents TxtDiv As System.Windows.Forms.TextBox
    Friend WithEvents TxtSuc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblP05Sys As System.Windows.Forms.Label
    Friend WithEvents LblP05Usr As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtVen As System.Windows.Forms.TextBox
    Friend WithEvents CBInv As System.Windows.Forms.ComboBox
    Friend WithEvents PanINV As System.Windows.Forms.Panel
    Friend WithEvents LblInv0 As System.Windows.Forms.Label
    Friend WithEvents PanFAC As System.Windows.Forms.Panel
    Friend WithEvents LblFac0 As System.Windows.Forms.Label
    Friend WithEvents CBFac As System.Windows.Forms.ComboBox
    Friend WithEvents PanCXC As System.Windows.Forms.Panel
    Friend WithEvents LblCxc0 As System.Windows.Forms.Label
    Friend WithEvents CBCxC As System.Windows.Forms.ComboBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnEli As System.Windows.Forms.Button
    Friend WithEvents BtnMod As System.Windows.Forms.Button
    Friend WithEvents CkFac1 As System.Windows.Forms.CheckBox
    Friend WithEvents CkFac3 As System.Windows.Forms.CheckBox
    Friend WithEvents CkFac2 As System.Windows.Forms.CheckBox
    Friend WithEvents CkFac4 As System.Windows.Forms.CheckBox
    Friend WithEvents CkInv4 As System.Windows.Forms.CheckBox
    Friend WithEvents CkInv3 As System.Windows.Forms.CheckBox
    Friend WithEvents CkInv2 As System.Windows.Forms.CheckBox
    Friend WithEvents CkInv1 As System.Windows.Forms.CheckBox
    Friend WithEvents CkCxc4 As System.Windows.Forms.CheckBox
    Friend WithEvents CkCxc3 As System.Windows.Forms.CheckBox
    Friend WithEvents CkCxc2 As System.Windows.Forms.CheckBox
    Friend WithEvents CkCxc1 As System.Windows.Forms.CheckBox
    Friend WithEvents CkInv5 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LblP05Cia As Label
    Friend WithEvents LblNivel As Label
End Class
