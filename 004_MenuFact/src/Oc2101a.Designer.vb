<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc2101a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Oc2101a))
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtO11FacMes = New System.Windows.Forms.TextBox()
        Me.TxtO11Moneda = New System.Windows.Forms.TextBox()
        Me.TxtO11Fact = New System.Windows.Forms.TextBox()
        Me.TxtO11CostoD = New System.Windows.Forms.TextBox()
        Me.TxtO11Ciclo = New System.Windows.Forms.TextBox()
        Me.TxtO11FSegr = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnGenerar = New System.Windows.Forms.Button()
        Me.TxtO11Meses = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblSubNam = New System.Windows.Forms.Label()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.TxtO11Sub = New System.Windows.Forms.TextBox()
        Me.TxtO11Lin = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtO11TpoRep = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.TxtO11Cia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtO11Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtO11Orden = New System.Windows.Forms.TextBox()
        Me.TxtFechaHasta = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtO11CostoH = New System.Windows.Forms.TextBox()
        Me.BarraProgreso = New System.Windows.Forms.ProgressBar()
        Me.TxtFechaFact = New System.Windows.Forms.TextBox()
        Me.TxtFechaDesde = New System.Windows.Forms.TextBox()
        Me.TxtProcesados = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.TxtI21Prv = New System.Windows.Forms.TextBox()
        Me.TxtI21Cod = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtO11Lin2 = New System.Windows.Forms.TextBox()
        Me.TxtO11Sub2 = New System.Windows.Forms.TextBox()
        Me.LblProceso = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(207, 227)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(231, 20)
        Me.Label3.TabIndex = 238
        Me.Label3.Text = "12- Meses para Obtener Pregunta 11:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11FacMes
        '
        Me.TxtO11FacMes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11FacMes.Location = New System.Drawing.Point(448, 227)
        Me.TxtO11FacMes.Name = "TxtO11FacMes"
        Me.TxtO11FacMes.ReadOnly = True
        Me.TxtO11FacMes.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11FacMes.TabIndex = 210
        Me.TxtO11FacMes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Moneda
        '
        Me.TxtO11Moneda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Moneda.Location = New System.Drawing.Point(637, 167)
        Me.TxtO11Moneda.Name = "TxtO11Moneda"
        Me.TxtO11Moneda.ReadOnly = True
        Me.TxtO11Moneda.Size = New System.Drawing.Size(30, 20)
        Me.TxtO11Moneda.TabIndex = 237
        Me.TxtO11Moneda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Fact
        '
        Me.TxtO11Fact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Fact.Location = New System.Drawing.Point(448, 197)
        Me.TxtO11Fact.Name = "TxtO11Fact"
        Me.TxtO11Fact.ReadOnly = True
        Me.TxtO11Fact.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Fact.TabIndex = 209
        Me.TxtO11Fact.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11CostoD
        '
        Me.TxtO11CostoD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11CostoD.Location = New System.Drawing.Point(448, 167)
        Me.TxtO11CostoD.Name = "TxtO11CostoD"
        Me.TxtO11CostoD.ReadOnly = True
        Me.TxtO11CostoD.Size = New System.Drawing.Size(91, 20)
        Me.TxtO11CostoD.TabIndex = 207
        Me.TxtO11CostoD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Ciclo
        '
        Me.TxtO11Ciclo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Ciclo.Location = New System.Drawing.Point(448, 137)
        Me.TxtO11Ciclo.Name = "TxtO11Ciclo"
        Me.TxtO11Ciclo.ReadOnly = True
        Me.TxtO11Ciclo.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Ciclo.TabIndex = 206
        Me.TxtO11Ciclo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11FSegr
        '
        Me.TxtO11FSegr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11FSegr.Location = New System.Drawing.Point(448, 107)
        Me.TxtO11FSegr.Name = "TxtO11FSegr"
        Me.TxtO11FSegr.ReadOnly = True
        Me.TxtO11FSegr.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11FSegr.TabIndex = 205
        Me.TxtO11FSegr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(207, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(231, 20)
        Me.Label1.TabIndex = 236
        Me.Label1.Text = "11- Cantidad MINIMA de Facturas:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(207, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(231, 20)
        Me.Label12.TabIndex = 235
        Me.Label12.Text = "10- Costo Maximo del Producto:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(207, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(231, 20)
        Me.Label11.TabIndex = 234
        Me.Label11.Text = "09- Ciclo Administrativo (Meses)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(207, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(231, 20)
        Me.Label8.TabIndex = 233
        Me.Label8.Text = "08- Factor de Seguridad (Meses)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(207, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(231, 20)
        Me.Label7.TabIndex = 232
        Me.Label7.Text = "07- Tiempo de Reposicion (meses)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnGenerar
        '
        Me.BtnGenerar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnGenerar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnGenerar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGenerar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGenerar.Location = New System.Drawing.Point(446, 10)
        Me.BtnGenerar.Name = "BtnGenerar"
        Me.BtnGenerar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGenerar.Size = New System.Drawing.Size(100, 50)
        Me.BtnGenerar.TabIndex = 211
        Me.BtnGenerar.Text = "&Generar Datos"
        Me.BtnGenerar.UseVisualStyleBackColor = False
        '
        'TxtO11Meses
        '
        Me.TxtO11Meses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Meses.Location = New System.Drawing.Point(448, 47)
        Me.TxtO11Meses.Name = "TxtO11Meses"
        Me.TxtO11Meses.ReadOnly = True
        Me.TxtO11Meses.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11Meses.TabIndex = 231
        Me.TxtO11Meses.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(207, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(231, 20)
        Me.Label9.TabIndex = 230
        Me.Label9.Text = "06- Cantidad de Meses de Venta:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSubNam
        '
        Me.LblSubNam.AutoSize = True
        Me.LblSubNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblSubNam.Location = New System.Drawing.Point(207, 149)
        Me.LblSubNam.Name = "LblSubNam"
        Me.LblSubNam.Size = New System.Drawing.Size(67, 16)
        Me.LblSubNam.TabIndex = 229
        Me.LblSubNam.Text = "Sub Linea"
        Me.LblSubNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLinNam
        '
        Me.LblLinNam.AutoSize = True
        Me.LblLinNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblLinNam.Location = New System.Drawing.Point(207, 124)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(40, 16)
        Me.LblLinNam.TabIndex = 226
        Me.LblLinNam.Text = "Linea"
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Sub
        '
        Me.TxtO11Sub.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Sub.Location = New System.Drawing.Point(165, 149)
        Me.TxtO11Sub.Name = "TxtO11Sub"
        Me.TxtO11Sub.ReadOnly = True
        Me.TxtO11Sub.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Sub.TabIndex = 4
        Me.TxtO11Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Lin
        '
        Me.TxtO11Lin.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Lin.Location = New System.Drawing.Point(165, 124)
        Me.TxtO11Lin.Name = "TxtO11Lin"
        Me.TxtO11Lin.ReadOnly = True
        Me.TxtO11Lin.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Lin.TabIndex = 3
        Me.TxtO11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(17, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 22)
        Me.Label6.TabIndex = 227
        Me.Label6.Text = "04- Sub-Linea :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(17, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 22)
        Me.Label5.TabIndex = 224
        Me.Label5.Text = "03- Linea :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11TpoRep
        '
        Me.TxtO11TpoRep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11TpoRep.Location = New System.Drawing.Point(448, 77)
        Me.TxtO11TpoRep.Name = "TxtO11TpoRep"
        Me.TxtO11TpoRep.ReadOnly = True
        Me.TxtO11TpoRep.Size = New System.Drawing.Size(50, 20)
        Me.TxtO11TpoRep.TabIndex = 204
        Me.TxtO11TpoRep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(564, 10)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(100, 50)
        Me.BtnSalir.TabIndex = 215
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTipNam
        '
        Me.LblTipNam.AutoSize = True
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblTipNam.Location = New System.Drawing.Point(207, 99)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(35, 16)
        Me.LblTipNam.TabIndex = 223
        Me.LblTipNam.Text = "Tipo"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.AutoSize = True
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblCiaNam.Location = New System.Drawing.Point(207, 74)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(30, 16)
        Me.LblCiaNam.TabIndex = 220
        Me.LblCiaNam.Text = "Cia."
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Cia
        '
        Me.TxtO11Cia.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Cia.Location = New System.Drawing.Point(165, 74)
        Me.TxtO11Cia.Name = "TxtO11Cia"
        Me.TxtO11Cia.ReadOnly = True
        Me.TxtO11Cia.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Cia.TabIndex = 1
        Me.TxtO11Cia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 22)
        Me.Label2.TabIndex = 218
        Me.Label2.Text = "01- Compañia  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Tip
        '
        Me.TxtO11Tip.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Tip.Location = New System.Drawing.Point(165, 99)
        Me.TxtO11Tip.Name = "TxtO11Tip"
        Me.TxtO11Tip.ReadOnly = True
        Me.TxtO11Tip.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Tip.TabIndex = 2
        Me.TxtO11Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(17, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(140, 22)
        Me.Label4.TabIndex = 221
        Me.Label4.Text = "02- Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Location = New System.Drawing.Point(18, 10)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(420, 48)
        Me.Label28.TabIndex = 216
        Me.Label28.Text = "Calculo de FALLA, Minimos y Maximos segun Parametros"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TxtO11Orden)
        Me.GroupBox1.Controls.Add(Me.TxtFechaHasta)
        Me.GroupBox1.Controls.Add(Me.BtnGenerar)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.BtnSalir)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtO11Tip)
        Me.GroupBox1.Controls.Add(Me.TxtO11Cia)
        Me.GroupBox1.Controls.Add(Me.LblCiaNam)
        Me.GroupBox1.Controls.Add(Me.LblTipNam)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TxtO11Lin)
        Me.GroupBox1.Controls.Add(Me.TxtO11Sub)
        Me.GroupBox1.Controls.Add(Me.LblLinNam)
        Me.GroupBox1.Controls.Add(Me.LblSubNam)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(52, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(683, 209)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(16, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 22)
        Me.Label18.TabIndex = 232
        Me.Label18.Text = "05- Rango de Costo :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Orden
        '
        Me.TxtO11Orden.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Orden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Orden.Location = New System.Drawing.Point(164, 174)
        Me.TxtO11Orden.Name = "TxtO11Orden"
        Me.TxtO11Orden.ReadOnly = True
        Me.TxtO11Orden.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Orden.TabIndex = 231
        Me.TxtO11Orden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFechaHasta
        '
        Me.TxtFechaHasta.BackColor = System.Drawing.SystemColors.Info
        Me.TxtFechaHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFechaHasta.Location = New System.Drawing.Point(549, 76)
        Me.TxtFechaHasta.Name = "TxtFechaHasta"
        Me.TxtFechaHasta.ReadOnly = True
        Me.TxtFechaHasta.Size = New System.Drawing.Size(114, 20)
        Me.TxtFechaHasta.TabIndex = 230
        Me.TxtFechaHasta.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.GroupBox2.Controls.Add(Me.TxtO11CostoH)
        Me.GroupBox2.Controls.Add(Me.BarraProgreso)
        Me.GroupBox2.Controls.Add(Me.TxtFechaFact)
        Me.GroupBox2.Controls.Add(Me.TxtFechaDesde)
        Me.GroupBox2.Controls.Add(Me.TxtProcesados)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TxtCanReg)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TxtI21Fab)
        Me.GroupBox2.Controls.Add(Me.TxtI21Prv)
        Me.GroupBox2.Controls.Add(Me.TxtI21Cod)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TxtO11Lin2)
        Me.GroupBox2.Controls.Add(Me.TxtO11Sub2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TxtO11TpoRep)
        Me.GroupBox2.Controls.Add(Me.TxtO11Moneda)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TxtO11Meses)
        Me.GroupBox2.Controls.Add(Me.TxtO11FacMes)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TxtO11Fact)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TxtO11CostoD)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtO11Ciclo)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TxtO11FSegr)
        Me.GroupBox2.Location = New System.Drawing.Point(52, 272)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(683, 327)
        Me.GroupBox2.TabIndex = 51
        Me.GroupBox2.TabStop = False
        '
        'TxtO11CostoH
        '
        Me.TxtO11CostoH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11CostoH.Location = New System.Drawing.Point(543, 167)
        Me.TxtO11CostoH.Name = "TxtO11CostoH"
        Me.TxtO11CostoH.ReadOnly = True
        Me.TxtO11CostoH.Size = New System.Drawing.Size(91, 20)
        Me.TxtO11CostoH.TabIndex = 255
        Me.TxtO11CostoH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BarraProgreso
        '
        Me.BarraProgreso.Location = New System.Drawing.Point(20, 294)
        Me.BarraProgreso.Name = "BarraProgreso"
        Me.BarraProgreso.Size = New System.Drawing.Size(643, 23)
        Me.BarraProgreso.TabIndex = 254
        '
        'TxtFechaFact
        '
        Me.TxtFechaFact.BackColor = System.Drawing.SystemColors.Info
        Me.TxtFechaFact.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFechaFact.Location = New System.Drawing.Point(549, 229)
        Me.TxtFechaFact.Name = "TxtFechaFact"
        Me.TxtFechaFact.ReadOnly = True
        Me.TxtFechaFact.Size = New System.Drawing.Size(114, 20)
        Me.TxtFechaFact.TabIndex = 253
        Me.TxtFechaFact.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFechaDesde
        '
        Me.TxtFechaDesde.BackColor = System.Drawing.SystemColors.Info
        Me.TxtFechaDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFechaDesde.Location = New System.Drawing.Point(549, 47)
        Me.TxtFechaDesde.Name = "TxtFechaDesde"
        Me.TxtFechaDesde.ReadOnly = True
        Me.TxtFechaDesde.Size = New System.Drawing.Size(114, 20)
        Me.TxtFechaDesde.TabIndex = 231
        Me.TxtFechaDesde.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtProcesados
        '
        Me.TxtProcesados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtProcesados.Location = New System.Drawing.Point(617, 262)
        Me.TxtProcesados.Name = "TxtProcesados"
        Me.TxtProcesados.ReadOnly = True
        Me.TxtProcesados.Size = New System.Drawing.Size(50, 20)
        Me.TxtProcesados.TabIndex = 252
        Me.TxtProcesados.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(549, 266)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 251
        Me.Label17.Text = "Procesados:"
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCanReg.Location = New System.Drawing.Point(489, 262)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(50, 20)
        Me.TxtCanReg.TabIndex = 250
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(445, 266)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 249
        Me.Label16.Text = "Leidos:"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(18, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(645, 24)
        Me.Label15.TabIndex = 248
        Me.Label15.Text = "Producto que se esta Calculando en este momento"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.BackColor = System.Drawing.SystemColors.Info
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.Location = New System.Drawing.Point(330, 262)
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.ReadOnly = True
        Me.TxtI21Fab.Size = New System.Drawing.Size(108, 20)
        Me.TxtI21Fab.TabIndex = 56
        Me.TxtI21Fab.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Prv
        '
        Me.TxtI21Prv.BackColor = System.Drawing.SystemColors.Info
        Me.TxtI21Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Prv.Location = New System.Drawing.Point(276, 262)
        Me.TxtI21Prv.Name = "TxtI21Prv"
        Me.TxtI21Prv.ReadOnly = True
        Me.TxtI21Prv.Size = New System.Drawing.Size(48, 20)
        Me.TxtI21Prv.TabIndex = 55
        Me.TxtI21Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Cod
        '
        Me.TxtI21Cod.BackColor = System.Drawing.SystemColors.Info
        Me.TxtI21Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Cod.Location = New System.Drawing.Point(206, 262)
        Me.TxtI21Cod.Name = "TxtI21Cod"
        Me.TxtI21Cod.ReadOnly = True
        Me.TxtI21Cod.Size = New System.Drawing.Size(65, 20)
        Me.TxtI21Cod.TabIndex = 54
        Me.TxtI21Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(76, 262)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(124, 22)
        Me.Label14.TabIndex = 243
        Me.Label14.Text = "Producto en Proceso:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(76, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 22)
        Me.Label10.TabIndex = 239
        Me.Label10.Text = "Linea :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(76, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 22)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "Sub-Linea :"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Lin2
        '
        Me.TxtO11Lin2.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Lin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Lin2.Location = New System.Drawing.Point(165, 47)
        Me.TxtO11Lin2.Name = "TxtO11Lin2"
        Me.TxtO11Lin2.ReadOnly = True
        Me.TxtO11Lin2.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Lin2.TabIndex = 52
        Me.TxtO11Lin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtO11Sub2
        '
        Me.TxtO11Sub2.BackColor = System.Drawing.SystemColors.Info
        Me.TxtO11Sub2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Sub2.Location = New System.Drawing.Point(165, 72)
        Me.TxtO11Sub2.Name = "TxtO11Sub2"
        Me.TxtO11Sub2.ReadOnly = True
        Me.TxtO11Sub2.Size = New System.Drawing.Size(37, 20)
        Me.TxtO11Sub2.TabIndex = 53
        Me.TxtO11Sub2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblProceso
        '
        Me.LblProceso.AutoSize = True
        Me.LblProceso.Location = New System.Drawing.Point(49, 605)
        Me.LblProceso.Name = "LblProceso"
        Me.LblProceso.Size = New System.Drawing.Size(67, 13)
        Me.LblProceso.TabIndex = 216
        Me.LblProceso.Text = "Procesando:"
        '
        'Oc2101a
        '
        Me.AcceptButton = Me.BtnGenerar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(784, 661)
        Me.Controls.Add(Me.LblProceso)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Oc2101a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc2101a - (OBTARIX) Modulo de Compras"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As Label
    Friend WithEvents TxtO11FacMes As TextBox
    Friend WithEvents TxtO11Moneda As TextBox
    Friend WithEvents TxtO11Fact As TextBox
    Friend WithEvents TxtO11CostoD As TextBox
    Friend WithEvents TxtO11Ciclo As TextBox
    Friend WithEvents TxtO11FSegr As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Public WithEvents BtnGenerar As Button
    Friend WithEvents TxtO11Meses As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents LblSubNam As Label
    Friend WithEvents LblLinNam As Label
    Friend WithEvents TxtO11Sub As TextBox
    Friend WithEvents TxtO11Lin As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents TxtO11TpoRep As TextBox
    Public WithEvents BtnSalir As Button
    Friend WithEvents LblTipNam As Label
    Friend WithEvents LblCiaNam As Label
    Friend WithEvents TxtO11Cia As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtO11Tip As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TxtO11Lin2 As TextBox
    Friend WithEvents TxtO11Sub2 As TextBox
    Friend WithEvents TxtI21Fab As TextBox
    Friend WithEvents TxtI21Prv As TextBox
    Friend WithEvents TxtI21Cod As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents TxtProcesados As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents LblProceso As Label
    Friend WithEvents TxtFechaHasta As TextBox
    Friend WithEvents TxtFechaDesde As TextBox
    Friend WithEvents TxtFechaFact As TextBox
    Friend WithEvents BarraProgreso As ProgressBar
    Friend WithEvents Label18 As Label
    Friend WithEvents TxtO11Orden As TextBox
    Friend WithEvents TxtO11CostoH As TextBox
End Class
