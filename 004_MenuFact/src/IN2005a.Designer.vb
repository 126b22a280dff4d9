<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2005a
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2005a))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LblI20Fx2 = New System.Windows.Forms.Label()
        Me.LblI20Sln = New System.Windows.Forms.Label()
        Me.LblI20Lin = New System.Windows.Forms.Label()
        Me.LblI20Sit = New System.Windows.Forms.Label()
        Me.LblI20Tda = New System.Windows.Forms.Label()
        Me.LblI20Prv = New System.Windows.Forms.Label()
        Me.LblE10Nam = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblI20Cod = New System.Windows.Forms.Label()
        Me.LblI20Tip = New System.Windows.Forms.Label()
        Me.LblI20Cia = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RtI20xNam = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LblPeso = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblI20SitN = New System.Windows.Forms.Label()
        Me.LblI20Pak = New System.Windows.Forms.Label()
        Me.LblFracXu = New System.Windows.Forms.Label()
        Me.LblI20TdaNam = New System.Windows.Forms.Label()
        Me.LblSubNam = New System.Windows.Forms.Label()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.LblI20Nam = New System.Windows.Forms.Label()
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblCodigo = New System.Windows.Forms.Label()
        Me.DG21f = New System.Windows.Forms.DataGridView()
        Me.I21Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Sor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Tec = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.DG21f, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.LblI20Fx2)
        Me.Panel1.Controls.Add(Me.LblI20Sln)
        Me.Panel1.Controls.Add(Me.LblI20Lin)
        Me.Panel1.Controls.Add(Me.LblI20Sit)
        Me.Panel1.Controls.Add(Me.LblI20Tda)
        Me.Panel1.Controls.Add(Me.LblI20Prv)
        Me.Panel1.Controls.Add(Me.LblE10Nam)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.LblI20Cod)
        Me.Panel1.Controls.Add(Me.LblI20Tip)
        Me.Panel1.Controls.Add(Me.LblI20Cia)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.RtI20xNam)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LblPeso)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.LblI20SitN)
        Me.Panel1.Controls.Add(Me.LblI20Pak)
        Me.Panel1.Controls.Add(Me.LblFracXu)
        Me.Panel1.Controls.Add(Me.LblI20TdaNam)
        Me.Panel1.Controls.Add(Me.LblSubNam)
        Me.Panel1.Controls.Add(Me.LblLinNam)
        Me.Panel1.Controls.Add(Me.LblI20Nam)
        Me.Panel1.Controls.Add(Me.LblTipNam)
        Me.Panel1.Controls.Add(Me.LblCiaNam)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.BtnSalir)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblCodigo)
        Me.Panel1.Location = New System.Drawing.Point(22, 17)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(711, 370)
        Me.Panel1.TabIndex = 1
        '
        'LblI20Fx2
        '
        Me.LblI20Fx2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Fx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Fx2.Location = New System.Drawing.Point(188, 228)
        Me.LblI20Fx2.Name = "LblI20Fx2"
        Me.LblI20Fx2.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Fx2.TabIndex = 297
        Me.LblI20Fx2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Sln
        '
        Me.LblI20Sln.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Sln.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Sln.Location = New System.Drawing.Point(188, 206)
        Me.LblI20Sln.Name = "LblI20Sln"
        Me.LblI20Sln.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Sln.TabIndex = 296
        Me.LblI20Sln.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Lin
        '
        Me.LblI20Lin.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Lin.Location = New System.Drawing.Point(188, 184)
        Me.LblI20Lin.Name = "LblI20Lin"
        Me.LblI20Lin.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Lin.TabIndex = 295
        Me.LblI20Lin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Sit
        '
        Me.LblI20Sit.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Sit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Sit.Location = New System.Drawing.Point(188, 118)
        Me.LblI20Sit.Name = "LblI20Sit"
        Me.LblI20Sit.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Sit.TabIndex = 294
        Me.LblI20Sit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Tda
        '
        Me.LblI20Tda.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Tda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Tda.Location = New System.Drawing.Point(188, 162)
        Me.LblI20Tda.Name = "LblI20Tda"
        Me.LblI20Tda.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Tda.TabIndex = 293
        Me.LblI20Tda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Prv
        '
        Me.LblI20Prv.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Prv.Location = New System.Drawing.Point(188, 140)
        Me.LblI20Prv.Name = "LblI20Prv"
        Me.LblI20Prv.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Prv.TabIndex = 292
        Me.LblI20Prv.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblE10Nam
        '
        Me.LblE10Nam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblE10Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblE10Nam.ForeColor = System.Drawing.Color.Black
        Me.LblE10Nam.Location = New System.Drawing.Point(268, 140)
        Me.LblE10Nam.Name = "LblE10Nam"
        Me.LblE10Nam.Size = New System.Drawing.Size(420, 20)
        Me.LblE10Nam.TabIndex = 291
        Me.LblE10Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(166, 20)
        Me.Label14.TabIndex = 290
        Me.Label14.Text = "Proveedor : "
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI20Cod
        '
        Me.LblI20Cod.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Cod.Location = New System.Drawing.Point(188, 96)
        Me.LblI20Cod.Name = "LblI20Cod"
        Me.LblI20Cod.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Cod.TabIndex = 289
        Me.LblI20Cod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Tip
        '
        Me.LblI20Tip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Tip.Location = New System.Drawing.Point(188, 74)
        Me.LblI20Tip.Name = "LblI20Tip"
        Me.LblI20Tip.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Tip.TabIndex = 288
        Me.LblI20Tip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI20Cia
        '
        Me.LblI20Cia.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Cia.Location = New System.Drawing.Point(188, 52)
        Me.LblI20Cia.Name = "LblI20Cia"
        Me.LblI20Cia.Size = New System.Drawing.Size(78, 20)
        Me.LblI20Cia.TabIndex = 287
        Me.LblI20Cia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(573, 38)
        Me.Label8.TabIndex = 286
        Me.Label8.Text = "DATOS DE PRODUCTOS Y/O SERVICIOS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RtI20xNam
        '
        Me.RtI20xNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.RtI20xNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtI20xNam.Location = New System.Drawing.Point(188, 294)
        Me.RtI20xNam.Name = "RtI20xNam"
        Me.RtI20xNam.Size = New System.Drawing.Size(500, 59)
        Me.RtI20xNam.TabIndex = 285
        Me.RtI20xNam.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(20, 294)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 20)
        Me.Label10.TabIndex = 284
        Me.Label10.Text = "Datos Adicionales :"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPeso
        '
        Me.LblPeso.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblPeso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPeso.ForeColor = System.Drawing.Color.Black
        Me.LblPeso.Location = New System.Drawing.Point(188, 272)
        Me.LblPeso.Name = "LblPeso"
        Me.LblPeso.Size = New System.Drawing.Size(500, 20)
        Me.LblPeso.TabIndex = 283
        Me.LblPeso.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(20, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 20)
        Me.Label7.TabIndex = 282
        Me.Label7.Text = "Peso  / Medidas :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI20SitN
        '
        Me.LblI20SitN.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20SitN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20SitN.ForeColor = System.Drawing.Color.Black
        Me.LblI20SitN.Location = New System.Drawing.Point(268, 118)
        Me.LblI20SitN.Name = "LblI20SitN"
        Me.LblI20SitN.Size = New System.Drawing.Size(420, 20)
        Me.LblI20SitN.TabIndex = 281
        Me.LblI20SitN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI20Pak
        '
        Me.LblI20Pak.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Pak.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Pak.ForeColor = System.Drawing.Color.Black
        Me.LblI20Pak.Location = New System.Drawing.Point(188, 250)
        Me.LblI20Pak.Name = "LblI20Pak"
        Me.LblI20Pak.Size = New System.Drawing.Size(500, 20)
        Me.LblI20Pak.TabIndex = 280
        Me.LblI20Pak.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFracXu
        '
        Me.LblFracXu.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblFracXu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFracXu.ForeColor = System.Drawing.Color.Black
        Me.LblFracXu.Location = New System.Drawing.Point(268, 228)
        Me.LblFracXu.Name = "LblFracXu"
        Me.LblFracXu.Size = New System.Drawing.Size(420, 20)
        Me.LblFracXu.TabIndex = 278
        Me.LblFracXu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI20TdaNam
        '
        Me.LblI20TdaNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20TdaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20TdaNam.ForeColor = System.Drawing.Color.Black
        Me.LblI20TdaNam.Location = New System.Drawing.Point(268, 162)
        Me.LblI20TdaNam.Name = "LblI20TdaNam"
        Me.LblI20TdaNam.Size = New System.Drawing.Size(420, 20)
        Me.LblI20TdaNam.TabIndex = 275
        Me.LblI20TdaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblSubNam
        '
        Me.LblSubNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblSubNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubNam.ForeColor = System.Drawing.Color.Black
        Me.LblSubNam.Location = New System.Drawing.Point(268, 206)
        Me.LblSubNam.Name = "LblSubNam"
        Me.LblSubNam.Size = New System.Drawing.Size(420, 20)
        Me.LblSubNam.TabIndex = 274
        Me.LblSubNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLinNam
        '
        Me.LblLinNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblLinNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinNam.ForeColor = System.Drawing.Color.Black
        Me.LblLinNam.Location = New System.Drawing.Point(268, 184)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(420, 20)
        Me.LblLinNam.TabIndex = 272
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI20Nam
        '
        Me.LblI20Nam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI20Nam.Location = New System.Drawing.Point(268, 96)
        Me.LblI20Nam.Name = "LblI20Nam"
        Me.LblI20Nam.Size = New System.Drawing.Size(420, 20)
        Me.LblI20Nam.TabIndex = 270
        Me.LblI20Nam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTipNam
        '
        Me.LblTipNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.Color.Black
        Me.LblTipNam.Location = New System.Drawing.Point(268, 74)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(420, 20)
        Me.LblTipNam.TabIndex = 269
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCiaNam
        '
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.ForeColor = System.Drawing.Color.Black
        Me.LblCiaNam.Location = New System.Drawing.Point(268, 52)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(420, 20)
        Me.LblCiaNam.TabIndex = 268
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(20, 250)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 20)
        Me.Label11.TabIndex = 262
        Me.Label11.Text = "Tipo de Empaque :"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(20, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(166, 20)
        Me.Label9.TabIndex = 259
        Me.Label9.Text = "Fracciones x Unidad :"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 206)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 20)
        Me.Label6.TabIndex = 256
        Me.Label6.Text = "Sub_Linea :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 20)
        Me.Label5.TabIndex = 255
        Me.Label5.Text = "Linea :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(166, 20)
        Me.Label1.TabIndex = 251
        Me.Label1.Text = "Situacion / Status :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(599, 9)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(89, 40)
        Me.BtnSalir.TabIndex = 248
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(20, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(166, 20)
        Me.Label2.TabIndex = 244
        Me.Label2.Text = "Compañia  :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 74)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(166, 20)
        Me.Label4.TabIndex = 243
        Me.Label4.Text = "Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 20)
        Me.Label3.TabIndex = 240
        Me.Label3.Text = "Clase de Producto :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCodigo
        '
        Me.LblCodigo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCodigo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodigo.Location = New System.Drawing.Point(20, 96)
        Me.LblCodigo.Name = "LblCodigo"
        Me.LblCodigo.Size = New System.Drawing.Size(166, 20)
        Me.LblCodigo.TabIndex = 241
        Me.LblCodigo.Text = "Codigo del Producto : "
        Me.LblCodigo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DG21f
        '
        Me.DG21f.AllowUserToAddRows = False
        Me.DG21f.AllowUserToDeleteRows = False
        Me.DG21f.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG21f.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG21f.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG21f.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I21Prv, Me.I21Sor, Me.I21Fab, Me.I21Tec})
        Me.DG21f.Location = New System.Drawing.Point(22, 388)
        Me.DG21f.Name = "DG21f"
        Me.DG21f.ReadOnly = True
        Me.DG21f.RowHeadersWidth = 21
        Me.DG21f.Size = New System.Drawing.Size(709, 179)
        Me.DG21f.TabIndex = 2
        '
        'I21Prv
        '
        Me.I21Prv.DataPropertyName = "I21Prv"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Prv.DefaultCellStyle = DataGridViewCellStyle4
        Me.I21Prv.HeaderText = "Proveedor"
        Me.I21Prv.Name = "I21Prv"
        Me.I21Prv.ReadOnly = True
        Me.I21Prv.Width = 80
        '
        'I21Sor
        '
        Me.I21Sor.DataPropertyName = "I21Sor"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I21Sor.DefaultCellStyle = DataGridViewCellStyle5
        Me.I21Sor.HeaderText = "S"
        Me.I21Sor.Name = "I21Sor"
        Me.I21Sor.ReadOnly = True
        Me.I21Sor.ToolTipText = "0:Oficial. Resto es Copias"
        Me.I21Sor.Width = 30
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de Fabrica"
        Me.I21Fab.Width = 110
        '
        'I21Tec
        '
        Me.I21Tec.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Tec.DataPropertyName = "I21Tec"
        Me.I21Tec.HeaderText = "Descripcion Tecnica"
        Me.I21Tec.Name = "I21Tec"
        Me.I21Tec.ReadOnly = True
        '
        'IN2005a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(752, 584)
        Me.Controls.Add(Me.DG21f)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2005a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2005a"
        Me.Panel1.ResumeLayout(False)
        CType(Me.DG21f, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LblPeso As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblI20SitN As System.Windows.Forms.Label
    Friend WithEvents LblI20Pak As System.Windows.Forms.Label
    Friend WithEvents LblFracXu As System.Windows.Forms.Label
    Friend WithEvents LblI20TdaNam As System.Windows.Forms.Label
    Friend WithEvents LblSubNam As System.Windows.Forms.Label
    Friend WithEvents LblLinNam As System.Windows.Forms.Label
    Friend WithEvents LblI20Nam As System.Windows.Forms.Label
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LblCodigo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RtI20xNam As System.Windows.Forms.RichTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DG21f As System.Windows.Forms.DataGridView
    Friend WithEvents I21Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Sor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Tec As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblI20Cia As System.Windows.Forms.Label
    Friend WithEvents LblI20Prv As System.Windows.Forms.Label
    Friend WithEvents LblE10Nam As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LblI20Cod As System.Windows.Forms.Label
    Friend WithEvents LblI20Tip As System.Windows.Forms.Label
    Friend WithEvents LblI20Tda As System.Windows.Forms.Label
    Friend WithEvents LblI20Sit As System.Windows.Forms.Label
    Friend WithEvents LblI20Fx2 As System.Windows.Forms.Label
    Friend WithEvents LblI20Sln As System.Windows.Forms.Label
    Friend WithEvents LblI20Lin As System.Windows.Forms.Label
End Class
