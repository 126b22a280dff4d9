<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0101a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CC0101a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblModo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC01Cod = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC01Rf1 = New System.Windows.Forms.TextBox()
        Me.TxtC01Rf2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC01NamL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC01Dcm = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC01Rif = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC01Nit = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtC01Di1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtC01Di2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtC01Edo = New System.Windows.Forms.TextBox()
        Me.LblC01Edo = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtC01Pob = New System.Windows.Forms.TextBox()
        Me.LblC01Pob = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC01Zop = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtC01Tlf = New System.Windows.Forms.TextBox()
        Me.TxtC01Tlf2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtC01Fax = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtC01Mail = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboC01Tde = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.BoxC01Sit = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtC01Tdc = New System.Windows.Forms.TextBox()
        Me.LblC01FInc = New System.Windows.Forms.Label()
        Me.LblC01FehM = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnCC0401a = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Ficha de Clientes"
        '
        'LblModo
        '
        Me.LblModo.AutoSize = True
        Me.LblModo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblModo.ForeColor = System.Drawing.Color.Black
        Me.LblModo.Location = New System.Drawing.Point(300, 14)
        Me.LblModo.Name = "LblModo"
        Me.LblModo.TabIndex = 1
        Me.LblModo.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Codigo:"
        '
        'TxtC01Cod
        '
        Me.TxtC01Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Cod.Location = New System.Drawing.Point(160, 50)
        Me.TxtC01Cod.Name = "TxtC01Cod"
        Me.TxtC01Cod.ReadOnly = True
        Me.TxtC01Cod.Size = New System.Drawing.Size(80, 20)
        Me.TxtC01Cod.TabIndex = 3
        Me.TxtC01Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(260, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Cedula / RIF:"
        '
        'TxtC01Rf1
        '
        Me.TxtC01Rf1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Rf1.Location = New System.Drawing.Point(380, 50)
        Me.TxtC01Rf1.Name = "TxtC01Rf1"
        Me.TxtC01Rf1.ReadOnly = True
        Me.TxtC01Rf1.Size = New System.Drawing.Size(25, 20)
        Me.TxtC01Rf1.TabIndex = 5
        '
        'TxtC01Rf2
        '
        Me.TxtC01Rf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Rf2.Location = New System.Drawing.Point(410, 50)
        Me.TxtC01Rf2.Name = "TxtC01Rf2"
        Me.TxtC01Rf2.ReadOnly = True
        Me.TxtC01Rf2.Size = New System.Drawing.Size(100, 20)
        Me.TxtC01Rf2.TabIndex = 6
        Me.TxtC01Rf2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Nombre:"
        '
        'TxtC01NamL
        '
        Me.TxtC01NamL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01NamL.Location = New System.Drawing.Point(160, 80)
        Me.TxtC01NamL.MaxLength = 60
        Me.TxtC01NamL.Name = "TxtC01NamL"
        Me.TxtC01NamL.Size = New System.Drawing.Size(450, 20)
        Me.TxtC01NamL.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Denom. Comercial:"
        '
        'TxtC01Dcm
        '
        Me.TxtC01Dcm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Dcm.Location = New System.Drawing.Point(160, 110)
        Me.TxtC01Dcm.MaxLength = 40
        Me.TxtC01Dcm.Name = "TxtC01Dcm"
        Me.TxtC01Dcm.Size = New System.Drawing.Size(330, 20)
        Me.TxtC01Dcm.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "R.I.F.:"
        '
        'TxtC01Rif
        '
        Me.TxtC01Rif.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Rif.Location = New System.Drawing.Point(160, 140)
        Me.TxtC01Rif.MaxLength = 20
        Me.TxtC01Rif.Name = "TxtC01Rif"
        Me.TxtC01Rif.Size = New System.Drawing.Size(150, 20)
        Me.TxtC01Rif.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(330, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "N.I.T.:"
        '
        'TxtC01Nit
        '
        Me.TxtC01Nit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Nit.Location = New System.Drawing.Point(400, 140)
        Me.TxtC01Nit.MaxLength = 20
        Me.TxtC01Nit.Name = "TxtC01Nit"
        Me.TxtC01Nit.Size = New System.Drawing.Size(150, 20)
        Me.TxtC01Nit.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(20, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Direccion 1:"
        '
        'TxtC01Di1
        '
        Me.TxtC01Di1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Di1.Location = New System.Drawing.Point(160, 170)
        Me.TxtC01Di1.MaxLength = 40
        Me.TxtC01Di1.Name = "TxtC01Di1"
        Me.TxtC01Di1.Size = New System.Drawing.Size(330, 20)
        Me.TxtC01Di1.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(20, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Direccion 2:"
        '
        'TxtC01Di2
        '
        Me.TxtC01Di2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Di2.Location = New System.Drawing.Point(160, 200)
        Me.TxtC01Di2.MaxLength = 40
        Me.TxtC01Di2.Name = "TxtC01Di2"
        Me.TxtC01Di2.Size = New System.Drawing.Size(330, 20)
        Me.TxtC01Di2.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(20, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Estado:"
        '
        'TxtC01Edo
        '
        Me.TxtC01Edo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Edo.Location = New System.Drawing.Point(160, 230)
        Me.TxtC01Edo.MaxLength = 3
        Me.TxtC01Edo.Name = "TxtC01Edo"
        Me.TxtC01Edo.Size = New System.Drawing.Size(50, 20)
        Me.TxtC01Edo.TabIndex = 20
        Me.TxtC01Edo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC01Edo
        '
        Me.LblC01Edo.BackColor = System.Drawing.Color.White
        Me.LblC01Edo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC01Edo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01Edo.ForeColor = System.Drawing.Color.Black
        Me.LblC01Edo.Location = New System.Drawing.Point(220, 230)
        Me.LblC01Edo.Name = "LblC01Edo"
        Me.LblC01Edo.Size = New System.Drawing.Size(270, 22)
        Me.LblC01Edo.TabIndex = 21
        Me.LblC01Edo.Text = " "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(20, 262)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Poblacion:"
        '
        'TxtC01Pob
        '
        Me.TxtC01Pob.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Pob.Location = New System.Drawing.Point(160, 260)
        Me.TxtC01Pob.MaxLength = 4
        Me.TxtC01Pob.Name = "TxtC01Pob"
        Me.TxtC01Pob.Size = New System.Drawing.Size(50, 20)
        Me.TxtC01Pob.TabIndex = 23
        Me.TxtC01Pob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblC01Pob
        '
        Me.LblC01Pob.BackColor = System.Drawing.Color.White
        Me.LblC01Pob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblC01Pob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01Pob.ForeColor = System.Drawing.Color.Black
        Me.LblC01Pob.Location = New System.Drawing.Point(220, 260)
        Me.LblC01Pob.Name = "LblC01Pob"
        Me.LblC01Pob.Size = New System.Drawing.Size(270, 22)
        Me.LblC01Pob.TabIndex = 24
        Me.LblC01Pob.Text = " "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(20, 292)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Zona Postal:"
        '
        'TxtC01Zop
        '
        Me.TxtC01Zop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Zop.Location = New System.Drawing.Point(160, 290)
        Me.TxtC01Zop.MaxLength = 10
        Me.TxtC01Zop.Name = "TxtC01Zop"
        Me.TxtC01Zop.Size = New System.Drawing.Size(80, 20)
        Me.TxtC01Zop.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(20, 322)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Telefonos:"
        '
        'TxtC01Tlf
        '
        Me.TxtC01Tlf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Tlf.Location = New System.Drawing.Point(160, 320)
        Me.TxtC01Tlf.MaxLength = 20
        Me.TxtC01Tlf.Name = "TxtC01Tlf"
        Me.TxtC01Tlf.Size = New System.Drawing.Size(150, 20)
        Me.TxtC01Tlf.TabIndex = 28
        '
        'TxtC01Tlf2
        '
        Me.TxtC01Tlf2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Tlf2.Location = New System.Drawing.Point(320, 320)
        Me.TxtC01Tlf2.MaxLength = 20
        Me.TxtC01Tlf2.Name = "TxtC01Tlf2"
        Me.TxtC01Tlf2.Size = New System.Drawing.Size(150, 20)
        Me.TxtC01Tlf2.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(20, 352)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Fax:"
        '
        'TxtC01Fax
        '
        Me.TxtC01Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Fax.Location = New System.Drawing.Point(160, 350)
        Me.TxtC01Fax.MaxLength = 20
        Me.TxtC01Fax.Name = "TxtC01Fax"
        Me.TxtC01Fax.Size = New System.Drawing.Size(150, 20)
        Me.TxtC01Fax.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(20, 382)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "Correo:"
        '
        'TxtC01Mail
        '
        Me.TxtC01Mail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Mail.Location = New System.Drawing.Point(160, 380)
        Me.TxtC01Mail.MaxLength = 60
        Me.TxtC01Mail.Name = "TxtC01Mail"
        Me.TxtC01Mail.Size = New System.Drawing.Size(330, 20)
        Me.TxtC01Mail.TabIndex = 33
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(20, 412)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Tipo de Cliente:"
        '
        'ComboC01Tde
        '
        Me.ComboC01Tde.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboC01Tde.FormattingEnabled = True
        Me.ComboC01Tde.Location = New System.Drawing.Point(160, 410)
        Me.ComboC01Tde.Name = "ComboC01Tde"
        Me.ComboC01Tde.Size = New System.Drawing.Size(250, 21)
        Me.ComboC01Tde.TabIndex = 35
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(20, 442)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Situacion:"
        '
        'BoxC01Sit
        '
        Me.BoxC01Sit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxC01Sit.FormattingEnabled = True
        Me.BoxC01Sit.Items.AddRange(New Object() {"A-Activo", "R-Retirado", "I-Inactivo"})
        Me.BoxC01Sit.Location = New System.Drawing.Point(160, 440)
        Me.BoxC01Sit.Name = "BoxC01Sit"
        Me.BoxC01Sit.Size = New System.Drawing.Size(160, 21)
        Me.BoxC01Sit.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(20, 472)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Tipo Doc.:"
        '
        'TxtC01Tdc
        '
        Me.TxtC01Tdc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01Tdc.Location = New System.Drawing.Point(160, 470)
        Me.TxtC01Tdc.MaxLength = 2
        Me.TxtC01Tdc.Name = "TxtC01Tdc"
        Me.TxtC01Tdc.Size = New System.Drawing.Size(50, 20)
        Me.TxtC01Tdc.TabIndex = 39
        '
        'LblC01FInc
        '
        Me.LblC01FInc.AutoSize = True
        Me.LblC01FInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01FInc.ForeColor = System.Drawing.Color.Black
        Me.LblC01FInc.Location = New System.Drawing.Point(20, 505)
        Me.LblC01FInc.Name = "LblC01FInc"
        Me.LblC01FInc.TabIndex = 40
        Me.LblC01FInc.Text = " "
        '
        'LblC01FehM
        '
        Me.LblC01FehM.AutoSize = True
        Me.LblC01FehM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC01FehM.ForeColor = System.Drawing.Color.Black
        Me.LblC01FehM.Location = New System.Drawing.Point(260, 505)
        Me.LblC01FehM.Name = "LblC01FehM"
        Me.LblC01FehM.TabIndex = 41
        Me.LblC01FehM.Text = " "
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(640, 50)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(75, 60)
        Me.BtnValidar.TabIndex = 42
        Me.BtnValidar.Text = ""
        Me.BtnValidar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.Color.White
        Me.BtnGrabar.Location = New System.Drawing.Point(640, 120)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGrabar.Size = New System.Drawing.Size(75, 60)
        Me.BtnGrabar.TabIndex = 43
        Me.BtnGrabar.Text = ""
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnCC0401a
        '
        Me.BtnCC0401a.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnCC0401a.BackgroundImage = My.Resources.Resources.Settings
        Me.BtnCC0401a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCC0401a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCC0401a.ForeColor = System.Drawing.Color.White
        Me.BtnCC0401a.Location = New System.Drawing.Point(640, 190)
        Me.BtnCC0401a.Name = "BtnCC0401a"
        Me.BtnCC0401a.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCC0401a.Size = New System.Drawing.Size(75, 60)
        Me.BtnCC0401a.TabIndex = 44
        Me.BtnCC0401a.Text = "x Cia"
        Me.BtnCC0401a.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnCC0401a.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(640, 260)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 45
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CC0101a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(740, 540)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnCC0401a)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.LblC01FehM)
        Me.Controls.Add(Me.LblC01FInc)
        Me.Controls.Add(Me.TxtC01Tdc)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.BoxC01Sit)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ComboC01Tde)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtC01Mail)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TxtC01Fax)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtC01Tlf2)
        Me.Controls.Add(Me.TxtC01Tlf)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtC01Zop)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.LblC01Pob)
        Me.Controls.Add(Me.TxtC01Pob)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LblC01Edo)
        Me.Controls.Add(Me.TxtC01Edo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtC01Di2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtC01Di1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtC01Nit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC01Rif)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC01Dcm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC01NamL)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC01Rf2)
        Me.Controls.Add(Me.TxtC01Rf1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC01Cod)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblModo)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CC0101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0101a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents LblModo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Cod As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Rf1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01Rf2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtC01NamL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Dcm As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Rif As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Nit As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Di1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Di2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Edo As System.Windows.Forms.TextBox
    Friend WithEvents LblC01Edo As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Pob As System.Windows.Forms.TextBox
    Friend WithEvents LblC01Pob As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Zop As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Tlf As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01Tlf2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Fax As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Mail As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboC01Tde As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BoxC01Sit As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtC01Tdc As System.Windows.Forms.TextBox
    Friend WithEvents LblC01FInc As System.Windows.Forms.Label
    Friend WithEvents LblC01FehM As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnCC0401a As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
