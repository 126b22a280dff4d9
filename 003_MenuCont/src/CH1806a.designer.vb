<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH1806a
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC18Sys = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTitPdo = New System.Windows.Forms.Label()
        Me.LblTitEjr = New System.Windows.Forms.Label()
        Me.TxtC18Pdo = New System.Windows.Forms.TextBox()
        Me.DgCon18 = New System.Windows.Forms.DataGridView()
        Me.LblLeidos = New System.Windows.Forms.Label()
        Me.TxtC18Ejr = New System.Windows.Forms.TextBox()
        Me.TxtC18Cpb = New System.Windows.Forms.TextBox()
        Me.LblNamTip = New System.Windows.Forms.Label()
        Me.TxtC18TIP = New System.Windows.Forms.TextBox()
        Me.LblTitTip = New System.Windows.Forms.Label()
        Me.LblNamcia = New System.Windows.Forms.Label()
        Me.TxtC18CIA = New System.Windows.Forms.TextBox()
        Me.LblTitCia = New System.Windows.Forms.Label()
        Me.BtnDetalle = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C18Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18CpbX = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Fl1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Fl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Ej1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Pd1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18EyP1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Ej2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Pd2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18EyP2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18Cpt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18MonD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C18FEHM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgCon18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(653, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 25)
        Me.Label2.TabIndex = 299
        Me.Label2.Text = "5.Sistema : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC18Sys
        '
        Me.TxtC18Sys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18Sys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18Sys.Location = New System.Drawing.Point(792, 101)
        Me.TxtC18Sys.Name = "TxtC18Sys"
        Me.TxtC18Sys.Size = New System.Drawing.Size(57, 21)
        Me.TxtC18Sys.TabIndex = 280
        Me.TxtC18Sys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(865, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 25)
        Me.Label6.TabIndex = 298
        Me.Label6.Text = "6.Comprobante : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitPdo
        '
        Me.LblTitPdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitPdo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitPdo.Location = New System.Drawing.Point(885, 69)
        Me.LblTitPdo.Name = "LblTitPdo"
        Me.LblTitPdo.Size = New System.Drawing.Size(112, 25)
        Me.LblTitPdo.TabIndex = 297
        Me.LblTitPdo.Text = "3.Periodo : "
        Me.LblTitPdo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTitEjr
        '
        Me.LblTitEjr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitEjr.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitEjr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitEjr.Location = New System.Drawing.Point(653, 69)
        Me.LblTitEjr.Name = "LblTitEjr"
        Me.LblTitEjr.Size = New System.Drawing.Size(133, 25)
        Me.LblTitEjr.TabIndex = 296
        Me.LblTitEjr.Text = "2.Ejercicio : "
        Me.LblTitEjr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC18Pdo
        '
        Me.TxtC18Pdo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18Pdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18Pdo.Location = New System.Drawing.Point(1004, 69)
        Me.TxtC18Pdo.Name = "TxtC18Pdo"
        Me.TxtC18Pdo.Size = New System.Drawing.Size(88, 21)
        Me.TxtC18Pdo.TabIndex = 282
        Me.TxtC18Pdo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DgCon18
        '
        Me.DgCon18.AllowUserToAddRows = False
        Me.DgCon18.AllowUserToDeleteRows = False
        Me.DgCon18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DgCon18.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon18.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.DgCon18.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon18.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C18Tip, Me.C18Cpb, Me.C18CpbX, Me.C18Fl1, Me.C18Fl2, Me.C18Ej1, Me.C18Pd1, Me.C18EyP1, Me.C18Ej2, Me.C18Pd2, Me.C18EyP2, Me.C18Sys, Me.C18Mon, Me.C18Can, Me.C18Cpt, Me.C18MonD, Me.C18User, Me.C18FEHM})
        Me.DgCon18.Location = New System.Drawing.Point(35, 139)
        Me.DgCon18.Name = "DgCon18"
        Me.DgCon18.Size = New System.Drawing.Size(1057, 505)
        Me.DgCon18.TabIndex = 284
        '
        'LblLeidos
        '
        Me.LblLeidos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblLeidos.AutoSize = True
        Me.LblLeidos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLeidos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblLeidos.Location = New System.Drawing.Point(52, 661)
        Me.LblLeidos.Name = "LblLeidos"
        Me.LblLeidos.Size = New System.Drawing.Size(83, 16)
        Me.LblLeidos.TabIndex = 295
        Me.LblLeidos.Text = "Registros: "
        '
        'TxtC18Ejr
        '
        Me.TxtC18Ejr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18Ejr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18Ejr.Location = New System.Drawing.Point(792, 69)
        Me.TxtC18Ejr.Name = "TxtC18Ejr"
        Me.TxtC18Ejr.Size = New System.Drawing.Size(87, 21)
        Me.TxtC18Ejr.TabIndex = 283
        Me.TxtC18Ejr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC18Cpb
        '
        Me.TxtC18Cpb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18Cpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18Cpb.Location = New System.Drawing.Point(1004, 100)
        Me.TxtC18Cpb.Name = "TxtC18Cpb"
        Me.TxtC18Cpb.Size = New System.Drawing.Size(88, 21)
        Me.TxtC18Cpb.TabIndex = 281
        Me.TxtC18Cpb.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblNamTip
        '
        Me.LblNamTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNamTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamTip.ForeColor = System.Drawing.Color.Brown
        Me.LblNamTip.Location = New System.Drawing.Point(264, 104)
        Me.LblNamTip.Name = "LblNamTip"
        Me.LblNamTip.Size = New System.Drawing.Size(368, 16)
        Me.LblNamTip.TabIndex = 294
        Me.LblNamTip.Text = "-"
        Me.LblNamTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC18TIP
        '
        Me.TxtC18TIP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18TIP.Location = New System.Drawing.Point(226, 99)
        Me.TxtC18TIP.Name = "TxtC18TIP"
        Me.TxtC18TIP.Size = New System.Drawing.Size(35, 26)
        Me.TxtC18TIP.TabIndex = 279
        Me.TxtC18TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTitTip
        '
        Me.LblTitTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitTip.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitTip.Location = New System.Drawing.Point(52, 99)
        Me.LblTitTip.Name = "LblTitTip"
        Me.LblTitTip.Size = New System.Drawing.Size(165, 25)
        Me.LblTitTip.TabIndex = 293
        Me.LblTitTip.Text = "4.Tipo Comprobante : "
        Me.LblTitTip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNamcia
        '
        Me.LblNamcia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblNamcia.AutoSize = True
        Me.LblNamcia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamcia.ForeColor = System.Drawing.Color.Brown
        Me.LblNamcia.Location = New System.Drawing.Point(264, 73)
        Me.LblNamcia.Name = "LblNamcia"
        Me.LblNamcia.Size = New System.Drawing.Size(13, 16)
        Me.LblNamcia.TabIndex = 292
        Me.LblNamcia.Text = "-"
        Me.LblNamcia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtC18CIA
        '
        Me.TxtC18CIA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtC18CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC18CIA.Location = New System.Drawing.Point(226, 69)
        Me.TxtC18CIA.Name = "TxtC18CIA"
        Me.TxtC18CIA.ReadOnly = True
        Me.TxtC18CIA.Size = New System.Drawing.Size(32, 26)
        Me.TxtC18CIA.TabIndex = 289
        Me.TxtC18CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblTitCia
        '
        Me.LblTitCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTitCia.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblTitCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitCia.Location = New System.Drawing.Point(52, 69)
        Me.LblTitCia.Name = "LblTitCia"
        Me.LblTitCia.Size = New System.Drawing.Size(165, 25)
        Me.LblTitCia.TabIndex = 291
        Me.LblTitCia.Text = "1.Compañía : "
        Me.LblTitCia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnDetalle
        '
        Me.BtnDetalle.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnDetalle.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnDetalle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDetalle.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDetalle.Location = New System.Drawing.Point(837, 654)
        Me.BtnDetalle.Name = "BtnDetalle"
        Me.BtnDetalle.Size = New System.Drawing.Size(120, 30)
        Me.BtnDetalle.TabIndex = 287
        Me.BtnDetalle.Text = "Ver &Detalle"
        Me.BtnDetalle.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(526, 654)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(120, 30)
        Me.BtnExcel.TabIndex = 285
        Me.BtnExcel.Text = "&Excel"
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnBuscar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(700, 654)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(120, 30)
        Me.BtnBuscar.TabIndex = 286
        Me.BtnBuscar.Text = "&Buscar"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(972, 654)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 30)
        Me.BtnSalir.TabIndex = 288
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(35, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1057, 25)
        Me.Label1.TabIndex = 290
        Me.Label1.Text = "Consulta:  Comprobantes de Contabilidad   (Automáticos - No colocados en el Mayor)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'C18Tip
        '
        Me.C18Tip.DataPropertyName = "C18Tip"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Navy
        Me.C18Tip.DefaultCellStyle = DataGridViewCellStyle16
        Me.C18Tip.HeaderText = "Tipo"
        Me.C18Tip.Name = "C18Tip"
        Me.C18Tip.Visible = False
        Me.C18Tip.Width = 40
        '
        'C18Cpb
        '
        Me.C18Cpb.DataPropertyName = "C18Cpb"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle17.Format = "N0"
        Me.C18Cpb.DefaultCellStyle = DataGridViewCellStyle17
        Me.C18Cpb.HeaderText = "Comprobante"
        Me.C18Cpb.Name = "C18Cpb"
        Me.C18Cpb.Visible = False
        Me.C18Cpb.Width = 80
        '
        'C18CpbX
        '
        Me.C18CpbX.DataPropertyName = "C18CpbX"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18CpbX.DefaultCellStyle = DataGridViewCellStyle18
        Me.C18CpbX.HeaderText = "Comprobante"
        Me.C18CpbX.Name = "C18CpbX"
        Me.C18CpbX.Width = 90
        '
        'C18Fl1
        '
        Me.C18Fl1.DataPropertyName = "C18Fl1"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18Fl1.DefaultCellStyle = DataGridViewCellStyle19
        Me.C18Fl1.HeaderText = "St1"
        Me.C18Fl1.Name = "C18Fl1"
        Me.C18Fl1.Width = 40
        '
        'C18Fl2
        '
        Me.C18Fl2.DataPropertyName = "C18Fl2"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18Fl2.DefaultCellStyle = DataGridViewCellStyle20
        Me.C18Fl2.HeaderText = "St2"
        Me.C18Fl2.Name = "C18Fl2"
        Me.C18Fl2.Width = 40
        '
        'C18Ej1
        '
        Me.C18Ej1.DataPropertyName = "C18Ej1"
        Me.C18Ej1.HeaderText = "Ejr.1"
        Me.C18Ej1.Name = "C18Ej1"
        Me.C18Ej1.Visible = False
        '
        'C18Pd1
        '
        Me.C18Pd1.DataPropertyName = "C18Pd1"
        Me.C18Pd1.HeaderText = "Pdo.1"
        Me.C18Pd1.Name = "C18Pd1"
        Me.C18Pd1.Visible = False
        '
        'C18EyP1
        '
        Me.C18EyP1.DataPropertyName = "C18EyP1"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle21.NullValue = Nothing
        Me.C18EyP1.DefaultCellStyle = DataGridViewCellStyle21
        Me.C18EyP1.HeaderText = "E-P Desde"
        Me.C18EyP1.Name = "C18EyP1"
        Me.C18EyP1.Width = 80
        '
        'C18Ej2
        '
        Me.C18Ej2.HeaderText = "Ejr.2"
        Me.C18Ej2.Name = "C18Ej2"
        Me.C18Ej2.Visible = False
        '
        'C18Pd2
        '
        Me.C18Pd2.HeaderText = "Pdo.2"
        Me.C18Pd2.Name = "C18Pd2"
        Me.C18Pd2.Visible = False
        '
        'C18EyP2
        '
        Me.C18EyP2.DataPropertyName = "C18EyP2"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18EyP2.DefaultCellStyle = DataGridViewCellStyle22
        Me.C18EyP2.HeaderText = "E-P Hasta"
        Me.C18EyP2.Name = "C18EyP2"
        Me.C18EyP2.Width = 80
        '
        'C18Sys
        '
        Me.C18Sys.DataPropertyName = "C18Sys"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18Sys.DefaultCellStyle = DataGridViewCellStyle23
        Me.C18Sys.HeaderText = "Sistema"
        Me.C18Sys.Name = "C18Sys"
        Me.C18Sys.Width = 50
        '
        'C18Mon
        '
        Me.C18Mon.DataPropertyName = "C18Mon"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle24.Format = "N2"
        Me.C18Mon.DefaultCellStyle = DataGridViewCellStyle24
        Me.C18Mon.HeaderText = "Monto"
        Me.C18Mon.Name = "C18Mon"
        Me.C18Mon.Width = 120
        '
        'C18Can
        '
        Me.C18Can.DataPropertyName = "C18Can"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.C18Can.DefaultCellStyle = DataGridViewCellStyle25
        Me.C18Can.HeaderText = "Asientos"
        Me.C18Can.Name = "C18Can"
        Me.C18Can.Width = 50
        '
        'C18Cpt
        '
        Me.C18Cpt.DataPropertyName = "C18Cpt"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.C18Cpt.DefaultCellStyle = DataGridViewCellStyle26
        Me.C18Cpt.HeaderText = "Concepto o Memo"
        Me.C18Cpt.Name = "C18Cpt"
        Me.C18Cpt.Width = 300
        '
        'C18MonD
        '
        Me.C18MonD.DataPropertyName = "C18MonD"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N6"
        Me.C18MonD.DefaultCellStyle = DataGridViewCellStyle27
        Me.C18MonD.HeaderText = "Monto Us$"
        Me.C18MonD.Name = "C18MonD"
        Me.C18MonD.Width = 120
        '
        'C18User
        '
        Me.C18User.DataPropertyName = "C18User"
        Me.C18User.HeaderText = "Operador"
        Me.C18User.Name = "C18User"
        Me.C18User.Width = 200
        '
        'C18FEHM
        '
        Me.C18FEHM.DataPropertyName = "C18FEHM"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C18FEHM.DefaultCellStyle = DataGridViewCellStyle28
        Me.C18FEHM.HeaderText = "Modificado"
        Me.C18FEHM.Name = "C18FEHM"
        Me.C18FEHM.Width = 80
        '
        'CH1806a
        '
        Me.AcceptButton = Me.BtnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1126, 702)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC18Sys)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblTitPdo)
        Me.Controls.Add(Me.LblTitEjr)
        Me.Controls.Add(Me.TxtC18Pdo)
        Me.Controls.Add(Me.DgCon18)
        Me.Controls.Add(Me.LblLeidos)
        Me.Controls.Add(Me.TxtC18Ejr)
        Me.Controls.Add(Me.TxtC18Cpb)
        Me.Controls.Add(Me.LblNamTip)
        Me.Controls.Add(Me.TxtC18TIP)
        Me.Controls.Add(Me.LblTitTip)
        Me.Controls.Add(Me.LblNamcia)
        Me.Controls.Add(Me.TxtC18CIA)
        Me.Controls.Add(Me.LblTitCia)
        Me.Controls.Add(Me.BtnDetalle)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CH1806a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH1806a - (Sagu-Contabilidad)"
        CType(Me.DgCon18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents TxtC18Sys As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LblTitPdo As Label
    Friend WithEvents LblTitEjr As Label
    Friend WithEvents TxtC18Pdo As TextBox
    Friend WithEvents DgCon18 As DataGridView
    Friend WithEvents LblLeidos As Label
    Friend WithEvents TxtC18Ejr As TextBox
    Friend WithEvents TxtC18Cpb As TextBox
    Friend WithEvents LblNamTip As Label
    Friend WithEvents TxtC18TIP As TextBox
    Friend WithEvents LblTitTip As Label
    Friend WithEvents LblNamcia As Label
    Friend WithEvents TxtC18CIA As TextBox
    Friend WithEvents LblTitCia As Label
    Friend WithEvents BtnDetalle As Button
    Friend WithEvents BtnExcel As Button
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents C18Tip As DataGridViewTextBoxColumn
    Friend WithEvents C18Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C18CpbX As DataGridViewTextBoxColumn
    Friend WithEvents C18Fl1 As DataGridViewTextBoxColumn
    Friend WithEvents C18Fl2 As DataGridViewTextBoxColumn
    Friend WithEvents C18Ej1 As DataGridViewTextBoxColumn
    Friend WithEvents C18Pd1 As DataGridViewTextBoxColumn
    Friend WithEvents C18EyP1 As DataGridViewTextBoxColumn
    Friend WithEvents C18Ej2 As DataGridViewTextBoxColumn
    Friend WithEvents C18Pd2 As DataGridViewTextBoxColumn
    Friend WithEvents C18EyP2 As DataGridViewTextBoxColumn
    Friend WithEvents C18Sys As DataGridViewTextBoxColumn
    Friend WithEvents C18Mon As DataGridViewTextBoxColumn
    Friend WithEvents C18Can As DataGridViewTextBoxColumn
    Friend WithEvents C18Cpt As DataGridViewTextBoxColumn
    Friend WithEvents C18MonD As DataGridViewTextBoxColumn
    Friend WithEvents C18User As DataGridViewTextBoxColumn
    Friend WithEvents C18FEHM As DataGridViewTextBoxColumn
End Class
