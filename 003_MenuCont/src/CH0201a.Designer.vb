<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0201a
    Inherits System.Windows.Forms.Form

    Friend WithEvents Dg02 As System.Windows.Forms.DataGridView
    Friend WithEvents wC02Pdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wC02FehD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wC02FehH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtCIA As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents TxtC02EJR As System.Windows.Forms.TextBox
    Friend WithEvents TxtC01CAN As System.Windows.Forms.TextBox
    Public WithEvents LblC02FEHd As System.Windows.Forms.Label
    Friend WithEvents DtpC02FEHD As System.Windows.Forms.DateTimePicker
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TxtCIA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC02EJR = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblC02FEHd = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.DtpC02FEHD = New System.Windows.Forms.DateTimePicker()
        Me.TxtC01CAN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Dg02 = New System.Windows.Forms.DataGridView()
        Me.wC02Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wC02FehD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wC02FehH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.Dg02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtCIA
        '
        Me.TxtCIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCIA.Location = New System.Drawing.Point(281, 80)
        Me.TxtCIA.Name = "TxtCIA"
        Me.TxtCIA.ReadOnly = True
        Me.TxtCIA.Size = New System.Drawing.Size(387, 21)
        Me.TxtCIA.TabIndex = 21
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(39, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(178, 16)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "1. Código de Compañía :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(39, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(183, 16)
        Me.Label1.TabIndex = 155
        Me.Label1.Text = "3. Cantidad de Períodos :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TxtC02EJR
        '
        Me.TxtC02EJR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC02EJR.Location = New System.Drawing.Point(281, 110)
        Me.TxtC02EJR.Name = "TxtC02EJR"
        Me.TxtC02EJR.ReadOnly = True
        Me.TxtC02EJR.Size = New System.Drawing.Size(64, 21)
        Me.TxtC02EJR.TabIndex = 22
        Me.TxtC02EJR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(39, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(213, 16)
        Me.Label5.TabIndex = 159
        Me.Label5.Text = "2. Año de Inicio del Ejercicio :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblC02FEHd
        '
        Me.LblC02FEHd.AutoSize = True
        Me.LblC02FEHd.BackColor = System.Drawing.SystemColors.Control
        Me.LblC02FEHd.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC02FEHd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC02FEHd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC02FEHd.Location = New System.Drawing.Point(8, 30)
        Me.LblC02FEHd.Name = "LblC02FEHd"
        Me.LblC02FEHd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC02FEHd.Size = New System.Drawing.Size(229, 16)
        Me.LblC02FEHd.TabIndex = 161
        Me.LblC02FEHd.Text = "4. Fecha de Inicio del Ejercicio :"
        Me.LblC02FEHd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(292, 346)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 70)
        Me.BtnSalir.TabIndex = 6
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEliminar.BackgroundImage = Global.MenuCont.My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(168, 346)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(90, 70)
        Me.BtnEliminar.TabIndex = 7
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnInsertar.BackgroundImage = Global.MenuCont.My.Resources.Resources.Folder_Download_icon
        Me.BtnInsertar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnInsertar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnInsertar.Location = New System.Drawing.Point(40, 346)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(90, 70)
        Me.BtnInsertar.TabIndex = 5
        Me.BtnInsertar.Text = "&Insertar"
        Me.BtnInsertar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'DtpC02FEHD
        '
        Me.DtpC02FEHD.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpC02FEHD.CustomFormat = "dd-MMM-yyyy"
        Me.DtpC02FEHD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpC02FEHD.Location = New System.Drawing.Point(250, 30)
        Me.DtpC02FEHD.Name = "DtpC02FEHD"
        Me.DtpC02FEHD.Size = New System.Drawing.Size(101, 20)
        Me.DtpC02FEHD.TabIndex = 1
        '
        'TxtC01CAN
        '
        Me.TxtC01CAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC01CAN.Location = New System.Drawing.Point(281, 140)
        Me.TxtC01CAN.Name = "TxtC01CAN"
        Me.TxtC01CAN.ReadOnly = True
        Me.TxtC01CAN.Size = New System.Drawing.Size(64, 21)
        Me.TxtC01CAN.TabIndex = 23
        Me.TxtC01CAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(40, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(628, 25)
        Me.Label2.TabIndex = 200
        Me.Label2.Text = "Mantenimiento: Fecha FIN Periodos Contables"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dg02
        '
        Me.Dg02.AllowUserToAddRows = False
        Me.Dg02.AllowUserToDeleteRows = False
        Me.Dg02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.wC02Pdo, Me.wC02FehD, Me.wC02FehH})
        Me.Dg02.Location = New System.Drawing.Point(399, 113)
        Me.Dg02.Name = "Dg02"
        Me.Dg02.RowHeadersWidth = 20
        Me.Dg02.Size = New System.Drawing.Size(269, 312)
        Me.Dg02.TabIndex = 201
        '
        'wC02Pdo
        '
        Me.wC02Pdo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.wC02Pdo.DataPropertyName = "C02Pdo"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.wC02Pdo.DefaultCellStyle = DataGridViewCellStyle1
        Me.wC02Pdo.HeaderText = "Periodo"
        Me.wC02Pdo.Name = "wC02Pdo"
        '
        'wC02FehD
        '
        Me.wC02FehD.DataPropertyName = "C02FehD"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.wC02FehD.DefaultCellStyle = DataGridViewCellStyle2
        Me.wC02FehD.HeaderText = "Fecha Inicio"
        Me.wC02FehD.Name = "wC02FehD"
        '
        'wC02FehH
        '
        Me.wC02FehH.DataPropertyName = "C02FehH"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.wC02FehH.DefaultCellStyle = DataGridViewCellStyle3
        Me.wC02FehH.HeaderText = "Fecha Fin"
        Me.wC02FehH.Name = "wC02FehH"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LblC02FEHd)
        Me.Panel1.Controls.Add(Me.DtpC02FEHD)
        Me.Panel1.Location = New System.Drawing.Point(33, 165)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(358, 60)
        Me.Panel1.TabIndex = 202
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(26, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(323, 15)
        Me.Label3.TabIndex = 195
        Me.Label3.Text = "Datos parag Generar Fechas de Todo el Ejercicio"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CH0201a
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(700, 456)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Dg02)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC01CAN)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.TxtC02EJR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtCIA)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0201 - (OBTARIX) Contabilidad"
        CType(Me.Dg02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
