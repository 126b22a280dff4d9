<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4605a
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4605a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTnDocAut2 = New System.Windows.Forms.Button()
        Me.RichSoli = New System.Windows.Forms.RichTextBox()
        Me.TxtI45Ag3Nam = New System.Windows.Forms.TextBox()
        Me.TxtI45Aut2 = New System.Windows.Forms.TextBox()
        Me.TxtI45Que2 = New System.Windows.Forms.TextBox()
        Me.TxtI45Dat2 = New System.Windows.Forms.TextBox()
        Me.TxtI45Ag3 = New System.Windows.Forms.TextBox()
        Me.DgInv46 = New System.Windows.Forms.DataGridView()
        Me.I46Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I20Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I46CanF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnExi = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BTnDocAut1 = New System.Windows.Forms.Button()
        Me.RichEnvi = New System.Windows.Forms.RichTextBox()
        Me.TxtI45AgeNam = New System.Windows.Forms.TextBox()
        Me.TxtI45Aut1 = New System.Windows.Forms.TextBox()
        Me.TxtI45Que1 = New System.Windows.Forms.TextBox()
        Me.TxtI45Dat1 = New System.Windows.Forms.TextBox()
        Me.TxtI45Age = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblStatus = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblI45Sta = New System.Windows.Forms.Label()
        Me.LblI45Sty = New System.Windows.Forms.Label()
        Me.CBCanF = New System.Windows.Forms.CheckBox()
        Me.CBCanC = New System.Windows.Forms.CheckBox()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.TxtI46Fab = New System.Windows.Forms.TextBox()
        Me.TxtI20Nam = New System.Windows.Forms.TextBox()
        Me.TxtI46Can = New System.Windows.Forms.TextBox()
        Me.TxtI46CanP = New System.Windows.Forms.TextBox()
        Me.TxtI46CanF = New System.Windows.Forms.TextBox()
        Me.BtnModCan = New System.Windows.Forms.Button()
        Me.BtnConfirmar = New System.Windows.Forms.Button()
        Me.LblDocu = New System.Windows.Forms.Label()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.BtnVerGuia = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(22, 33)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(433, 40)
        Me.LblTit.TabIndex = 1
        Me.LblTit.Text = "Solicitud de Transferencia Interna"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(10, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 22)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Agencia Solicitante"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(175, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 22)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Fecha"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(269, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 22)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Doc. Entrada"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BTnDocAut2)
        Me.Panel1.Controls.Add(Me.RichSoli)
        Me.Panel1.Controls.Add(Me.TxtI45Ag3Nam)
        Me.Panel1.Controls.Add(Me.TxtI45Aut2)
        Me.Panel1.Controls.Add(Me.TxtI45Que2)
        Me.Panel1.Controls.Add(Me.TxtI45Dat2)
        Me.Panel1.Controls.Add(Me.TxtI45Ag3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(22, 110)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(430, 210)
        Me.Panel1.TabIndex = 2
        '
        'BTnDocAut2
        '
        Me.BTnDocAut2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BTnDocAut2.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BTnDocAut2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTnDocAut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTnDocAut2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BTnDocAut2.Location = New System.Drawing.Point(368, 6)
        Me.BTnDocAut2.Name = "BTnDocAut2"
        Me.BTnDocAut2.Size = New System.Drawing.Size(51, 47)
        Me.BTnDocAut2.TabIndex = 121
        Me.BTnDocAut2.Text = "Doc."
        Me.BTnDocAut2.UseVisualStyleBackColor = False
        '
        'RichSoli
        '
        Me.RichSoli.BackColor = System.Drawing.Color.Honeydew
        Me.RichSoli.Location = New System.Drawing.Point(10, 58)
        Me.RichSoli.MaxLength = 5000
        Me.RichSoli.Name = "RichSoli"
        Me.RichSoli.ReadOnly = True
        Me.RichSoli.Size = New System.Drawing.Size(406, 140)
        Me.RichSoli.TabIndex = 13
        Me.RichSoli.Text = ""
        '
        'TxtI45Ag3Nam
        '
        Me.TxtI45Ag3Nam.Location = New System.Drawing.Point(42, 34)
        Me.TxtI45Ag3Nam.Name = "TxtI45Ag3Nam"
        Me.TxtI45Ag3Nam.ReadOnly = True
        Me.TxtI45Ag3Nam.Size = New System.Drawing.Size(128, 20)
        Me.TxtI45Ag3Nam.TabIndex = 12
        Me.TxtI45Ag3Nam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Aut2
        '
        Me.TxtI45Aut2.Location = New System.Drawing.Point(291, 34)
        Me.TxtI45Aut2.Name = "TxtI45Aut2"
        Me.TxtI45Aut2.ReadOnly = True
        Me.TxtI45Aut2.Size = New System.Drawing.Size(75, 20)
        Me.TxtI45Aut2.TabIndex = 11
        Me.TxtI45Aut2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Que2
        '
        Me.TxtI45Que2.Location = New System.Drawing.Point(269, 34)
        Me.TxtI45Que2.Name = "TxtI45Que2"
        Me.TxtI45Que2.ReadOnly = True
        Me.TxtI45Que2.Size = New System.Drawing.Size(20, 20)
        Me.TxtI45Que2.TabIndex = 10
        Me.TxtI45Que2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Dat2
        '
        Me.TxtI45Dat2.Location = New System.Drawing.Point(175, 34)
        Me.TxtI45Dat2.Name = "TxtI45Dat2"
        Me.TxtI45Dat2.ReadOnly = True
        Me.TxtI45Dat2.Size = New System.Drawing.Size(88, 20)
        Me.TxtI45Dat2.TabIndex = 9
        Me.TxtI45Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Ag3
        '
        Me.TxtI45Ag3.Location = New System.Drawing.Point(10, 34)
        Me.TxtI45Ag3.Name = "TxtI45Ag3"
        Me.TxtI45Ag3.ReadOnly = True
        Me.TxtI45Ag3.Size = New System.Drawing.Size(30, 20)
        Me.TxtI45Ag3.TabIndex = 8
        Me.TxtI45Ag3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgInv46
        '
        Me.DgInv46.AllowUserToAddRows = False
        Me.DgInv46.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Honeydew
        Me.DgInv46.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DgInv46.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DgInv46.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv46.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DgInv46.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv46.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I46Tip, Me.I46Cod, Me.I46Prv, Me.I46Fab, Me.I20Nam, Me.I46CanC, Me.I46Can, Me.I46CanP, Me.I46CanF, Me.BtnExi, Me.BtnMod})
        Me.DgInv46.Location = New System.Drawing.Point(461, 103)
        Me.DgInv46.Name = "DgInv46"
        Me.DgInv46.ReadOnly = True
        Me.DgInv46.RowHeadersWidth = 21
        Me.DgInv46.Size = New System.Drawing.Size(680, 481)
        Me.DgInv46.TabIndex = 1
        '
        'I46Tip
        '
        Me.I46Tip.DataPropertyName = "I46Tip"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Tip.DefaultCellStyle = DataGridViewCellStyle13
        Me.I46Tip.HeaderText = "Tipo"
        Me.I46Tip.Name = "I46Tip"
        Me.I46Tip.ReadOnly = True
        Me.I46Tip.Width = 36
        '
        'I46Cod
        '
        Me.I46Cod.DataPropertyName = "I46Cod"
        Me.I46Cod.HeaderText = "Codigo"
        Me.I46Cod.Name = "I46Cod"
        Me.I46Cod.ReadOnly = True
        Me.I46Cod.Visible = False
        '
        'I46Prv
        '
        Me.I46Prv.DataPropertyName = "I46Prv"
        Me.I46Prv.HeaderText = "Prv"
        Me.I46Prv.Name = "I46Prv"
        Me.I46Prv.ReadOnly = True
        Me.I46Prv.Visible = False
        '
        'I46Fab
        '
        Me.I46Fab.DataPropertyName = "I46Fab"
        Me.I46Fab.HeaderText = "Cod.Fabrica"
        Me.I46Fab.Name = "I46Fab"
        Me.I46Fab.ReadOnly = True
        '
        'I20Nam
        '
        Me.I20Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I20Nam.DataPropertyName = "I20Nam"
        Me.I20Nam.HeaderText = "Descripcion del Producto"
        Me.I20Nam.Name = "I20Nam"
        Me.I20Nam.ReadOnly = True
        '
        'I46CanC
        '
        Me.I46CanC.DataPropertyName = "I46CanC"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46CanC.DefaultCellStyle = DataGridViewCellStyle14
        Me.I46CanC.HeaderText = "Can. NoE."
        Me.I46CanC.Name = "I46CanC"
        Me.I46CanC.ReadOnly = True
        Me.I46CanC.ToolTipText = "No enviada por Falla en Existencia"
        Me.I46CanC.Visible = False
        Me.I46CanC.Width = 50
        '
        'I46Can
        '
        Me.I46Can.DataPropertyName = "I46Can"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46Can.DefaultCellStyle = DataGridViewCellStyle15
        Me.I46Can.HeaderText = "Can. Sol."
        Me.I46Can.Name = "I46Can"
        Me.I46Can.ReadOnly = True
        Me.I46Can.ToolTipText = "Cantidad Solicitada"
        Me.I46Can.Width = 50
        '
        'I46CanP
        '
        Me.I46CanP.DataPropertyName = "I46CanP"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46CanP.DefaultCellStyle = DataGridViewCellStyle16
        Me.I46CanP.HeaderText = "Can. Env."
        Me.I46CanP.Name = "I46CanP"
        Me.I46CanP.ReadOnly = True
        Me.I46CanP.ToolTipText = "Cantidad Enviada o a Enviar"
        Me.I46CanP.Width = 50
        '
        'I46CanF
        '
        Me.I46CanF.DataPropertyName = "I46CanF"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I46CanF.DefaultCellStyle = DataGridViewCellStyle17
        Me.I46CanF.HeaderText = "Can. Fal."
        Me.I46CanF.Name = "I46CanF"
        Me.I46CanF.ReadOnly = True
        Me.I46CanF.ToolTipText = "Cantidad Incompleta en Destino"
        Me.I46CanF.Width = 50
        '
        'BtnExi
        '
        Me.BtnExi.DataPropertyName = "BtnExi"
        Me.BtnExi.HeaderText = ""
        Me.BtnExi.Name = "BtnExi"
        Me.BtnExi.ReadOnly = True
        Me.BtnExi.Text = "Exis."
        Me.BtnExi.UseColumnTextForButtonValue = True
        Me.BtnExi.Width = 35
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod"
        Me.BtnMod.ToolTipText = "Modificar Cantidad a Enviar"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 35
        '
        'LblCanReg
        '
        Me.LblCanReg.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LblCanReg.Location = New System.Drawing.Point(23, 6)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(124, 22)
        Me.LblCanReg.TabIndex = 116
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnBuscar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(995, 31)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(70, 42)
        Me.BtnBuscar.TabIndex = 13
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1070, 31)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 42)
        Me.BtnSalir.TabIndex = 15
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.BTnDocAut1)
        Me.Panel2.Controls.Add(Me.RichEnvi)
        Me.Panel2.Controls.Add(Me.TxtI45AgeNam)
        Me.Panel2.Controls.Add(Me.TxtI45Aut1)
        Me.Panel2.Controls.Add(Me.TxtI45Que1)
        Me.Panel2.Controls.Add(Me.TxtI45Dat1)
        Me.Panel2.Controls.Add(Me.TxtI45Age)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(22, 359)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(430, 210)
        Me.Panel2.TabIndex = 3
        '
        'BTnDocAut1
        '
        Me.BTnDocAut1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BTnDocAut1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BTnDocAut1.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BTnDocAut1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTnDocAut1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTnDocAut1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BTnDocAut1.Location = New System.Drawing.Point(368, 6)
        Me.BTnDocAut1.Name = "BTnDocAut1"
        Me.BTnDocAut1.Size = New System.Drawing.Size(51, 47)
        Me.BTnDocAut1.TabIndex = 122
        Me.BTnDocAut1.Text = "Doc."
        Me.BTnDocAut1.UseVisualStyleBackColor = False
        '
        'RichEnvi
        '
        Me.RichEnvi.BackColor = System.Drawing.Color.Honeydew
        Me.RichEnvi.Location = New System.Drawing.Point(10, 58)
        Me.RichEnvi.MaxLength = 5000
        Me.RichEnvi.Name = "RichEnvi"
        Me.RichEnvi.ReadOnly = True
        Me.RichEnvi.Size = New System.Drawing.Size(406, 140)
        Me.RichEnvi.TabIndex = 13
        Me.RichEnvi.Text = ""
        '
        'TxtI45AgeNam
        '
        Me.TxtI45AgeNam.Location = New System.Drawing.Point(42, 34)
        Me.TxtI45AgeNam.Name = "TxtI45AgeNam"
        Me.TxtI45AgeNam.ReadOnly = True
        Me.TxtI45AgeNam.Size = New System.Drawing.Size(128, 20)
        Me.TxtI45AgeNam.TabIndex = 12
        Me.TxtI45AgeNam.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Aut1
        '
        Me.TxtI45Aut1.Location = New System.Drawing.Point(291, 34)
        Me.TxtI45Aut1.Name = "TxtI45Aut1"
        Me.TxtI45Aut1.ReadOnly = True
        Me.TxtI45Aut1.Size = New System.Drawing.Size(75, 20)
        Me.TxtI45Aut1.TabIndex = 11
        Me.TxtI45Aut1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Que1
        '
        Me.TxtI45Que1.Location = New System.Drawing.Point(269, 34)
        Me.TxtI45Que1.Name = "TxtI45Que1"
        Me.TxtI45Que1.ReadOnly = True
        Me.TxtI45Que1.Size = New System.Drawing.Size(20, 20)
        Me.TxtI45Que1.TabIndex = 10
        Me.TxtI45Que1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Dat1
        '
        Me.TxtI45Dat1.Location = New System.Drawing.Point(175, 34)
        Me.TxtI45Dat1.Name = "TxtI45Dat1"
        Me.TxtI45Dat1.ReadOnly = True
        Me.TxtI45Dat1.Size = New System.Drawing.Size(88, 20)
        Me.TxtI45Dat1.TabIndex = 9
        Me.TxtI45Dat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI45Age
        '
        Me.TxtI45Age.Location = New System.Drawing.Point(10, 34)
        Me.TxtI45Age.Name = "TxtI45Age"
        Me.TxtI45Age.ReadOnly = True
        Me.TxtI45Age.Size = New System.Drawing.Size(30, 20)
        Me.TxtI45Age.TabIndex = 8
        Me.TxtI45Age.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(269, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 22)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Doc. Salida"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(10, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 22)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Agencia que Envia"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(175, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 22)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Fecha"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblStatus
        '
        Me.LblStatus.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblStatus.Location = New System.Drawing.Point(23, 332)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(49, 24)
        Me.LblStatus.TabIndex = 118
        Me.LblStatus.Text = "Status:"
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(461, 33)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(378, 40)
        Me.Label8.TabIndex = 119
        Me.Label8.Text = "Transferencia de Productos entre Almacenes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(843, 31)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(70, 42)
        Me.BtnPrint.TabIndex = 11
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblI45Sta
        '
        Me.LblI45Sta.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblI45Sta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI45Sta.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblI45Sta.Location = New System.Drawing.Point(77, 332)
        Me.LblI45Sta.Name = "LblI45Sta"
        Me.LblI45Sta.Size = New System.Drawing.Size(185, 24)
        Me.LblI45Sta.TabIndex = 121
        Me.LblI45Sta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblI45Sty
        '
        Me.LblI45Sty.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblI45Sty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI45Sty.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblI45Sty.Location = New System.Drawing.Point(266, 332)
        Me.LblI45Sty.Name = "LblI45Sty"
        Me.LblI45Sty.Size = New System.Drawing.Size(185, 24)
        Me.LblI45Sty.TabIndex = 122
        Me.LblI45Sty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBCanF
        '
        Me.CBCanF.AutoSize = True
        Me.CBCanF.Checked = True
        Me.CBCanF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBCanF.Location = New System.Drawing.Point(691, 7)
        Me.CBCanF.Name = "CBCanF"
        Me.CBCanF.Size = New System.Drawing.Size(210, 17)
        Me.CBCanF.TabIndex = 123
        Me.CBCanF.Text = "Mostrar Faltante  en Destino (Reclamo)"
        Me.CBCanF.UseVisualStyleBackColor = True
        '
        'CBCanC
        '
        Me.CBCanC.AutoSize = True
        Me.CBCanC.Location = New System.Drawing.Point(466, 7)
        Me.CBCanC.Name = "CBCanC"
        Me.CBCanC.Size = New System.Drawing.Size(198, 17)
        Me.CBCanC.TabIndex = 124
        Me.CBCanC.Text = "Mostrar NO enviada Falta Existencia"
        Me.CBCanC.UseVisualStyleBackColor = True
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblMsg.Location = New System.Drawing.Point(22, 592)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(1119, 24)
        Me.LblMsg.TabIndex = 125
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI46Fab
        '
        Me.TxtI46Fab.Location = New System.Drawing.Point(518, 80)
        Me.TxtI46Fab.Name = "TxtI46Fab"
        Me.TxtI46Fab.ReadOnly = True
        Me.TxtI46Fab.Size = New System.Drawing.Size(97, 20)
        Me.TxtI46Fab.TabIndex = 126
        '
        'TxtI20Nam
        '
        Me.TxtI20Nam.Location = New System.Drawing.Point(621, 80)
        Me.TxtI20Nam.Name = "TxtI20Nam"
        Me.TxtI20Nam.ReadOnly = True
        Me.TxtI20Nam.Size = New System.Drawing.Size(300, 20)
        Me.TxtI20Nam.TabIndex = 127
        '
        'TxtI46Can
        '
        Me.TxtI46Can.Location = New System.Drawing.Point(927, 80)
        Me.TxtI46Can.MaxLength = 4
        Me.TxtI46Can.Name = "TxtI46Can"
        Me.TxtI46Can.ReadOnly = True
        Me.TxtI46Can.Size = New System.Drawing.Size(35, 20)
        Me.TxtI46Can.TabIndex = 128
        Me.TxtI46Can.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI46CanP
        '
        Me.TxtI46CanP.Location = New System.Drawing.Point(977, 80)
        Me.TxtI46CanP.MaxLength = 4
        Me.TxtI46CanP.Name = "TxtI46CanP"
        Me.TxtI46CanP.ReadOnly = True
        Me.TxtI46CanP.Size = New System.Drawing.Size(35, 20)
        Me.TxtI46CanP.TabIndex = 129
        Me.TxtI46CanP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI46CanF
        '
        Me.TxtI46CanF.Location = New System.Drawing.Point(1028, 80)
        Me.TxtI46CanF.MaxLength = 4
        Me.TxtI46CanF.Name = "TxtI46CanF"
        Me.TxtI46CanF.ReadOnly = True
        Me.TxtI46CanF.Size = New System.Drawing.Size(35, 20)
        Me.TxtI46CanF.TabIndex = 131
        Me.TxtI46CanF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnModCan
        '
        Me.BtnModCan.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnModCan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModCan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModCan.Location = New System.Drawing.Point(1074, 76)
        Me.BtnModCan.Name = "BtnModCan"
        Me.BtnModCan.Size = New System.Drawing.Size(67, 25)
        Me.BtnModCan.TabIndex = 132
        Me.BtnModCan.Text = "Mod."
        Me.BtnModCan.UseVisualStyleBackColor = False
        Me.BtnModCan.Visible = False
        '
        'BtnConfirmar
        '
        Me.BtnConfirmar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnConfirmar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnConfirmar.Enabled = False
        Me.BtnConfirmar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConfirmar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnConfirmar.Location = New System.Drawing.Point(916, 31)
        Me.BtnConfirmar.Name = "BtnConfirmar"
        Me.BtnConfirmar.Size = New System.Drawing.Size(76, 42)
        Me.BtnConfirmar.TabIndex = 133
        Me.BtnConfirmar.Text = "Confirmar Recibido"
        Me.BtnConfirmar.UseVisualStyleBackColor = False
        '
        'LblDocu
        '
        Me.LblDocu.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblDocu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDocu.ForeColor = System.Drawing.Color.Black
        Me.LblDocu.Location = New System.Drawing.Point(34, 78)
        Me.LblDocu.Name = "LblDocu"
        Me.LblDocu.Size = New System.Drawing.Size(160, 22)
        Me.LblDocu.TabIndex = 134
        Me.LblDocu.Text = "Solicitud"
        Me.LblDocu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.ForeColor = System.Drawing.Color.Black
        Me.LblFecha.Location = New System.Drawing.Point(199, 78)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(191, 22)
        Me.LblFecha.TabIndex = 135
        Me.LblFecha.Text = "Fecha"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnVerGuia
        '
        Me.BtnVerGuia.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnVerGuia.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnVerGuia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerGuia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerGuia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVerGuia.Location = New System.Drawing.Point(392, 76)
        Me.BtnVerGuia.Name = "BtnVerGuia"
        Me.BtnVerGuia.Size = New System.Drawing.Size(59, 27)
        Me.BtnVerGuia.TabIndex = 136
        Me.BtnVerGuia.Text = "Guia"
        Me.BtnVerGuia.UseVisualStyleBackColor = False
        '
        'In4605a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1165, 636)
        Me.Controls.Add(Me.BtnVerGuia)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.LblDocu)
        Me.Controls.Add(Me.BtnConfirmar)
        Me.Controls.Add(Me.BtnModCan)
        Me.Controls.Add(Me.TxtI46CanF)
        Me.Controls.Add(Me.TxtI46CanP)
        Me.Controls.Add(Me.TxtI46Can)
        Me.Controls.Add(Me.TxtI20Nam)
        Me.Controls.Add(Me.TxtI46Fab)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.CBCanC)
        Me.Controls.Add(Me.CBCanF)
        Me.Controls.Add(Me.LblI45Sty)
        Me.Controls.Add(Me.LblI45Sta)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgInv46)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4605a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4605a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DgInv46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RichSoli As System.Windows.Forms.RichTextBox
    Friend WithEvents TxtI45Ag3Nam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Aut2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Que2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Ag3 As System.Windows.Forms.TextBox
    Friend WithEvents DgInv46 As System.Windows.Forms.DataGridView
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnBuscar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RichEnvi As System.Windows.Forms.RichTextBox
    Friend WithEvents TxtI45AgeNam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Aut1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Que1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Dat1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI45Age As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents LblI45Sta As System.Windows.Forms.Label
    Friend WithEvents LblI45Sty As System.Windows.Forms.Label
    Friend WithEvents BTnDocAut2 As System.Windows.Forms.Button
    Friend WithEvents BTnDocAut1 As System.Windows.Forms.Button
    Friend WithEvents CBCanF As System.Windows.Forms.CheckBox
    Friend WithEvents CBCanC As System.Windows.Forms.CheckBox
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents TxtI46Fab As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Nam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI46Can As System.Windows.Forms.TextBox
    Friend WithEvents TxtI46CanP As System.Windows.Forms.TextBox
    Friend WithEvents TxtI46CanF As System.Windows.Forms.TextBox
    Friend WithEvents BtnModCan As System.Windows.Forms.Button
    Friend WithEvents I46Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I20Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46CanC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46CanP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I46CanF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnExi As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnMod As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents BtnConfirmar As System.Windows.Forms.Button
    Friend WithEvents LblDocu As System.Windows.Forms.Label
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents BtnVerGuia As System.Windows.Forms.Button
End Class
