<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In5202a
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In5202a))
        Me.Dg52a = New System.Windows.Forms.DataGridView()
        Me.I51Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I51Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I51Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I521TasaC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I521TasaH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I521Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I521Usr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Btn_Modificar = New System.Windows.Forms.Button()
        Me.Btn_Enter = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtI521Dat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI521TasaH = New System.Windows.Forms.TextBox()
        Me.TxtI521TasaC = New System.Windows.Forms.TextBox()
        Me.TxtI521Nro = New System.Windows.Forms.TextBox()
        Me.Btn_Calcular = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnPorcentual = New System.Windows.Forms.Button()
        CType(Me.Dg52a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dg52a
        '
        Me.Dg52a.AllowUserToAddRows = False
        Me.Dg52a.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg52a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg52a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg52a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I51Cia, Me.I51Nro, Me.I51Nam, Me.I521TasaC, Me.I521TasaH, Me.I521Dat, Me.I521Usr, Me.BtnMod, Me.BtnSel})
        Me.Dg52a.Location = New System.Drawing.Point(32, 149)
        Me.Dg52a.Name = "Dg52a"
        Me.Dg52a.ReadOnly = True
        Me.Dg52a.RowHeadersWidth = 21
        Me.Dg52a.Size = New System.Drawing.Size(1070, 289)
        Me.Dg52a.TabIndex = 48
        '
        'I51Cia
        '
        Me.I51Cia.DataPropertyName = "I51Cia"
        Me.I51Cia.HeaderText = "Cia."
        Me.I51Cia.Name = "I51Cia"
        Me.I51Cia.ReadOnly = True
        Me.I51Cia.Visible = False
        Me.I51Cia.Width = 40
        '
        'I51Nro
        '
        Me.I51Nro.DataPropertyName = "I51Nro"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I51Nro.DefaultCellStyle = DataGridViewCellStyle2
        Me.I51Nro.HeaderText = "Nro."
        Me.I51Nro.Name = "I51Nro"
        Me.I51Nro.ReadOnly = True
        Me.I51Nro.ToolTipText = "Nro. de Lista de Precio"
        Me.I51Nro.Width = 40
        '
        'I51Nam
        '
        Me.I51Nam.DataPropertyName = "I51Nam"
        Me.I51Nam.HeaderText = "Descripcion de la Lista"
        Me.I51Nam.Name = "I51Nam"
        Me.I51Nam.ReadOnly = True
        Me.I51Nam.Width = 340
        '
        'I521TasaC
        '
        Me.I521TasaC.DataPropertyName = "I521TasaC"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.I521TasaC.DefaultCellStyle = DataGridViewCellStyle3
        Me.I521TasaC.HeaderText = "Tasa Global"
        Me.I521TasaC.Name = "I521TasaC"
        Me.I521TasaC.ReadOnly = True
        Me.I521TasaC.ToolTipText = "Monto de la Tasa Para Toda la Lista de Precio"
        Me.I521TasaC.Width = 120
        '
        'I521TasaH
        '
        Me.I521TasaH.DataPropertyName = "I521TasaH"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.I521TasaH.DefaultCellStyle = DataGridViewCellStyle4
        Me.I521TasaH.HeaderText = "Tasa de Hoy"
        Me.I521TasaH.Name = "I521TasaH"
        Me.I521TasaH.ReadOnly = True
        Me.I521TasaH.Width = 120
        '
        'I521Dat
        '
        Me.I521Dat.DataPropertyName = "I521Dat"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I521Dat.DefaultCellStyle = DataGridViewCellStyle5
        Me.I521Dat.HeaderText = "Ult.Mod."
        Me.I521Dat.Name = "I521Dat"
        Me.I521Dat.ReadOnly = True
        Me.I521Dat.ToolTipText = "Fecha de Ultima Mod."
        Me.I521Dat.Width = 90
        '
        'I521Usr
        '
        Me.I521Usr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I521Usr.DataPropertyName = "I521Usr"
        Me.I521Usr.HeaderText = "Usuario"
        Me.I521Usr.Name = "I521Usr"
        Me.I521Usr.ReadOnly = True
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Haga Clicl Para Modificar el Registro"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Re_Calcular"
        Me.BtnSel.ToolTipText = "Haga Clicl Para Modificar Yipos y Linea"
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1002, 26)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 45)
        Me.BtnSalir.TabIndex = 47
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Btn_Modificar
        '
        Me.Btn_Modificar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Modificar.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.Btn_Modificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Modificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Modificar.Location = New System.Drawing.Point(770, 95)
        Me.Btn_Modificar.Name = "Btn_Modificar"
        Me.Btn_Modificar.Size = New System.Drawing.Size(100, 45)
        Me.Btn_Modificar.TabIndex = 44
        Me.Btn_Modificar.Text = "Modificar"
        Me.Btn_Modificar.UseVisualStyleBackColor = False
        '
        'Btn_Enter
        '
        Me.Btn_Enter.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Enter.BackgroundImage = My.Resources.Resources.Refresh
        Me.Btn_Enter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Enter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Enter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Enter.Location = New System.Drawing.Point(884, 26)
        Me.Btn_Enter.Name = "Btn_Enter"
        Me.Btn_Enter.Size = New System.Drawing.Size(100, 45)
        Me.Btn_Enter.TabIndex = 46
        Me.Btn_Enter.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(32, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(713, 30)
        Me.Label1.TabIndex = 49
        Me.Label1.Text = "MODULO para Calculo GLOBAL del PVP en Bs. y USD "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(32, 56)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(713, 24)
        Me.LblCia.TabIndex = 52
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI521Dat
        '
        Me.TxtI521Dat.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI521Dat.Location = New System.Drawing.Point(679, 122)
        Me.TxtI521Dat.MaxLength = 1
        Me.TxtI521Dat.Name = "TxtI521Dat"
        Me.TxtI521Dat.ReadOnly = True
        Me.TxtI521Dat.Size = New System.Drawing.Size(85, 21)
        Me.TxtI521Dat.TabIndex = 5
        Me.TxtI521Dat.TabStop = False
        Me.TxtI521Dat.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(437, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(327, 24)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Coloque solo la Tasa Global "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI521TasaH
        '
        Me.TxtI521TasaH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI521TasaH.Location = New System.Drawing.Point(558, 122)
        Me.TxtI521TasaH.MaxLength = 12
        Me.TxtI521TasaH.Name = "TxtI521TasaH"
        Me.TxtI521TasaH.ReadOnly = True
        Me.TxtI521TasaH.Size = New System.Drawing.Size(118, 21)
        Me.TxtI521TasaH.TabIndex = 4
        Me.TxtI521TasaH.TabStop = False
        Me.TxtI521TasaH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI521TasaC
        '
        Me.TxtI521TasaC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI521TasaC.Location = New System.Drawing.Point(437, 122)
        Me.TxtI521TasaC.MaxLength = 12
        Me.TxtI521TasaC.Name = "TxtI521TasaC"
        Me.TxtI521TasaC.Size = New System.Drawing.Size(118, 21)
        Me.TxtI521TasaC.TabIndex = 62
        Me.TxtI521TasaC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI521Nro
        '
        Me.TxtI521Nro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtI521Nro.Location = New System.Drawing.Point(54, 122)
        Me.TxtI521Nro.MaxLength = 1
        Me.TxtI521Nro.Name = "TxtI521Nro"
        Me.TxtI521Nro.ReadOnly = True
        Me.TxtI521Nro.Size = New System.Drawing.Size(38, 21)
        Me.TxtI521Nro.TabIndex = 63
        Me.TxtI521Nro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_Calcular
        '
        Me.Btn_Calcular.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Btn_Calcular.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.Btn_Calcular.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Calcular.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Calcular.Location = New System.Drawing.Point(888, 95)
        Me.Btn_Calcular.Name = "Btn_Calcular"
        Me.Btn_Calcular.Size = New System.Drawing.Size(100, 45)
        Me.Btn_Calcular.TabIndex = 64
        Me.Btn_Calcular.Text = "Calcular Bs."
        Me.Btn_Calcular.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(389, 446)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(713, 183)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 446)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(351, 183)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Este proceso debe ejecutarse" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cada vez que TESORERIA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "modifique la Tasa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de Cambio del Dia"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPorcentual
        '
        Me.BtnPorcentual.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnPorcentual.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnPorcentual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPorcentual.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPorcentual.Location = New System.Drawing.Point(770, 26)
        Me.BtnPorcentual.Name = "BtnPorcentual"
        Me.BtnPorcentual.Size = New System.Drawing.Size(100, 45)
        Me.BtnPorcentual.TabIndex = 67
        Me.BtnPorcentual.Text = "Incremento Porcentual"
        Me.BtnPorcentual.UseVisualStyleBackColor = False
        '
        'In5202a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1134, 645)
        Me.Controls.Add(Me.BtnPorcentual)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Btn_Calcular)
        Me.Controls.Add(Me.TxtI521Nro)
        Me.Controls.Add(Me.TxtI521TasaC)
        Me.Controls.Add(Me.TxtI521TasaH)
        Me.Controls.Add(Me.TxtI521Dat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.Dg52a)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Btn_Modificar)
        Me.Controls.Add(Me.Btn_Enter)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In5202a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In5202a"
        CType(Me.Dg52a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Dg52a As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Btn_Modificar As Button
    Friend WithEvents Btn_Enter As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents TxtI521Dat As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtI521TasaH As TextBox
    Friend WithEvents TxtI521TasaC As TextBox
    Friend WithEvents TxtI521Nro As TextBox
    Friend WithEvents Btn_Calcular As Button
    Friend WithEvents I51Cia As DataGridViewTextBoxColumn
    Friend WithEvents I51Nro As DataGridViewTextBoxColumn
    Friend WithEvents I51Nam As DataGridViewTextBoxColumn
    Friend WithEvents I521TasaC As DataGridViewTextBoxColumn
    Friend WithEvents I521TasaH As DataGridViewTextBoxColumn
    Friend WithEvents I521Dat As DataGridViewTextBoxColumn
    Friend WithEvents I521Usr As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents BtnPorcentual As Button
End Class
