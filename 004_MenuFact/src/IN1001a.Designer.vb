<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1001a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1001a))
        Me.TxtI10TIP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtI10NAM = New System.Windows.Forms.TextBox()
        Me.TxtI10DC3 = New System.Windows.Forms.TextBox()
        Me.TxtI10DC2 = New System.Windows.Forms.TextBox()
        Me.TxtI10DC1 = New System.Windows.Forms.TextBox()
        Me.TxtI10IVA = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnSalida = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtI10FXU = New System.Windows.Forms.TextBox()
        Me.TxtI10SEQ = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BoxFXU = New System.Windows.Forms.ComboBox()
        Me.BoxSEQ = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DgInv10 = New System.Windows.Forms.DataGridView()
        Me.I10cTip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10Comm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10cNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DgInv10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtI10TIP
        '
        Me.TxtI10TIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI10TIP.Location = New System.Drawing.Point(232, 106)
        Me.TxtI10TIP.Name = "TxtI10TIP"
        Me.TxtI10TIP.ReadOnly = True
        Me.TxtI10TIP.Size = New System.Drawing.Size(51, 22)
        Me.TxtI10TIP.TabIndex = 915
        Me.TxtI10TIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(470, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 16)
        Me.Label4.TabIndex = 946
        Me.Label4.Text = "(ejemplo : Cajas con Botellas)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(470, 239)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 16)
        Me.Label3.TabIndex = 945
        Me.Label3.Text = "(ejemplo : Zapatos)"
        '
        'TxtI10NAM
        '
        Me.TxtI10NAM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI10NAM.Location = New System.Drawing.Point(289, 106)
        Me.TxtI10NAM.Name = "TxtI10NAM"
        Me.TxtI10NAM.Size = New System.Drawing.Size(426, 22)
        Me.TxtI10NAM.TabIndex = 1
        '
        'TxtI10DC3
        '
        Me.TxtI10DC3.Location = New System.Drawing.Point(232, 209)
        Me.TxtI10DC3.Name = "TxtI10DC3"
        Me.TxtI10DC3.Size = New System.Drawing.Size(51, 20)
        Me.TxtI10DC3.TabIndex = 5
        Me.TxtI10DC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI10DC2
        '
        Me.TxtI10DC2.Location = New System.Drawing.Point(232, 184)
        Me.TxtI10DC2.Name = "TxtI10DC2"
        Me.TxtI10DC2.Size = New System.Drawing.Size(51, 20)
        Me.TxtI10DC2.TabIndex = 4
        Me.TxtI10DC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI10DC1
        '
        Me.TxtI10DC1.Location = New System.Drawing.Point(232, 159)
        Me.TxtI10DC1.Name = "TxtI10DC1"
        Me.TxtI10DC1.Size = New System.Drawing.Size(51, 20)
        Me.TxtI10DC1.TabIndex = 3
        Me.TxtI10DC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI10IVA
        '
        Me.TxtI10IVA.Location = New System.Drawing.Point(232, 134)
        Me.TxtI10IVA.Name = "TxtI10IVA"
        Me.TxtI10IVA.Size = New System.Drawing.Size(51, 20)
        Me.TxtI10IVA.TabIndex = 2
        Me.TxtI10IVA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(289, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 16)
        Me.Label7.TabIndex = 944
        Me.Label7.Text = "% Descuento Máximo"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(289, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 16)
        Me.Label6.TabIndex = 943
        Me.Label6.Text = "% Descuento Máximo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(289, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 16)
        Me.Label5.TabIndex = 942
        Me.Label5.Text = "% Descuento Máximo"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(289, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.TabIndex = 941
        Me.Label2.Text = "%"
        '
        'BtnSalida
        '
        Me.BtnSalida.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnSalida.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalida.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalida.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalida.Location = New System.Drawing.Point(595, 508)
        Me.BtnSalida.Name = "BtnSalida"
        Me.BtnSalida.Size = New System.Drawing.Size(120, 30)
        Me.BtnSalida.TabIndex = 19
        Me.BtnSalida.Text = "&Salir"
        Me.BtnSalida.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliminar.Location = New System.Drawing.Point(595, 462)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(120, 30)
        Me.BtnEliminar.TabIndex = 14
        Me.BtnEliminar.Text = "&Eliminar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModificar.Location = New System.Drawing.Point(595, 415)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(120, 30)
        Me.BtnModificar.TabIndex = 13
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInsertar.Location = New System.Drawing.Point(595, 370)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(120, 30)
        Me.BtnInsertar.TabIndex = 12
        Me.BtnInsertar.Text = "&Insertar"
        Me.BtnInsertar.UseVisualStyleBackColor = False
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(595, 323)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(120, 30)
        Me.BtnValidar.TabIndex = 11
        Me.BtnValidar.Text = "&Validar Datos"
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(81, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(634, 25)
        Me.Label21.TabIndex = 939
        Me.Label21.Text = "Mantenimiento de Tipo de Producto "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(91, 209)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 16)
        Me.Label14.TabIndex = 937
        Me.Label14.Text = "Directores y Otros:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(91, 184)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 16)
        Me.Label12.TabIndex = 936
        Me.Label12.Text = "Empleados"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(81, 299)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(487, 21)
        Me.Label1.TabIndex = 935
        Me.Label1.Text = "Commodities Asociados:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI10FXU
        '
        Me.TxtI10FXU.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI10FXU.Location = New System.Drawing.Point(328, 264)
        Me.TxtI10FXU.Name = "TxtI10FXU"
        Me.TxtI10FXU.ReadOnly = True
        Me.TxtI10FXU.Size = New System.Drawing.Size(32, 22)
        Me.TxtI10FXU.TabIndex = 933
        Me.TxtI10FXU.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtI10SEQ
        '
        Me.TxtI10SEQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI10SEQ.Location = New System.Drawing.Point(328, 239)
        Me.TxtI10SEQ.Name = "TxtI10SEQ"
        Me.TxtI10SEQ.ReadOnly = True
        Me.TxtI10SEQ.Size = New System.Drawing.Size(32, 22)
        Me.TxtI10SEQ.TabIndex = 931
        Me.TxtI10SEQ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(91, 267)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(226, 16)
        Me.Label11.TabIndex = 932
        Me.Label11.Text = "Algún Producto usa Fracciones:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(91, 159)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 16)
        Me.Label30.TabIndex = 929
        Me.Label30.Text = "Cliente Normal"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(91, 239)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(213, 16)
        Me.Label25.TabIndex = 930
        Me.Label25.Text = "Algún Producto usa Medidas :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(91, 134)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 16)
        Me.Label13.TabIndex = 928
        Me.Label13.Text = "IVA :"
        '
        'BoxFXU
        '
        Me.BoxFXU.Items.AddRange(New Object() {"S - Si", "N - No"})
        Me.BoxFXU.Location = New System.Drawing.Point(368, 264)
        Me.BoxFXU.Name = "BoxFXU"
        Me.BoxFXU.Size = New System.Drawing.Size(95, 21)
        Me.BoxFXU.TabIndex = 7
        '
        'BoxSEQ
        '
        Me.BoxSEQ.Items.AddRange(New Object() {"S - Si", "N - No"})
        Me.BoxSEQ.Location = New System.Drawing.Point(368, 239)
        Me.BoxSEQ.Name = "BoxSEQ"
        Me.BoxSEQ.Size = New System.Drawing.Size(96, 21)
        Me.BoxSEQ.TabIndex = 6
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(91, 106)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(131, 16)
        Me.Label24.TabIndex = 938
        Me.Label24.Text = "Tipo de Producto:"
        '
        'DgInv10
        '
        Me.DgInv10.AllowUserToAddRows = False
        Me.DgInv10.AllowUserToDeleteRows = False
        Me.DgInv10.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgInv10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I10cTip, Me.I10Comm, Me.I10cNam})
        Me.DgInv10.Location = New System.Drawing.Point(85, 323)
        Me.DgInv10.Name = "DgInv10"
        Me.DgInv10.ReadOnly = True
        Me.DgInv10.Size = New System.Drawing.Size(483, 215)
        Me.DgInv10.TabIndex = 947
        '
        'I10cTip
        '
        Me.I10cTip.DataPropertyName = "I10cTip"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10cTip.DefaultCellStyle = DataGridViewCellStyle1
        Me.I10cTip.HeaderText = "Tipo"
        Me.I10cTip.Name = "I10cTip"
        Me.I10cTip.ReadOnly = True
        Me.I10cTip.Width = 50
        '
        'I10Comm
        '
        Me.I10Comm.DataPropertyName = "I10Comm"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10Comm.DefaultCellStyle = DataGridViewCellStyle2
        Me.I10Comm.HeaderText = "Comm."
        Me.I10Comm.Name = "I10Comm"
        Me.I10Comm.ReadOnly = True
        Me.I10Comm.Width = 50
        '
        'I10cNam
        '
        Me.I10cNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I10cNam.DataPropertyName = "I10cNam"
        Me.I10cNam.HeaderText = "Descripcion del Commoditie"
        Me.I10cNam.Name = "I10cNam"
        Me.I10cNam.ReadOnly = True
        '
        'IN1001a
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalida
        Me.ClientSize = New System.Drawing.Size(797, 582)
        Me.Controls.Add(Me.DgInv10)
        Me.Controls.Add(Me.TxtI10TIP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtI10NAM)
        Me.Controls.Add(Me.TxtI10DC3)
        Me.Controls.Add(Me.TxtI10DC2)
        Me.Controls.Add(Me.TxtI10DC1)
        Me.Controls.Add(Me.TxtI10IVA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnSalida)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtI10FXU)
        Me.Controls.Add(Me.TxtI10SEQ)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.BoxFXU)
        Me.Controls.Add(Me.BoxSEQ)
        Me.Controls.Add(Me.Label24)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1001a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1001a"
        CType(Me.DgInv10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtI10TIP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtI10NAM As System.Windows.Forms.TextBox
    Friend WithEvents TxtI10DC3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI10DC2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI10DC1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtI10IVA As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnSalida As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtI10FXU As System.Windows.Forms.TextBox
    Friend WithEvents TxtI10SEQ As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BoxFXU As System.Windows.Forms.ComboBox
    Friend WithEvents BoxSEQ As System.Windows.Forms.ComboBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents DgInv10 As System.Windows.Forms.DataGridView
    Friend WithEvents I10cTip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I10Comm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I10cNam As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
