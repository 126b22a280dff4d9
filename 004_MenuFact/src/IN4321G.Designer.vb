<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN4321G
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN4321G))
        Me.BtnCambiarImpresora = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.TxtFac = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtDoc = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbUsarNumeroRojoFactura = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbNumeroRojoFactura = New System.Windows.Forms.Label()
        Me.lbNumeroRojoActual = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.LblNombreImpresora = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'BtnCambiarImpresora
        '
        Me.BtnCambiarImpresora.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnCambiarImpresora.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCambiarImpresora.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCambiarImpresora.Location = New System.Drawing.Point(318, 199)
        Me.BtnCambiarImpresora.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnCambiarImpresora.Name = "BtnCambiarImpresora"
        Me.BtnCambiarImpresora.Size = New System.Drawing.Size(90, 50)
        Me.BtnCambiarImpresora.TabIndex = 7
        Me.BtnCambiarImpresora.Text = "Cambiar impresora"
        Me.BtnCambiarImpresora.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(542, 198)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(90, 50)
        Me.BtnSalir.TabIndex = 9
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnPrint.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(434, 199)
        Me.BtnPrint.Margin = New System.Windows.Forms.Padding(2)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(90, 50)
        Me.BtnPrint.TabIndex = 341
        Me.BtnPrint.Text = vbCrLf
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'TxtFac
        '
        Me.TxtFac.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFac.Location = New System.Drawing.Point(275, 78)
        Me.TxtFac.Name = "TxtFac"
        Me.TxtFac.ReadOnly = True
        Me.TxtFac.Size = New System.Drawing.Size(83, 20)
        Me.TxtFac.TabIndex = 350
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DimGray
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(206, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 20)
        Me.Label3.TabIndex = 351
        Me.Label3.Text = "Factura:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtDoc
        '
        Me.TxtDoc.BackColor = System.Drawing.SystemColors.HighlightText
        Me.TxtDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDoc.Location = New System.Drawing.Point(116, 79)
        Me.TxtDoc.Name = "TxtDoc"
        Me.TxtDoc.ReadOnly = True
        Me.TxtDoc.Size = New System.Drawing.Size(79, 20)
        Me.TxtDoc.TabIndex = 347
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DimGray
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(18, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 20)
        Me.Label7.TabIndex = 349
        Me.Label7.Text = " Cliente : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(18, 79)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 20)
        Me.Label5.TabIndex = 348
        Me.Label5.Text = " Documento: "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DimGray
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(18, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(614, 25)
        Me.Label4.TabIndex = 352
        Me.Label4.Text = "Impresión de FACTURAS en CAJA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DimGray
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(367, 79)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 20)
        Me.Label6.TabIndex = 353
        Me.Label6.Text = "Número Rojo (Control): "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DimGray
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(18, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 20)
        Me.Label2.TabIndex = 354
        Me.Label2.Text = "Rojo actual: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbUsarNumeroRojoFactura
        '
        Me.cbUsarNumeroRojoFactura.AutoSize = True
        Me.cbUsarNumeroRojoFactura.Location = New System.Drawing.Point(278, 125)
        Me.cbUsarNumeroRojoFactura.Name = "cbUsarNumeroRojoFactura"
        Me.cbUsarNumeroRojoFactura.Size = New System.Drawing.Size(163, 17)
        Me.cbUsarNumeroRojoFactura.TabIndex = 355
        Me.cbUsarNumeroRojoFactura.Text = "Imprimir en el número ROJO: "
        Me.cbUsarNumeroRojoFactura.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(18, 157)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 22)
        Me.Label1.TabIndex = 1013
        Me.Label1.Text = "Impresora:"
        '
        'lbNumeroRojoFactura
        '
        Me.lbNumeroRojoFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumeroRojoFactura.ForeColor = System.Drawing.Color.Red
        Me.lbNumeroRojoFactura.Location = New System.Drawing.Point(522, 81)
        Me.lbNumeroRojoFactura.Name = "lbNumeroRojoFactura"
        Me.lbNumeroRojoFactura.Size = New System.Drawing.Size(110, 18)
        Me.lbNumeroRojoFactura.TabIndex = 1015
        Me.lbNumeroRojoFactura.Text = "NumeroRojoFactura"
        '
        'lbNumeroRojoActual
        '
        Me.lbNumeroRojoActual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNumeroRojoActual.ForeColor = System.Drawing.Color.Red
        Me.lbNumeroRojoActual.Location = New System.Drawing.Point(120, 124)
        Me.lbNumeroRojoActual.Name = "lbNumeroRojoActual"
        Me.lbNumeroRojoActual.Size = New System.Drawing.Size(112, 18)
        Me.lbNumeroRojoActual.TabIndex = 1016
        Me.lbNumeroRojoActual.Text = "NumeroRojoActual"
        '
        'LblClt
        '
        Me.LblClt.BackColor = System.Drawing.Color.Gainsboro
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblClt.Location = New System.Drawing.Point(116, 45)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(516, 20)
        Me.LblClt.TabIndex = 1017
        Me.LblClt.Text = "  "
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblNombreImpresora
        '
        Me.LblNombreImpresora.BackColor = System.Drawing.Color.Gainsboro
        Me.LblNombreImpresora.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNombreImpresora.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblNombreImpresora.Location = New System.Drawing.Point(116, 159)
        Me.LblNombreImpresora.Name = "LblNombreImpresora"
        Me.LblNombreImpresora.Size = New System.Drawing.Size(516, 20)
        Me.LblNombreImpresora.TabIndex = 1018
        Me.LblNombreImpresora.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'IN4321G
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 274)
        Me.Controls.Add(Me.LblNombreImpresora)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.lbNumeroRojoActual)
        Me.Controls.Add(Me.lbNumeroRojoFactura)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbUsarNumeroRojoFactura)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtFac)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtDoc)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnCambiarImpresora)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN4321G"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN4321G"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnCambiarImpresora As Button
    Public WithEvents BtnSalir As Button
    Friend WithEvents BtnPrint As Button
    Friend WithEvents TxtFac As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TxtDoc As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cbUsarNumeroRojoFactura As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents lbNumeroRojoFactura As Label
    Friend WithEvents lbNumeroRojoActual As Label
    Friend WithEvents LblClt As Label
    Friend WithEvents LblNombreImpresora As Label
End Class
