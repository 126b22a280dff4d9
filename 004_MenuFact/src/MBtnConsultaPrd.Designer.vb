<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnConsultaPrd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnConsultaPrd))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BtnParametros = New System.Windows.Forms.Button()
        Me.BtnVe0106a = New System.Windows.Forms.Button()
        Me.BtnCc0406a = New System.Windows.Forms.Button()
        Me.BtnCc0106b = New System.Windows.Forms.Button()
        Me.BtnIn2006a = New System.Windows.Forms.Button()
        Me.BtnIn2106a = New System.Windows.Forms.Button()
        Me.BtnIn2206a = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Menu_Consulta_Productos = New System.Windows.Forms.MenuStrip()
        Me.Menu_EXISTENCIA = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2206a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2208a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2207a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2207b_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2901_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2807a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2809a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2809b_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_INVENTARIO = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3106a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3206c2_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_VENTAS_P = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3406b_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3406c_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuIn2806b_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3406m_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuIn3406r_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn2707a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_VENTAS_C = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3306_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuIn3306a_m = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Menu_Consulta_Productos.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BtnParametros)
        Me.Panel1.Controls.Add(Me.BtnVe0106a)
        Me.Panel1.Controls.Add(Me.BtnCc0406a)
        Me.Panel1.Controls.Add(Me.BtnCc0106b)
        Me.Panel1.Controls.Add(Me.BtnIn2006a)
        Me.Panel1.Controls.Add(Me.BtnIn2106a)
        Me.Panel1.Controls.Add(Me.BtnIn2206a)
        Me.Panel1.Location = New System.Drawing.Point(26, 143)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(928, 270)
        Me.Panel1.TabIndex = 20
        '
        'BtnParametros
        '
        Me.BtnParametros.BackColor = System.Drawing.SystemColors.ControlText
        Me.BtnParametros.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnParametros.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnParametros.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnParametros.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnParametros.Location = New System.Drawing.Point(750, 200)
        Me.BtnParametros.Name = "BtnParametros"
        Me.BtnParametros.Size = New System.Drawing.Size(163, 51)
        Me.BtnParametros.TabIndex = 29
        Me.BtnParametros.Text = "CONTROL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FILES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnParametros.UseVisualStyleBackColor = False
        '
        'BtnVe0106a
        '
        Me.BtnVe0106a.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnVe0106a.BackgroundImage = CType(resources.GetObject("BtnVe0106a.BackgroundImage"), System.Drawing.Image)
        Me.BtnVe0106a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVe0106a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVe0106a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnVe0106a.Location = New System.Drawing.Point(531, 140)
        Me.BtnVe0106a.Name = "BtnVe0106a"
        Me.BtnVe0106a.Size = New System.Drawing.Size(163, 51)
        Me.BtnVe0106a.TabIndex = 28
        Me.BtnVe0106a.Text = "Vendedores" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Directorio"
        Me.BtnVe0106a.UseVisualStyleBackColor = False
        '
        'BtnCc0406a
        '
        Me.BtnCc0406a.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnCc0406a.BackgroundImage = CType(resources.GetObject("BtnCc0406a.BackgroundImage"), System.Drawing.Image)
        Me.BtnCc0406a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc0406a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc0406a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc0406a.Location = New System.Drawing.Point(531, 80)
        Me.BtnCc0406a.Name = "BtnCc0406a"
        Me.BtnCc0406a.Size = New System.Drawing.Size(163, 51)
        Me.BtnCc0406a.TabIndex = 27
        Me.BtnCc0406a.Text = "Clientes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Directorio x Cia."
        Me.BtnCc0406a.UseVisualStyleBackColor = False
        '
        'BtnCc0106b
        '
        Me.BtnCc0106b.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnCc0106b.BackgroundImage = CType(resources.GetObject("BtnCc0106b.BackgroundImage"), System.Drawing.Image)
        Me.BtnCc0106b.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnCc0106b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCc0106b.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCc0106b.Location = New System.Drawing.Point(531, 20)
        Me.BtnCc0106b.Name = "BtnCc0106b"
        Me.BtnCc0106b.Size = New System.Drawing.Size(163, 51)
        Me.BtnCc0106b.TabIndex = 26
        Me.BtnCc0106b.Text = "Clientes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Directorio"
        Me.BtnCc0106b.UseVisualStyleBackColor = False
        '
        'BtnIn2006a
        '
        Me.BtnIn2006a.BackColor = System.Drawing.SystemColors.ControlText
        Me.BtnIn2006a.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnIn2006a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2006a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn2006a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn2006a.Location = New System.Drawing.Point(750, 140)
        Me.BtnIn2006a.Name = "BtnIn2006a"
        Me.BtnIn2006a.Size = New System.Drawing.Size(163, 51)
        Me.BtnIn2006a.TabIndex = 25
        Me.BtnIn2006a.Text = "Productos Por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cod. Interno"
        Me.BtnIn2006a.UseVisualStyleBackColor = False
        '
        'BtnIn2106a
        '
        Me.BtnIn2106a.BackColor = System.Drawing.SystemColors.ControlText
        Me.BtnIn2106a.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnIn2106a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2106a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn2106a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn2106a.Location = New System.Drawing.Point(750, 80)
        Me.BtnIn2106a.Name = "BtnIn2106a"
        Me.BtnIn2106a.Size = New System.Drawing.Size(163, 51)
        Me.BtnIn2106a.TabIndex = 24
        Me.BtnIn2106a.Text = "Productos Por" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cod. Fabrica" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnIn2106a.UseVisualStyleBackColor = False
        '
        'BtnIn2206a
        '
        Me.BtnIn2206a.BackColor = System.Drawing.SystemColors.ControlText
        Me.BtnIn2206a.BackgroundImage = My.Resources.Resources.LanmedexTecla1a
        Me.BtnIn2206a.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnIn2206a.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnIn2206a.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnIn2206a.Location = New System.Drawing.Point(750, 20)
        Me.BtnIn2206a.Name = "BtnIn2206a"
        Me.BtnIn2206a.Size = New System.Drawing.Size(163, 51)
        Me.BtnIn2206a.TabIndex = 23
        Me.BtnIn2206a.Text = "Productos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lista de Precio"
        Me.BtnIn2206a.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(163, 32)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(673, 64)
        Me.LblTit.TabIndex = 21
        Me.LblTit.Text = "CONSULTA: Productos, Clientes y Documentos"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Menu_Consulta_Productos
        '
        Me.Menu_Consulta_Productos.AutoSize = False
        Me.Menu_Consulta_Productos.Dock = System.Windows.Forms.DockStyle.None
        Me.Menu_Consulta_Productos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_EXISTENCIA, Me.Menu_INVENTARIO, Me.Menu_VENTAS_P, Me.Menu_VENTAS_C})
        Me.Menu_Consulta_Productos.Location = New System.Drawing.Point(26, 116)
        Me.Menu_Consulta_Productos.Name = "Menu_Consulta_Productos"
        Me.Menu_Consulta_Productos.Size = New System.Drawing.Size(928, 24)
        Me.Menu_Consulta_Productos.TabIndex = 25
        Me.Menu_Consulta_Productos.Text = "MenuStrip1"
        '
        'Menu_EXISTENCIA
        '
        Me.Menu_EXISTENCIA.AutoSize = False
        Me.Menu_EXISTENCIA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn2206a_m, Me.MenuIn2208a_m, Me.MenuIn2207a_m, Me.MenuIn2207b_m, Me.MenuIn2901_m, Me.MenuIn2807a_m, Me.MenuIn2809a_m, Me.MenuIn2809b_m})
        Me.Menu_EXISTENCIA.Name = "Menu_EXISTENCIA"
        Me.Menu_EXISTENCIA.Size = New System.Drawing.Size(122, 22)
        Me.Menu_EXISTENCIA.Text = "EXISTENCIA"
        '
        'MenuIn2206a_m
        '
        Me.MenuIn2206a_m.Name = "MenuIn2206a_m"
        Me.MenuIn2206a_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2206a_m.Text = "In2206a: Existencia y Lista de Precio"
        '
        'MenuIn2208a_m
        '
        Me.MenuIn2208a_m.Name = "MenuIn2208a_m"
        Me.MenuIn2208a_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2208a_m.Text = "In2208a: Existencia: Nacional Con PVP y Costo"
        '
        'MenuIn2207a_m
        '
        Me.MenuIn2207a_m.Name = "MenuIn2207a_m"
        Me.MenuIn2207a_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2207a_m.Text = "In2207a: Existencia: Nacional (Por Age) Con Fecha de Ultima Venta"
        '
        'MenuIn2207b_m
        '
        Me.MenuIn2207b_m.Name = "MenuIn2207b_m"
        Me.MenuIn2207b_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2207b_m.Text = "In2207b: Existencia: Nacional (Por Age) Lineal"
        '
        'MenuIn2901_m
        '
        Me.MenuIn2901_m.Name = "MenuIn2901_m"
        Me.MenuIn2901_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2901_m.Text = "In2901 : Existencia: Costo por Capas de Compra"
        '
        'MenuIn2807a_m
        '
        Me.MenuIn2807a_m.Name = "MenuIn2807a_m"
        Me.MenuIn2807a_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2807a_m.Text = "In2807a: Existencia a Una Fecha Anterior (Con Costo Promedio)"
        '
        'MenuIn2809a_m
        '
        Me.MenuIn2809a_m.Name = "MenuIn2809a_m"
        Me.MenuIn2809a_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2809a_m.Text = "In2809a: Existencia Nacional Valorizada (Resumen)"
        '
        'MenuIn2809b_m
        '
        Me.MenuIn2809b_m.Name = "MenuIn2809b_m"
        Me.MenuIn2809b_m.Size = New System.Drawing.Size(422, 22)
        Me.MenuIn2809b_m.Text = "In2809b: Existencia Nacional Valorizada (Detalle)"
        '
        'Menu_INVENTARIO
        '
        Me.Menu_INVENTARIO.AutoSize = False
        Me.Menu_INVENTARIO.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn3106a_m, Me.MenuIn3206c2_m})
        Me.Menu_INVENTARIO.Name = "Menu_INVENTARIO"
        Me.Menu_INVENTARIO.Size = New System.Drawing.Size(200, 22)
        Me.Menu_INVENTARIO.Text = "INVENTARIO (STOCK)"
        '
        'MenuIn3106a_m
        '
        Me.MenuIn3106a_m.Name = "MenuIn3106a_m"
        Me.MenuIn3106a_m.Size = New System.Drawing.Size(397, 22)
        Me.MenuIn3106a_m.Text = "In3106a: Ver: Documentos (Compras , Transferencias, Ajustes)"
        '
        'MenuIn3206c2_m
        '
        Me.MenuIn3206c2_m.Name = "MenuIn3206c2_m"
        Me.MenuIn3206c2_m.Size = New System.Drawing.Size(397, 22)
        Me.MenuIn3206c2_m.Text = "In3206c2: Ver: Productos en Detalle (Entradas y Salidas)"
        '
        'Menu_VENTAS_P
        '
        Me.Menu_VENTAS_P.AutoSize = False
        Me.Menu_VENTAS_P.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn3406b_m, Me.MenuIn3406c_m, Me.ToolStripSeparator1, Me.MenuIn2806b_m, Me.MenuIn3406m_m, Me.ToolStripSeparator2, Me.MenuIn3406r_m, Me.MenuIn2707a_m})
        Me.Menu_VENTAS_P.Name = "Menu_VENTAS_P"
        Me.Menu_VENTAS_P.Size = New System.Drawing.Size(200, 22)
        Me.Menu_VENTAS_P.Text = "VENTAS POR PRODUCTO"
        '
        'MenuIn3406b_m
        '
        Me.MenuIn3406b_m.Name = "MenuIn3406b_m"
        Me.MenuIn3406b_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn3406b_m.Text = "In3406b: Ver: Venta Detallada de Productos (Con Cliente y Factura)"
        '
        'MenuIn3406c_m
        '
        Me.MenuIn3406c_m.Name = "MenuIn3406c_m"
        Me.MenuIn3406c_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn3406c_m.Text = "In3406c: Ver: Venta Resumida por Productos (Costo y Rentabilidad)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(421, 6)
        '
        'MenuIn2806b_m
        '
        Me.MenuIn2806b_m.Name = "MenuIn2806b_m"
        Me.MenuIn2806b_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn2806b_m.Text = "In2806b: Historico: Ventas (3 Ejercicios)"
        '
        'MenuIn3406m_m
        '
        Me.MenuIn3406m_m.Name = "MenuIn3406m_m"
        Me.MenuIn3406m_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn3406m_m.Text = "In3406m: Historico: Resumen de Ventas de 1 Ejercicio (Por Mes)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(421, 6)
        '
        'MenuIn3406r_m
        '
        Me.MenuIn3406r_m.Name = "MenuIn3406r_m"
        Me.MenuIn3406r_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn3406r_m.Text = "In3406r: Analisis Situacional (Ventas vs Costos)"
        '
        'MenuIn2707a_m
        '
        Me.MenuIn2707a_m.Name = "MenuIn2707a_m"
        Me.MenuIn2707a_m.Size = New System.Drawing.Size(424, 22)
        Me.MenuIn2707a_m.Text = "In2707a: Analisis Resumido de Ventas por Producto y Ejr. "
        '
        'Menu_VENTAS_C
        '
        Me.Menu_VENTAS_C.AutoSize = False
        Me.Menu_VENTAS_C.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuIn3306_m, Me.MenuIn3306a_m})
        Me.Menu_VENTAS_C.Name = "Menu_VENTAS_C"
        Me.Menu_VENTAS_C.Size = New System.Drawing.Size(200, 22)
        Me.Menu_VENTAS_C.Text = "VENTAS POR CLIENTE"
        '
        'MenuIn3306_m
        '
        Me.MenuIn3306_m.Name = "MenuIn3306_m"
        Me.MenuIn3306_m.Size = New System.Drawing.Size(295, 22)
        Me.MenuIn3306_m.Text = "In3306 : Ventas: Resumen por Cliente"
        '
        'MenuIn3306a_m
        '
        Me.MenuIn3306a_m.Name = "MenuIn3306a_m"
        Me.MenuIn3306a_m.Size = New System.Drawing.Size(295, 22)
        Me.MenuIn3306a_m.Text = "In3306a: Ventas: Cliente y Factura (Detalle)"
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(842, 35)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(110, 60)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.logoCia
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(26, 32)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(130, 64)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'MBtnConsultaPrd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 457)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.Menu_Consulta_Productos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Menu_Consulta_Productos
        Me.Name = "MBtnConsultaPrd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnConsultaPrd"
        Me.Panel1.ResumeLayout(False)
        Me.Menu_Consulta_Productos.ResumeLayout(False)
        Me.Menu_Consulta_Productos.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Menu_Consulta_Productos As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_EXISTENCIA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_VENTAS_P As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_INVENTARIO As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnIn2206a As System.Windows.Forms.Button
    Friend WithEvents MenuIn2206a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2208a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2207a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2901_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3406c_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3406b_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3106a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3206c2_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuIn2806b_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3406m_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3406r_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuIn2707a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2207b_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2807a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnIn2006a As System.Windows.Forms.Button
    Friend WithEvents BtnIn2106a As System.Windows.Forms.Button
    Friend WithEvents Menu_VENTAS_C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn3306_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnCc0106b As System.Windows.Forms.Button
    Friend WithEvents BtnCc0406a As System.Windows.Forms.Button
    Friend WithEvents MenuIn3306a_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BtnVe0106a As System.Windows.Forms.Button
    Friend WithEvents BtnParametros As System.Windows.Forms.Button
    Friend WithEvents MenuIn2809b_m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuIn2809a_m As System.Windows.Forms.ToolStripMenuItem
End Class
