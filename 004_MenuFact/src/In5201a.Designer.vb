<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In5201a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In5201a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtI52Nro = New System.Windows.Forms.TextBox()
        Me.LblI51Nam = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtI21Tip = New System.Windows.Forms.TextBox()
        Me.LblI10Nam = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtI21Cod = New System.Windows.Forms.TextBox()
        Me.TxtI21Prv = New System.Windows.Forms.TextBox()
        Me.TxtI21Fab = New System.Windows.Forms.TextBox()
        Me.LblI20Nam = New System.Windows.Forms.Label()
        Me.LblI11Nam = New System.Windows.Forms.Label()
        Me.LblI12Nam = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI52Usd = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI52Tasa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtI52Pvp = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtI52Dcp = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboI52Imt = New System.Windows.Forms.ComboBox()
        Me.LblEstado = New System.Windows.Forms.Label()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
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
        Me.LblTit.Text = "Precio de Venta del Producto por Lista de Precio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lista:"
        '
        'TxtI52Nro
        '
        Me.TxtI52Nro.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI52Nro.Location = New System.Drawing.Point(130, 50)
        Me.TxtI52Nro.Name = "TxtI52Nro"
        Me.TxtI52Nro.ReadOnly = True
        Me.TxtI52Nro.Size = New System.Drawing.Size(50, 20)
        Me.TxtI52Nro.TabIndex = 2
        Me.TxtI52Nro.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblI51Nam
        '
        Me.LblI51Nam.BackColor = System.Drawing.Color.White
        Me.LblI51Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI51Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI51Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI51Nam.Location = New System.Drawing.Point(190, 50)
        Me.LblI51Nam.Name = "LblI51Nam"
        Me.LblI51Nam.Size = New System.Drawing.Size(300, 22)
        Me.LblI51Nam.TabIndex = 3
        Me.LblI51Nam.Text = " "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Tipo:"
        '
        'TxtI21Tip
        '
        Me.TxtI21Tip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Tip.Location = New System.Drawing.Point(130, 80)
        Me.TxtI21Tip.Name = "TxtI21Tip"
        Me.TxtI21Tip.ReadOnly = True
        Me.TxtI21Tip.Size = New System.Drawing.Size(50, 20)
        Me.TxtI21Tip.TabIndex = 5
        Me.TxtI21Tip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblI10Nam
        '
        Me.LblI10Nam.BackColor = System.Drawing.Color.White
        Me.LblI10Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI10Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI10Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI10Nam.Location = New System.Drawing.Point(190, 80)
        Me.LblI10Nam.Name = "LblI10Nam"
        Me.LblI10Nam.Size = New System.Drawing.Size(300, 22)
        Me.LblI10Nam.TabIndex = 6
        Me.LblI10Nam.Text = " "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Cod. / Prv.:"
        '
        'TxtI21Cod
        '
        Me.TxtI21Cod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Cod.Location = New System.Drawing.Point(130, 110)
        Me.TxtI21Cod.Name = "TxtI21Cod"
        Me.TxtI21Cod.ReadOnly = True
        Me.TxtI21Cod.Size = New System.Drawing.Size(80, 20)
        Me.TxtI21Cod.TabIndex = 8
        Me.TxtI21Cod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Prv
        '
        Me.TxtI21Prv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Prv.Location = New System.Drawing.Point(220, 110)
        Me.TxtI21Prv.Name = "TxtI21Prv"
        Me.TxtI21Prv.ReadOnly = True
        Me.TxtI21Prv.Size = New System.Drawing.Size(60, 20)
        Me.TxtI21Prv.TabIndex = 9
        Me.TxtI21Prv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI21Fab
        '
        Me.TxtI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI21Fab.Location = New System.Drawing.Point(290, 110)
        Me.TxtI21Fab.Name = "TxtI21Fab"
        Me.TxtI21Fab.ReadOnly = True
        Me.TxtI21Fab.Size = New System.Drawing.Size(200, 20)
        Me.TxtI21Fab.TabIndex = 10
        '
        'LblI20Nam
        '
        Me.LblI20Nam.BackColor = System.Drawing.Color.White
        Me.LblI20Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI20Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI20Nam.Location = New System.Drawing.Point(20, 140)
        Me.LblI20Nam.Name = "LblI20Nam"
        Me.LblI20Nam.Size = New System.Drawing.Size(470, 22)
        Me.LblI20Nam.TabIndex = 11
        Me.LblI20Nam.Text = " "
        '
        'LblI11Nam
        '
        Me.LblI11Nam.BackColor = System.Drawing.Color.White
        Me.LblI11Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI11Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI11Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI11Nam.Location = New System.Drawing.Point(20, 168)
        Me.LblI11Nam.Name = "LblI11Nam"
        Me.LblI11Nam.Size = New System.Drawing.Size(230, 22)
        Me.LblI11Nam.TabIndex = 12
        Me.LblI11Nam.Text = " "
        '
        'LblI12Nam
        '
        Me.LblI12Nam.BackColor = System.Drawing.Color.White
        Me.LblI12Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI12Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI12Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI12Nam.Location = New System.Drawing.Point(260, 168)
        Me.LblI12Nam.Name = "LblI12Nam"
        Me.LblI12Nam.Size = New System.Drawing.Size(230, 22)
        Me.LblI12Nam.TabIndex = 13
        Me.LblI12Nam.Text = " "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(20, 210)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Precio US$:"
        '
        'TxtI52Usd
        '
        Me.TxtI52Usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI52Usd.Location = New System.Drawing.Point(180, 208)
        Me.TxtI52Usd.Name = "TxtI52Usd"
        Me.TxtI52Usd.Size = New System.Drawing.Size(120, 20)
        Me.TxtI52Usd.TabIndex = 15
        Me.TxtI52Usd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Tasa de Cambio:"
        '
        'TxtI52Tasa
        '
        Me.TxtI52Tasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI52Tasa.Location = New System.Drawing.Point(180, 238)
        Me.TxtI52Tasa.Name = "TxtI52Tasa"
        Me.TxtI52Tasa.Size = New System.Drawing.Size(120, 20)
        Me.TxtI52Tasa.TabIndex = 17
        Me.TxtI52Tasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(20, 270)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Precio Bs.:"
        '
        'TxtI52Pvp
        '
        Me.TxtI52Pvp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI52Pvp.Location = New System.Drawing.Point(180, 268)
        Me.TxtI52Pvp.Name = "TxtI52Pvp"
        Me.TxtI52Pvp.Size = New System.Drawing.Size(120, 20)
        Me.TxtI52Pvp.TabIndex = 19
        Me.TxtI52Pvp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(20, 300)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Margen %:"
        '
        'TxtI52Dcp
        '
        Me.TxtI52Dcp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI52Dcp.Location = New System.Drawing.Point(180, 298)
        Me.TxtI52Dcp.Name = "TxtI52Dcp"
        Me.TxtI52Dcp.Size = New System.Drawing.Size(120, 20)
        Me.TxtI52Dcp.TabIndex = 21
        Me.TxtI52Dcp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(20, 330)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Impuesto:"
        '
        'ComboI52Imt
        '
        Me.ComboI52Imt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboI52Imt.FormattingEnabled = True
        Me.ComboI52Imt.Items.AddRange(New Object() {"1: Exento", "2: Excluido", "3: Regular"})
        Me.ComboI52Imt.Location = New System.Drawing.Point(180, 328)
        Me.ComboI52Imt.Name = "ComboI52Imt"
        Me.ComboI52Imt.Size = New System.Drawing.Size(160, 21)
        Me.ComboI52Imt.TabIndex = 23
        '
        'LblEstado
        '
        Me.LblEstado.AutoSize = True
        Me.LblEstado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEstado.ForeColor = System.Drawing.Color.Black
        Me.LblEstado.Location = New System.Drawing.Point(20, 370)
        Me.LblEstado.Name = "LblEstado"
        Me.LblEstado.TabIndex = 24
        Me.LblEstado.Text = " "
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnValidar.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.Color.White
        Me.BtnValidar.Location = New System.Drawing.Point(520, 50)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnValidar.Size = New System.Drawing.Size(75, 60)
        Me.BtnValidar.TabIndex = 25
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
        Me.BtnGrabar.Location = New System.Drawing.Point(520, 120)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGrabar.Size = New System.Drawing.Size(75, 60)
        Me.BtnGrabar.TabIndex = 26
        Me.BtnGrabar.Text = ""
        Me.BtnGrabar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.Color.White
        Me.BtnEliminar.Location = New System.Drawing.Point(520, 190)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(75, 60)
        Me.BtnEliminar.TabIndex = 27
        Me.BtnEliminar.Text = ""
        Me.BtnEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.Color.White
        Me.BtnSalir.Location = New System.Drawing.Point(520, 260)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(75, 60)
        Me.BtnSalir.TabIndex = 28
        Me.BtnSalir.Text = ""
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'In5201a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(620, 410)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.LblEstado)
        Me.Controls.Add(Me.ComboI52Imt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtI52Dcp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtI52Pvp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtI52Tasa)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtI52Usd)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblI12Nam)
        Me.Controls.Add(Me.LblI11Nam)
        Me.Controls.Add(Me.LblI20Nam)
        Me.Controls.Add(Me.TxtI21Fab)
        Me.Controls.Add(Me.TxtI21Prv)
        Me.Controls.Add(Me.TxtI21Cod)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblI10Nam)
        Me.Controls.Add(Me.TxtI21Tip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblI51Nam)
        Me.Controls.Add(Me.TxtI52Nro)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In5201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In5201a"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtI52Nro As System.Windows.Forms.TextBox
    Friend WithEvents LblI51Nam As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtI21Tip As System.Windows.Forms.TextBox
    Friend WithEvents LblI10Nam As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtI21Cod As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Prv As System.Windows.Forms.TextBox
    Friend WithEvents TxtI21Fab As System.Windows.Forms.TextBox
    Friend WithEvents LblI20Nam As System.Windows.Forms.Label
    Friend WithEvents LblI11Nam As System.Windows.Forms.Label
    Friend WithEvents LblI12Nam As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtI52Usd As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtI52Tasa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtI52Pvp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtI52Dcp As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboI52Imt As System.Windows.Forms.ComboBox
    Friend WithEvents LblEstado As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
