<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Oc1101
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Oc1101))
        Me.LblCiaNam = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.BtnAgregar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtO11Tip = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblLinNam = New System.Windows.Forms.Label()
        Me.TxtO11Lin = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LblTipNam = New System.Windows.Forms.Label()
        Me.TxtO11Sub = New System.Windows.Forms.TextBox()
        Me.LblSubNam = New System.Windows.Forms.Label()
        Me.Dg11p = New System.Windows.Forms.DataGridView()
        Me.O11Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Sub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Orden = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11CostoD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11CostoH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11Mod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.O11User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.TxtO11Orden = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboRangoCosto = New System.Windows.Forms.ComboBox()
        CType(Me.Dg11p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCiaNam
        '
        Me.LblCiaNam.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.LblCiaNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCiaNam.Location = New System.Drawing.Point(28, 59)
        Me.LblCiaNam.Name = "LblCiaNam"
        Me.LblCiaNam.Size = New System.Drawing.Size(657, 30)
        Me.LblCiaNam.TabIndex = 142
        Me.LblCiaNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(28, 509)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(751, 61)
        Me.RichTextBox1.TabIndex = 141
        Me.RichTextBox1.Text = " -  Para Incorporar un Nuevo Parametro:" & Global.Microsoft.VisualBasic.ChrW(10) & "     Conteste Preguntas de la " & _
    "1 a la 4 y presione ""AGREGAR"" " & Global.Microsoft.VisualBasic.ChrW(10) & " -  Para Modificar:  Presione el Boton ""Mod.""" & _
    ""
        '
        'BtnAgregar
        '
        Me.BtnAgregar.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregar.ForeColor = System.Drawing.Color.Black
        Me.BtnAgregar.Location = New System.Drawing.Point(699, 163)
        Me.BtnAgregar.Name = "BtnAgregar"
        Me.BtnAgregar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAgregar.Size = New System.Drawing.Size(80, 30)
        Me.BtnAgregar.TabIndex = 5
        Me.BtnAgregar.Text = "AGREGAR"
        Me.BtnAgregar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(699, 29)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(80, 36)
        Me.BtnSalir.TabIndex = 6
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtO11Tip
        '
        Me.TxtO11Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Tip.Location = New System.Drawing.Point(214, 93)
        Me.TxtO11Tip.MaxLength = 2
        Me.TxtO11Tip.Name = "TxtO11Tip"
        Me.TxtO11Tip.Size = New System.Drawing.Size(61, 22)
        Me.TxtO11Tip.TabIndex = 2
        Me.TxtO11Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(28, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 22)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "1- Tipo de Producto :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblLinNam
        '
        Me.LblLinNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLinNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblLinNam.Location = New System.Drawing.Point(280, 120)
        Me.LblLinNam.Name = "LblLinNam"
        Me.LblLinNam.Size = New System.Drawing.Size(405, 20)
        Me.LblLinNam.TabIndex = 138
        Me.LblLinNam.Text = "Linea"
        Me.LblLinNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Lin
        '
        Me.TxtO11Lin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Lin.Location = New System.Drawing.Point(214, 118)
        Me.TxtO11Lin.MaxLength = 3
        Me.TxtO11Lin.Name = "TxtO11Lin"
        Me.TxtO11Lin.Size = New System.Drawing.Size(61, 22)
        Me.TxtO11Lin.TabIndex = 3
        Me.TxtO11Lin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(28, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "3- Sub-Linea:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(28, 118)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(180, 22)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "2- Linea :"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.Location = New System.Drawing.Point(28, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(657, 30)
        Me.Label28.TabIndex = 135
        Me.Label28.Text = "Parametros para el Calculo de Compras (Sugeridas por el Sistema)"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTipNam
        '
        Me.LblTipNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTipNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblTipNam.Location = New System.Drawing.Point(280, 95)
        Me.LblTipNam.Name = "LblTipNam"
        Me.LblTipNam.Size = New System.Drawing.Size(405, 20)
        Me.LblTipNam.TabIndex = 144
        Me.LblTipNam.Text = "Tipo"
        Me.LblTipNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtO11Sub
        '
        Me.TxtO11Sub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Sub.Location = New System.Drawing.Point(214, 143)
        Me.TxtO11Sub.MaxLength = 3
        Me.TxtO11Sub.Name = "TxtO11Sub"
        Me.TxtO11Sub.Size = New System.Drawing.Size(61, 22)
        Me.TxtO11Sub.TabIndex = 4
        Me.TxtO11Sub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblSubNam
        '
        Me.LblSubNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblSubNam.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LblSubNam.Location = New System.Drawing.Point(280, 145)
        Me.LblSubNam.Name = "LblSubNam"
        Me.LblSubNam.Size = New System.Drawing.Size(405, 20)
        Me.LblSubNam.TabIndex = 146
        Me.LblSubNam.Text = "Sub Linea"
        Me.LblSubNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Dg11p
        '
        Me.Dg11p.AllowUserToAddRows = False
        Me.Dg11p.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg11p.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg11p.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Dg11p.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg11p.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Dg11p.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.Dg11p.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.O11Cia, Me.O11Tip, Me.O11Lin, Me.O11Sub, Me.O11Orden, Me.O11CostoD, Me.O11CostoH, Me.O11Mod, Me.O11User, Me.BtnMod, Me.BtnSel})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg11p.DefaultCellStyle = DataGridViewCellStyle3
        Me.Dg11p.Location = New System.Drawing.Point(28, 194)
        Me.Dg11p.Margin = New System.Windows.Forms.Padding(2)
        Me.Dg11p.Name = "Dg11p"
        Me.Dg11p.ReadOnly = True
        Me.Dg11p.RowHeadersWidth = 21
        Me.Dg11p.RowTemplate.Height = 24
        Me.Dg11p.Size = New System.Drawing.Size(751, 309)
        Me.Dg11p.TabIndex = 147
        '
        'O11Cia
        '
        Me.O11Cia.DataPropertyName = "O11Cia"
        Me.O11Cia.HeaderText = "Cia."
        Me.O11Cia.Name = "O11Cia"
        Me.O11Cia.ReadOnly = True
        Me.O11Cia.Visible = False
        Me.O11Cia.Width = 60
        '
        'O11Tip
        '
        Me.O11Tip.DataPropertyName = "O11Tip"
        Me.O11Tip.HeaderText = "Tipo"
        Me.O11Tip.Name = "O11Tip"
        Me.O11Tip.ReadOnly = True
        Me.O11Tip.Visible = False
        Me.O11Tip.Width = 60
        '
        'O11Lin
        '
        Me.O11Lin.DataPropertyName = "O11Lin"
        Me.O11Lin.HeaderText = "Linea"
        Me.O11Lin.Name = "O11Lin"
        Me.O11Lin.ReadOnly = True
        Me.O11Lin.Width = 40
        '
        'O11Sub
        '
        Me.O11Sub.DataPropertyName = "O11Sub"
        Me.O11Sub.HeaderText = "Sub-Lin."
        Me.O11Sub.Name = "O11Sub"
        Me.O11Sub.ReadOnly = True
        Me.O11Sub.Width = 60
        '
        'O11Orden
        '
        Me.O11Orden.DataPropertyName = "O11Orden"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.O11Orden.DefaultCellStyle = DataGridViewCellStyle4
        Me.O11Orden.HeaderText = "Rango"
        Me.O11Orden.Name = "O11Orden"
        Me.O11Orden.ReadOnly = True
        Me.O11Orden.Width = 60
        '
        'O11CostoD
        '
        Me.O11CostoD.DataPropertyName = "O11CostoD"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.O11CostoD.DefaultCellStyle = DataGridViewCellStyle5
        Me.O11CostoD.HeaderText = "Costo Ini."
        Me.O11CostoD.Name = "O11CostoD"
        Me.O11CostoD.ReadOnly = True
        Me.O11CostoD.Width = 110
        '
        'O11CostoH
        '
        Me.O11CostoH.DataPropertyName = "O11CostoH"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.O11CostoH.DefaultCellStyle = DataGridViewCellStyle6
        Me.O11CostoH.HeaderText = "Costo Fin"
        Me.O11CostoH.Name = "O11CostoH"
        Me.O11CostoH.ReadOnly = True
        Me.O11CostoH.Width = 110
        '
        'O11Mod
        '
        Me.O11Mod.DataPropertyName = "O11Mod"
        Me.O11Mod.HeaderText = "Fecha Inc."
        Me.O11Mod.Name = "O11Mod"
        Me.O11Mod.ReadOnly = True
        '
        'O11User
        '
        Me.O11User.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.O11User.DataPropertyName = "O11User"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.O11User.DefaultCellStyle = DataGridViewCellStyle7
        Me.O11User.HeaderText = "Operador"
        Me.O11User.Name = "O11User"
        Me.O11User.ReadOnly = True
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 35
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 35
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.Color.White
        Me.BtnEnter.Location = New System.Drawing.Point(699, 94)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEnter.Size = New System.Drawing.Size(80, 36)
        Me.BtnEnter.TabIndex = 8
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'TxtO11Orden
        '
        Me.TxtO11Orden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtO11Orden.Location = New System.Drawing.Point(214, 168)
        Me.TxtO11Orden.Name = "TxtO11Orden"
        Me.TxtO11Orden.ReadOnly = True
        Me.TxtO11Orden.Size = New System.Drawing.Size(61, 22)
        Me.TxtO11Orden.TabIndex = 148
        Me.TxtO11Orden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(28, 168)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.TabIndex = 149
        Me.Label1.Text = "4- Rango de Costo:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboRangoCosto
        '
        Me.ComboRangoCosto.FormattingEnabled = True
        Me.ComboRangoCosto.Items.AddRange(New Object() {"1D: Cero a Cien Dolares (0,00 a 100)", "2D: Mas de Cien Dolares hasta Mil (100,00 a 1.000,00)", "3D: Mas de Mil Dolares hasta un Millon (1.000,00 a 1.000.000,00)", "4D: Cero a Diez Mil Dolares (0,00 a 10.000,00) ", "5N: Cero a un Millon de Bolivares (0,00 a 1.000.000,00)"})
        Me.ComboRangoCosto.Location = New System.Drawing.Point(283, 170)
        Me.ComboRangoCosto.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboRangoCosto.Name = "ComboRangoCosto"
        Me.ComboRangoCosto.Size = New System.Drawing.Size(402, 21)
        Me.ComboRangoCosto.TabIndex = 5
        '
        'Oc1101
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(809, 581)
        Me.Controls.Add(Me.ComboRangoCosto)
        Me.Controls.Add(Me.TxtO11Orden)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.Dg11p)
        Me.Controls.Add(Me.LblSubNam)
        Me.Controls.Add(Me.TxtO11Sub)
        Me.Controls.Add(Me.LblTipNam)
        Me.Controls.Add(Me.LblCiaNam)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.BtnAgregar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.TxtO11Tip)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblLinNam)
        Me.Controls.Add(Me.TxtO11Lin)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Oc1101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oc1101 - (OBTARIX) Facturacion y Control de Inventario"
        CType(Me.Dg11p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents LblCiaNam As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Public WithEvents BtnAgregar As System.Windows.Forms.Button
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtO11Tip As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblLinNam As System.Windows.Forms.Label
    Friend WithEvents TxtO11Lin As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents LblTipNam As System.Windows.Forms.Label
    Friend WithEvents TxtO11Sub As System.Windows.Forms.TextBox
    Friend WithEvents LblSubNam As System.Windows.Forms.Label
    Friend WithEvents Dg11p As System.Windows.Forms.DataGridView
    Public WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents TxtO11Orden As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboRangoCosto As ComboBox
    Friend WithEvents O11Cia As DataGridViewTextBoxColumn
    Friend WithEvents O11Tip As DataGridViewTextBoxColumn
    Friend WithEvents O11Lin As DataGridViewTextBoxColumn
    Friend WithEvents O11Sub As DataGridViewTextBoxColumn
    Friend WithEvents O11Orden As DataGridViewTextBoxColumn
    Friend WithEvents O11CostoD As DataGridViewTextBoxColumn
    Friend WithEvents O11CostoH As DataGridViewTextBoxColumn
    Friend WithEvents O11Mod As DataGridViewTextBoxColumn
    Friend WithEvents O11User As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
