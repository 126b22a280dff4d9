<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1403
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnActualizar = New System.Windows.Forms.Button()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnVerFechas = New System.Windows.Forms.Button()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.DgCon14 = New System.Windows.Forms.DataGridView()
        Me.C14IdeCpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14EyP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Cpb = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14St1N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14St2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C07Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C14FehM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnFinDia = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpFechaPrc = New System.Windows.Forms.DateTimePicker()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BtnFinPdo = New System.Windows.Forms.Button()
        CType(Me.DgCon14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnActualizar
        '
        Me.BtnActualizar.AccessibleDescription = "Salir del Sistema"
        Me.BtnActualizar.AccessibleName = "Salir del Sistema"
        Me.BtnActualizar.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnActualizar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnActualizar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnActualizar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnActualizar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnActualizar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnActualizar.Location = New System.Drawing.Point(25, 12)
        Me.BtnActualizar.Name = "BtnActualizar"
        Me.BtnActualizar.Size = New System.Drawing.Size(200, 30)
        Me.BtnActualizar.TabIndex = 308
        Me.BtnActualizar.Text = "Actualizar Pendientes"
        Me.BtnActualizar.UseVisualStyleBackColor = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Location = New System.Drawing.Point(806, 136)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(130, 13)
        Me.LblCanReg.TabIndex = 307
        Me.LblCanReg.Text = "Comprobantes:"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnVerFechas
        '
        Me.BtnVerFechas.BackgroundImage = My.Resources.Resources.Info
        Me.BtnVerFechas.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVerFechas.Location = New System.Drawing.Point(728, 129)
        Me.BtnVerFechas.Name = "BtnVerFechas"
        Me.BtnVerFechas.Size = New System.Drawing.Size(42, 26)
        Me.BtnVerFechas.TabIndex = 305
        Me.BtnVerFechas.UseVisualStyleBackColor = True
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFecha.Location = New System.Drawing.Point(280, 132)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(437, 21)
        Me.LblFecha.TabIndex = 304
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgCon14
        '
        Me.DgCon14.AllowUserToAddRows = False
        Me.DgCon14.AllowUserToDeleteRows = False
        Me.DgCon14.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgCon14.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DgCon14.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon14.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C14IdeCpb, Me.C14EyP, Me.C14Tip, Me.C14Nro, Me.C14Cpb, Me.C14Feh, Me.C14Can, Me.C14St1, Me.C14St1N, Me.C14St2, Me.C14Sys, Me.C14Mon, Me.C07Nom, Me.C14FehM, Me.BtnVer, Me.BtnMod})
        Me.DgCon14.Location = New System.Drawing.Point(25, 192)
        Me.DgCon14.Name = "DgCon14"
        Me.DgCon14.ReadOnly = True
        Me.DgCon14.RowHeadersWidth = 21
        Me.DgCon14.Size = New System.Drawing.Size(914, 332)
        Me.DgCon14.TabIndex = 303
        '
        'C14IdeCpb
        '
        Me.C14IdeCpb.DataPropertyName = "C14IdeCpb"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14IdeCpb.DefaultCellStyle = DataGridViewCellStyle1
        Me.C14IdeCpb.HeaderText = "I.D."
        Me.C14IdeCpb.Name = "C14IdeCpb"
        Me.C14IdeCpb.ReadOnly = True
        Me.C14IdeCpb.Width = 50
        '
        'C14EyP
        '
        Me.C14EyP.DataPropertyName = "C14EyP"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "####-##"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.C14EyP.DefaultCellStyle = DataGridViewCellStyle2
        Me.C14EyP.HeaderText = "Ejr./Pdo."
        Me.C14EyP.Name = "C14EyP"
        Me.C14EyP.ReadOnly = True
        Me.C14EyP.Width = 55
        '
        'C14Tip
        '
        Me.C14Tip.DataPropertyName = "C14Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.C14Tip.HeaderText = "Tipo"
        Me.C14Tip.Name = "C14Tip"
        Me.C14Tip.ReadOnly = True
        Me.C14Tip.Width = 30
        '
        'C14Nro
        '
        Me.C14Nro.DataPropertyName = "C14Nro"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Nro.DefaultCellStyle = DataGridViewCellStyle4
        Me.C14Nro.HeaderText = "Auto."
        Me.C14Nro.Name = "C14Nro"
        Me.C14Nro.ReadOnly = True
        Me.C14Nro.Visible = False
        Me.C14Nro.Width = 35
        '
        'C14Cpb
        '
        Me.C14Cpb.DataPropertyName = "C14Cpb"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Cpb.DefaultCellStyle = DataGridViewCellStyle5
        Me.C14Cpb.HeaderText = "Comprb."
        Me.C14Cpb.Name = "C14Cpb"
        Me.C14Cpb.ReadOnly = True
        Me.C14Cpb.Width = 50
        '
        'C14Feh
        '
        Me.C14Feh.DataPropertyName = "C14Feh"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Feh.DefaultCellStyle = DataGridViewCellStyle6
        Me.C14Feh.HeaderText = "Fecha"
        Me.C14Feh.Name = "C14Feh"
        Me.C14Feh.ReadOnly = True
        Me.C14Feh.Width = 70
        '
        'C14Can
        '
        Me.C14Can.DataPropertyName = "C14Can"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Can.DefaultCellStyle = DataGridViewCellStyle7
        Me.C14Can.HeaderText = "Reg."
        Me.C14Can.Name = "C14Can"
        Me.C14Can.ReadOnly = True
        Me.C14Can.Width = 30
        '
        'C14St1
        '
        Me.C14St1.DataPropertyName = "C14St1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14St1.DefaultCellStyle = DataGridViewCellStyle8
        Me.C14St1.HeaderText = "St1."
        Me.C14St1.Name = "C14St1"
        Me.C14St1.ReadOnly = True
        Me.C14St1.ToolTipText = "3:NO Actualizado, 4:Descuadrado, 9:En proceso"
        Me.C14St1.Visible = False
        Me.C14St1.Width = 30
        '
        'C14St1N
        '
        Me.C14St1N.DataPropertyName = "C14St1N"
        Me.C14St1N.HeaderText = "Status"
        Me.C14St1N.Name = "C14St1N"
        Me.C14St1N.ReadOnly = True
        '
        'C14St2
        '
        Me.C14St2.DataPropertyName = "C14St2"
        Me.C14St2.HeaderText = "St2"
        Me.C14St2.Name = "C14St2"
        Me.C14St2.ReadOnly = True
        Me.C14St2.Visible = False
        Me.C14St2.Width = 30
        '
        'C14Sys
        '
        Me.C14Sys.DataPropertyName = "C14Sys"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C14Sys.DefaultCellStyle = DataGridViewCellStyle9
        Me.C14Sys.HeaderText = "Sist."
        Me.C14Sys.Name = "C14Sys"
        Me.C14Sys.ReadOnly = True
        Me.C14Sys.Width = 36
        '
        'C14Mon
        '
        Me.C14Mon.DataPropertyName = "C14Mon"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.C14Mon.DefaultCellStyle = DataGridViewCellStyle10
        Me.C14Mon.HeaderText = "MONTO"
        Me.C14Mon.Name = "C14Mon"
        Me.C14Mon.ReadOnly = True
        Me.C14Mon.Width = 130
        '
        'C07Nom
        '
        Me.C07Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C07Nom.DataPropertyName = "C07Nom"
        Me.C07Nom.HeaderText = "CONCEPTO O MEMO"
        Me.C07Nom.Name = "C07Nom"
        Me.C07Nom.ReadOnly = True
        '
        'C14FehM
        '
        Me.C14FehM.DataPropertyName = "C14FehM"
        Me.C14FehM.HeaderText = "Incorp."
        Me.C14FehM.Name = "C14FehM"
        Me.C14FehM.ReadOnly = True
        Me.C14FehM.Visible = False
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnEnter
        '
        Me.BtnEnter.AccessibleDescription = "Salir del Sistema"
        Me.BtnEnter.AccessibleName = "Salir del Sistema"
        Me.BtnEnter.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(767, 12)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(80, 30)
        Me.BtnEnter.TabIndex = 302
        Me.BtnEnter.Text = "ENTER"
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(25, 164)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(914, 25)
        Me.LblMsg.TabIndex = 299
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnFinDia
        '
        Me.BtnFinDia.AccessibleDescription = "Salir del Sistema"
        Me.BtnFinDia.AccessibleName = "Salir del Sistema"
        Me.BtnFinDia.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnFinDia.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnFinDia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFinDia.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnFinDia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFinDia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFinDia.Location = New System.Drawing.Point(275, 12)
        Me.BtnFinDia.Name = "BtnFinDia"
        Me.BtnFinDia.Size = New System.Drawing.Size(200, 30)
        Me.BtnFinDia.TabIndex = 289
        Me.BtnFinDia.Text = "Ejecutar Cierre de Dia"
        Me.BtnFinDia.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(859, 12)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 30)
        Me.BtnSalir.TabIndex = 290
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(25, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 25)
        Me.Label4.TabIndex = 295
        Me.Label4.Text = "Fecha de Cierre : "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpFechaPrc
        '
        Me.DtpFechaPrc.CustomFormat = "dd-MM-yyyy"
        Me.DtpFechaPrc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpFechaPrc.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFechaPrc.Location = New System.Drawing.Point(160, 131)
        Me.DtpFechaPrc.Name = "DtpFechaPrc"
        Me.DtpFechaPrc.Size = New System.Drawing.Size(112, 22)
        Me.DtpFechaPrc.TabIndex = 285
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(25, 92)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(914, 25)
        Me.LblCia.TabIndex = 292
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(25, 67)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(914, 25)
        Me.LblTit.TabIndex = 291
        Me.LblTit.Text = "Cierre de Dia y/o Periodo: Coloque la Fecha hasta donde quiere Ejecutar el Cierre"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.Green
        Me.ProgressBar1.Location = New System.Drawing.Point(28, 528)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(911, 23)
        Me.ProgressBar1.TabIndex = 309
        Me.ProgressBar1.Visible = False
        '
        'BtnFinPdo
        '
        Me.BtnFinPdo.AccessibleDescription = "Salir del Sistema"
        Me.BtnFinPdo.AccessibleName = "Salir del Sistema"
        Me.BtnFinPdo.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnFinPdo.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnFinPdo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnFinPdo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnFinPdo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFinPdo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnFinPdo.Location = New System.Drawing.Point(525, 12)
        Me.BtnFinPdo.Name = "BtnFinPdo"
        Me.BtnFinPdo.Size = New System.Drawing.Size(200, 30)
        Me.BtnFinPdo.TabIndex = 310
        Me.BtnFinPdo.Text = "Ejecutar Cierre de Periodo"
        Me.BtnFinPdo.UseVisualStyleBackColor = False
        '
        'Ch1403
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 561)
        Me.Controls.Add(Me.BtnFinPdo)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.BtnActualizar)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.BtnVerFechas)
        Me.Controls.Add(Me.LblFecha)
        Me.Controls.Add(Me.DgCon14)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.BtnFinDia)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DtpFechaPrc)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Ch1403"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1403"
        CType(Me.DgCon14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnActualizar As System.Windows.Forms.Button
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnVerFechas As System.Windows.Forms.Button
    Friend WithEvents LblFecha As System.Windows.Forms.Label
    Friend WithEvents DgCon14 As System.Windows.Forms.DataGridView
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BtnFinDia As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpFechaPrc As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents C14IdeCpb As DataGridViewTextBoxColumn
    Friend WithEvents C14EyP As DataGridViewTextBoxColumn
    Friend WithEvents C14Tip As DataGridViewTextBoxColumn
    Friend WithEvents C14Nro As DataGridViewTextBoxColumn
    Friend WithEvents C14Cpb As DataGridViewTextBoxColumn
    Friend WithEvents C14Feh As DataGridViewTextBoxColumn
    Friend WithEvents C14Can As DataGridViewTextBoxColumn
    Friend WithEvents C14St1 As DataGridViewTextBoxColumn
    Friend WithEvents C14St1N As DataGridViewTextBoxColumn
    Friend WithEvents C14St2 As DataGridViewTextBoxColumn
    Friend WithEvents C14Sys As DataGridViewTextBoxColumn
    Friend WithEvents C14Mon As DataGridViewTextBoxColumn
    Friend WithEvents C07Nom As DataGridViewTextBoxColumn
    Friend WithEvents C14FehM As DataGridViewTextBoxColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnFinPdo As Button
End Class
