<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0501a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblNamcia As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtC05CIA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents LblOperNam As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnInsertar As System.Windows.Forms.Button
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BtnEliminar As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LblNv3 As System.Windows.Forms.Label
    Friend WithEvents LblNv4 As System.Windows.Forms.Label
    Friend WithEvents LblNv1 As System.Windows.Forms.Label
    Friend WithEvents LblNv2 As System.Windows.Forms.Label
    Friend WithEvents TxtC05CT2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05CT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtC05NV1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05NV2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05NV3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05NV4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05PC1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtC05NOM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As Label

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblNamcia = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtC05CIA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblOperNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnInsertar = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtC05NV1 = New System.Windows.Forms.TextBox()
        Me.TxtC05NV2 = New System.Windows.Forms.TextBox()
        Me.TxtC05NV3 = New System.Windows.Forms.TextBox()
        Me.TxtC05NV4 = New System.Windows.Forms.TextBox()
        Me.TxtC05PC1 = New System.Windows.Forms.TextBox()
        Me.TxtC05CT2 = New System.Windows.Forms.TextBox()
        Me.TxtC05CT1 = New System.Windows.Forms.TextBox()
        Me.TxtC05NOM = New System.Windows.Forms.TextBox()
        Me.LblNv3 = New System.Windows.Forms.Label()
        Me.LblNv4 = New System.Windows.Forms.Label()
        Me.LblNv1 = New System.Windows.Forms.Label()
        Me.LblNv2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblNamcia
        '
        Me.LblNamcia.AutoSize = True
        Me.LblNamcia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamcia.ForeColor = System.Drawing.Color.Brown
        Me.LblNamcia.Location = New System.Drawing.Point(208, 128)
        Me.LblNamcia.Name = "LblNamcia"
        Me.LblNamcia.Size = New System.Drawing.Size(12, 22)
        Me.LblNamcia.TabIndex = 169
        Me.LblNamcia.Text = "-"
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Desktop
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(536, 272)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 24)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.Text = "&Salir"
        '
        'TxtC05CIA
        '
        Me.TxtC05CIA.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05CIA.Location = New System.Drawing.Point(160, 128)
        Me.TxtC05CIA.Name = "TxtC05CIA"
        Me.TxtC05CIA.ReadOnly = True
        Me.TxtC05CIA.Size = New System.Drawing.Size(32, 24)
        Me.TxtC05CIA.TabIndex = 21
        Me.TxtC05CIA.Text = ""
        Me.TxtC05CIA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 20)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "Compañía : "
        '
        'LblOperNam
        '
        Me.LblOperNam.AutoSize = True
        Me.LblOperNam.BackColor = System.Drawing.SystemColors.Control
        Me.LblOperNam.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblOperNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperNam.ForeColor = System.Drawing.Color.DarkRed
        Me.LblOperNam.Location = New System.Drawing.Point(40, 96)
        Me.LblOperNam.Name = "LblOperNam"
        Me.LblOperNam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblOperNam.Size = New System.Drawing.Size(61, 18)
        Me.LblOperNam.TabIndex = 164
        Me.LblOperNam.Text = "Usuario: "
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(120, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(648, 25)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "Mantenimiento:   Centros de Costos  "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnInsertar
        '
        Me.BtnInsertar.BackColor = System.Drawing.SystemColors.Desktop
        Me.BtnInsertar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInsertar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnInsertar.Location = New System.Drawing.Point(192, 272)
        Me.BtnInsertar.Name = "BtnInsertar"
        Me.BtnInsertar.Size = New System.Drawing.Size(96, 24)
        Me.BtnInsertar.TabIndex = 5
        Me.BtnInsertar.Text = "&Incorporar"
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.Desktop
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnModificar.Location = New System.Drawing.Point(312, 272)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(88, 24)
        Me.BtnModificar.TabIndex = 10
        Me.BtnModificar.Text = "&Modificar"
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Desktop
        Me.BtnEliminar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnEliminar.Location = New System.Drawing.Point(424, 272)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.Size = New System.Drawing.Size(88, 24)
        Me.BtnEliminar.TabIndex = 11
        Me.BtnEliminar.Text = "&Eliminar"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(40, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 18)
        Me.Label4.TabIndex = 181
        Me.Label4.Text = "Centro de Costo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(632, 200)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 20)
        Me.Label7.TabIndex = 199
        Me.Label7.Text = "Rubro"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(760, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 20)
        Me.Label8.TabIndex = 200
        Me.Label8.Text = "% de Gasto"
        '
        'TxtC05NV1
        '
        Me.TxtC05NV1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV1.Location = New System.Drawing.Point(40, 224)
        Me.TxtC05NV1.Name = "TxtC05NV1"
        Me.TxtC05NV1.ReadOnly = True
        Me.TxtC05NV1.Size = New System.Drawing.Size(32, 24)
        Me.TxtC05NV1.TabIndex = 22
        Me.TxtC05NV1.Text = ""
        Me.TxtC05NV1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC05NV2
        '
        Me.TxtC05NV2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV2.Location = New System.Drawing.Point(80, 224)
        Me.TxtC05NV2.Name = "TxtC05NV2"
        Me.TxtC05NV2.ReadOnly = True
        Me.TxtC05NV2.Size = New System.Drawing.Size(32, 24)
        Me.TxtC05NV2.TabIndex = 23
        Me.TxtC05NV2.Text = ""
        Me.TxtC05NV2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC05NV3
        '
        Me.TxtC05NV3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV3.Location = New System.Drawing.Point(120, 224)
        Me.TxtC05NV3.Name = "TxtC05NV3"
        Me.TxtC05NV3.ReadOnly = True
        Me.TxtC05NV3.Size = New System.Drawing.Size(32, 24)
        Me.TxtC05NV3.TabIndex = 24
        Me.TxtC05NV3.Text = ""
        Me.TxtC05NV3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC05NV4
        '
        Me.TxtC05NV4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NV4.Location = New System.Drawing.Point(160, 224)
        Me.TxtC05NV4.Name = "TxtC05NV4"
        Me.TxtC05NV4.ReadOnly = True
        Me.TxtC05NV4.Size = New System.Drawing.Size(32, 24)
        Me.TxtC05NV4.TabIndex = 25
        Me.TxtC05NV4.Text = ""
        Me.TxtC05NV4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtC05PC1
        '
        Me.TxtC05PC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05PC1.Location = New System.Drawing.Point(760, 224)
        Me.TxtC05PC1.Name = "TxtC05PC1"
        Me.TxtC05PC1.Size = New System.Drawing.Size(96, 24)
        Me.TxtC05PC1.TabIndex = 4
        Me.TxtC05PC1.Text = ""
        Me.TxtC05PC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC05CT2
        '
        Me.TxtC05CT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05CT2.Location = New System.Drawing.Point(696, 224)
        Me.TxtC05CT2.Name = "TxtC05CT2"
        Me.TxtC05CT2.Size = New System.Drawing.Size(48, 24)
        Me.TxtC05CT2.TabIndex = 3
        Me.TxtC05CT2.Text = ""
        Me.TxtC05CT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC05CT1
        '
        Me.TxtC05CT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05CT1.Location = New System.Drawing.Point(632, 224)
        Me.TxtC05CT1.Name = "TxtC05CT1"
        Me.TxtC05CT1.Size = New System.Drawing.Size(48, 24)
        Me.TxtC05CT1.TabIndex = 2
        Me.TxtC05CT1.Text = ""
        Me.TxtC05CT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtC05NOM
        '
        Me.TxtC05NOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC05NOM.Location = New System.Drawing.Point(200, 224)
        Me.TxtC05NOM.Name = "TxtC05NOM"
        Me.TxtC05NOM.Size = New System.Drawing.Size(416, 24)
        Me.TxtC05NOM.TabIndex = 1
        Me.TxtC05NOM.Text = ""
        '
        'LblNv3
        '
        Me.LblNv3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNv3.Location = New System.Drawing.Point(120, 200)
        Me.LblNv3.Name = "LblNv3"
        Me.LblNv3.Size = New System.Drawing.Size(32, 18)
        Me.LblNv3.TabIndex = 178
        Me.LblNv3.Text = "-"
        Me.LblNv3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNv4
        '
        Me.LblNv4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNv4.Location = New System.Drawing.Point(160, 200)
        Me.LblNv4.Name = "LblNv4"
        Me.LblNv4.Size = New System.Drawing.Size(32, 18)
        Me.LblNv4.TabIndex = 180
        Me.LblNv4.Text = "-"
        Me.LblNv4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNv1
        '
        Me.LblNv1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNv1.Location = New System.Drawing.Point(40, 200)
        Me.LblNv1.Name = "LblNv1"
        Me.LblNv1.Size = New System.Drawing.Size(32, 18)
        Me.LblNv1.TabIndex = 175
        Me.LblNv1.Text = "-"
        Me.LblNv1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNv2
        '
        Me.LblNv2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNv2.Location = New System.Drawing.Point(80, 200)
        Me.LblNv2.Name = "LblNv2"
        Me.LblNv2.Size = New System.Drawing.Size(32, 18)
        Me.LblNv2.TabIndex = 176
        Me.LblNv2.Text = "-"
        Me.LblNv2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(696, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 20)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Grupo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(208, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(253, 22)
        Me.Label5.TabIndex = 219
        Me.Label5.Text = "Descripción del Centro de Costo"
        '
        'CH0501a
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(888, 397)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC05PC1)
        Me.Controls.Add(Me.TxtC05CT2)
        Me.Controls.Add(Me.TxtC05CT1)
        Me.Controls.Add(Me.TxtC05NOM)
        Me.Controls.Add(Me.TxtC05NV4)
        Me.Controls.Add(Me.TxtC05NV3)
        Me.Controls.Add(Me.TxtC05NV2)
        Me.Controls.Add(Me.TxtC05NV1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblNamcia)
        Me.Controls.Add(Me.TxtC05CIA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblOperNam)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblNv4)
        Me.Controls.Add(Me.LblNv3)
        Me.Controls.Add(Me.LblNv2)
        Me.Controls.Add(Me.LblNv1)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnInsertar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0501a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0501 - (OBTARIX) Contabilidad General "
        Me.ResumeLayout(False)

    End Sub
End Class
