<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0301b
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0301b))
        Me.TxtAClave = New System.Windows.Forms.TextBox()
        Me.TxtAUbica = New System.Windows.Forms.TextBox()
        Me.TxtANombre = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnAddMod = New System.Windows.Forms.Button()
        Me.ComboSIT = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtAUser = New System.Windows.Forms.TextBox()
        Me.TxtASys = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtADias = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAFehInc = New System.Windows.Forms.TextBox()
        Me.TxtAFehExp = New System.Windows.Forms.TextBox()
        Me.TxtAFehChg = New System.Windows.Forms.TextBox()
        Me.TxtaFehUso = New System.Windows.Forms.TextBox()
        Me.TxtaIP = New System.Windows.Forms.TextBox()
        Me.TxtFehHoy = New System.Windows.Forms.TextBox()
        Me.BtnCias = New System.Windows.Forms.Button()
        Me.ComboNiv = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnVer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TxtAClave
        '
        Me.TxtAClave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAClave.Location = New System.Drawing.Point(181, 126)
        Me.TxtAClave.Name = "TxtAClave"
        Me.TxtAClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtAClave.Size = New System.Drawing.Size(174, 22)
        Me.TxtAClave.TabIndex = 1
        Me.TxtAClave.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAUbica
        '
        Me.TxtAUbica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAUbica.Location = New System.Drawing.Point(181, 186)
        Me.TxtAUbica.Name = "TxtAUbica"
        Me.TxtAUbica.Size = New System.Drawing.Size(507, 22)
        Me.TxtAUbica.TabIndex = 3
        '
        'TxtANombre
        '
        Me.TxtANombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtANombre.Location = New System.Drawing.Point(181, 156)
        Me.TxtANombre.Name = "TxtANombre"
        Me.TxtANombre.Size = New System.Drawing.Size(507, 22)
        Me.TxtANombre.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(261, 221)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(281, 16)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Cada cuantos DIAS se debe cambiar la Clave"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEliminar.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliminar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(505, 340)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(70, 50)
        Me.BtnEliminar.TabIndex = 13
        Me.BtnEliminar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnAddMod
        '
        Me.BtnAddMod.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAddMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnAddMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAddMod.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAddMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddMod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnAddMod.Location = New System.Drawing.Point(393, 340)
        Me.BtnAddMod.Name = "BtnAddMod"
        Me.BtnAddMod.Size = New System.Drawing.Size(70, 50)
        Me.BtnAddMod.TabIndex = 12
        Me.BtnAddMod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnAddMod.UseVisualStyleBackColor = False
        '
        'ComboSIT
        '
        Me.ComboSIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSIT.Items.AddRange(New Object() {"A: Activo", "I: Inhabilitado", "R: Retirado"})
        Me.ComboSIT.Location = New System.Drawing.Point(181, 248)
        Me.ComboSIT.Name = "ComboSIT"
        Me.ComboSIT.Size = New System.Drawing.Size(507, 21)
        Me.ComboSIT.TabIndex = 5
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(616, 340)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 50)
        Me.BtnSalir.TabIndex = 14
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(32, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(656, 31)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Mantenimiento de Usuarios con Acceso al Sistema"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(31, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 25)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "2. Usuario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(31, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "1. Sistema"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAUser
        '
        Me.TxtAUser.BackColor = System.Drawing.Color.Bisque
        Me.TxtAUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAUser.Location = New System.Drawing.Point(181, 96)
        Me.TxtAUser.Name = "TxtAUser"
        Me.TxtAUser.ReadOnly = True
        Me.TxtAUser.Size = New System.Drawing.Size(174, 22)
        Me.TxtAUser.TabIndex = 95
        '
        'TxtASys
        '
        Me.TxtASys.BackColor = System.Drawing.Color.Bisque
        Me.TxtASys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtASys.Location = New System.Drawing.Point(181, 66)
        Me.TxtASys.Name = "TxtASys"
        Me.TxtASys.ReadOnly = True
        Me.TxtASys.Size = New System.Drawing.Size(74, 22)
        Me.TxtASys.TabIndex = 96
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(31, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 25)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "3. Password"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(31, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 25)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "4. Nombre"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(31, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 25)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "5. Ubicacion"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(31, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 25)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "6. Validez"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtADias
        '
        Me.TxtADias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtADias.Location = New System.Drawing.Point(181, 216)
        Me.TxtADias.Name = "TxtADias"
        Me.TxtADias.Size = New System.Drawing.Size(74, 22)
        Me.TxtADias.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(31, 246)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 25)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "7. Situacion"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtAFehInc
        '
        Me.TxtAFehInc.BackColor = System.Drawing.Color.Bisque
        Me.TxtAFehInc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAFehInc.Location = New System.Drawing.Point(546, 96)
        Me.TxtAFehInc.Name = "TxtAFehInc"
        Me.TxtAFehInc.ReadOnly = True
        Me.TxtAFehInc.Size = New System.Drawing.Size(142, 22)
        Me.TxtAFehInc.TabIndex = 103
        Me.TxtAFehInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAFehExp
        '
        Me.TxtAFehExp.BackColor = System.Drawing.Color.Bisque
        Me.TxtAFehExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAFehExp.Location = New System.Drawing.Point(546, 218)
        Me.TxtAFehExp.Name = "TxtAFehExp"
        Me.TxtAFehExp.ReadOnly = True
        Me.TxtAFehExp.Size = New System.Drawing.Size(142, 22)
        Me.TxtAFehExp.TabIndex = 104
        Me.TxtAFehExp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtAFehChg
        '
        Me.TxtAFehChg.BackColor = System.Drawing.Color.Bisque
        Me.TxtAFehChg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAFehChg.Location = New System.Drawing.Point(546, 128)
        Me.TxtAFehChg.Name = "TxtAFehChg"
        Me.TxtAFehChg.ReadOnly = True
        Me.TxtAFehChg.Size = New System.Drawing.Size(142, 22)
        Me.TxtAFehChg.TabIndex = 105
        Me.TxtAFehChg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtaFehUso
        '
        Me.TxtaFehUso.BackColor = System.Drawing.Color.Bisque
        Me.TxtaFehUso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtaFehUso.Location = New System.Drawing.Point(361, 96)
        Me.TxtaFehUso.Name = "TxtaFehUso"
        Me.TxtaFehUso.ReadOnly = True
        Me.TxtaFehUso.Size = New System.Drawing.Size(179, 22)
        Me.TxtaFehUso.TabIndex = 106
        Me.TxtaFehUso.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtaIP
        '
        Me.TxtaIP.BackColor = System.Drawing.Color.Bisque
        Me.TxtaIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtaIP.Location = New System.Drawing.Point(182, 303)
        Me.TxtaIP.Name = "TxtaIP"
        Me.TxtaIP.ReadOnly = True
        Me.TxtaIP.Size = New System.Drawing.Size(506, 22)
        Me.TxtaIP.TabIndex = 107
        Me.TxtaIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtFehHoy
        '
        Me.TxtFehHoy.BackColor = System.Drawing.Color.Bisque
        Me.TxtFehHoy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFehHoy.Location = New System.Drawing.Point(546, 66)
        Me.TxtFehHoy.Name = "TxtFehHoy"
        Me.TxtFehHoy.ReadOnly = True
        Me.TxtFehHoy.Size = New System.Drawing.Size(142, 22)
        Me.TxtFehHoy.TabIndex = 108
        Me.TxtFehHoy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnCias
        '
        Me.BtnCias.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnCias.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCias.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnCias.Location = New System.Drawing.Point(181, 340)
        Me.BtnCias.Name = "BtnCias"
        Me.BtnCias.Size = New System.Drawing.Size(143, 49)
        Me.BtnCias.TabIndex = 9
        Me.BtnCias.Text = "&Filtro de Compañias"
        Me.BtnCias.UseVisualStyleBackColor = False
        '
        'ComboNiv
        '
        Me.ComboNiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboNiv.Items.AddRange(New Object() {"0: Oficial de Segurida(d (Maximo) ", "1: Usuario Especial. NO tiene acceso a SEGURIDAD. Puede crear USUARIOS", "2: Usuario Normal. No puede crear USUARIOS ni modificar PARAMETROS", "3: Usuario Limitado. Debe Responder preguntas de Seguridad", "4: Usuario Limitado. Debe Responder preguntas de Seguridad", "5:Usuario solo para data Propia"})
        Me.ComboNiv.Location = New System.Drawing.Point(182, 276)
        Me.ComboNiv.Name = "ComboNiv"
        Me.ComboNiv.Size = New System.Drawing.Size(506, 21)
        Me.ComboNiv.TabIndex = 109
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(32, 274)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 25)
        Me.Label4.TabIndex = 110
        Me.Label4.Text = "8. Nivel"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnVer
        '
        Me.BtnVer.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnVer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVer.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnVer.Location = New System.Drawing.Point(361, 127)
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Size = New System.Drawing.Size(53, 22)
        Me.BtnVer.TabIndex = 111
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnVer.UseVisualStyleBackColor = False
        '
        'Pa0301b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(718, 409)
        Me.Controls.Add(Me.BtnVer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboNiv)
        Me.Controls.Add(Me.BtnCias)
        Me.Controls.Add(Me.TxtFehHoy)
        Me.Controls.Add(Me.TxtaIP)
        Me.Controls.Add(Me.TxtaFehUso)
        Me.Controls.Add(Me.TxtAFehChg)
        Me.Controls.Add(Me.TxtAFehExp)
        Me.Controls.Add(Me.TxtAFehInc)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtADias)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtASys)
        Me.Controls.Add(Me.TxtAUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtAClave)
        Me.Controls.Add(Me.TxtAUbica)
        Me.Controls.Add(Me.TxtANombre)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnAddMod)
        Me.Controls.Add(Me.ComboSIT)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0301b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0301b - (Sagu) Seguridad"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtAClave As System.Windows.Forms.TextBox
    Friend WithEvents TxtAUbica As System.Windows.Forms.TextBox
    Friend WithEvents TxtANombre As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnAddMod As System.Windows.Forms.Button
    Friend WithEvents ComboSIT As System.Windows.Forms.ComboBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtAUser As System.Windows.Forms.TextBox
    Friend WithEvents TxtASys As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtADias As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtAFehInc As System.Windows.Forms.TextBox
    Friend WithEvents TxtAFehExp As System.Windows.Forms.TextBox
    Friend WithEvents TxtAFehChg As System.Windows.Forms.TextBox
    Friend WithEvents TxtaFehUso As System.Windows.Forms.TextBox
    Friend WithEvents TxtaIP As System.Windows.Forms.TextBox
    Friend WithEvents TxtFehHoy As System.Windows.Forms.TextBox
    Friend WithEvents BtnCias As System.Windows.Forms.Button
    Friend WithEvents ComboNiv As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnVer As System.Windows.Forms.Button
End Class
