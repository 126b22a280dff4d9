<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1101b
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.LblFeh = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC11Clt = New System.Windows.Forms.TextBox()
        Me.LblNamClt = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC11Cus = New System.Windows.Forms.TextBox()
        Me.LblNamCus = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboTrn = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC11Doc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC11Bru = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC11IVAp = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtC11Tex = New System.Windows.Forms.TextBox()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(616, 40)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "NEW DOCUMENT"
        '
        'LblFeh
        '
        Me.LblFeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFeh.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblFeh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblFeh.Location = New System.Drawing.Point(12, 58)
        Me.LblFeh.Name = "LblFeh"
        Me.LblFeh.Size = New System.Drawing.Size(200, 24)
        Me.LblFeh.TabIndex = 1
        Me.LblFeh.Text = "Date:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Payer:"
        '
        'TxtC11Clt
        '
        Me.TxtC11Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Clt.MaxLength = 7
        Me.TxtC11Clt.Location = New System.Drawing.Point(136, 90)
        Me.TxtC11Clt.Name = "TxtC11Clt"
        Me.TxtC11Clt.Size = New System.Drawing.Size(80, 24)
        Me.TxtC11Clt.TabIndex = 3
        '
        'LblNamClt
        '
        Me.LblNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblNamClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNamClt.Location = New System.Drawing.Point(222, 90)
        Me.LblNamClt.Name = "LblNamClt"
        Me.LblNamClt.Size = New System.Drawing.Size(406, 24)
        Me.LblNamClt.TabIndex = 4
        Me.LblNamClt.Text = ""
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Customer:"
        '
        'TxtC11Cus
        '
        Me.TxtC11Cus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Cus.MaxLength = 7
        Me.TxtC11Cus.Location = New System.Drawing.Point(136, 120)
        Me.TxtC11Cus.Name = "TxtC11Cus"
        Me.TxtC11Cus.Size = New System.Drawing.Size(80, 24)
        Me.TxtC11Cus.TabIndex = 6
        '
        'LblNamCus
        '
        Me.LblNamCus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNamCus.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblNamCus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblNamCus.Location = New System.Drawing.Point(222, 120)
        Me.LblNamCus.Name = "LblNamCus"
        Me.LblNamCus.Size = New System.Drawing.Size(406, 24)
        Me.LblNamCus.TabIndex = 7
        Me.LblNamCus.Text = ""
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Transaction:"
        '
        'ComboTrn
        '
        Me.ComboTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTrn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTrn.Location = New System.Drawing.Point(136, 150)
        Me.ComboTrn.Name = "ComboTrn"
        Me.ComboTrn.Size = New System.Drawing.Size(300, 24)
        Me.ComboTrn.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(12, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Document / Ref.:"
        '
        'TxtC11Doc
        '
        Me.TxtC11Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Doc.MaxLength = 9
        Me.TxtC11Doc.Location = New System.Drawing.Point(136, 180)
        Me.TxtC11Doc.Name = "TxtC11Doc"
        Me.TxtC11Doc.Size = New System.Drawing.Size(120, 24)
        Me.TxtC11Doc.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Amount:"
        '
        'TxtC11Bru
        '
        Me.TxtC11Bru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Bru.MaxLength = 12
        Me.TxtC11Bru.Location = New System.Drawing.Point(136, 210)
        Me.TxtC11Bru.Name = "TxtC11Bru"
        Me.TxtC11Bru.Size = New System.Drawing.Size(120, 24)
        Me.TxtC11Bru.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(270, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Tax %:"
        '
        'TxtC11IVAp
        '
        Me.TxtC11IVAp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11IVAp.MaxLength = 6
        Me.TxtC11IVAp.Location = New System.Drawing.Point(354, 210)
        Me.TxtC11IVAp.Name = "TxtC11IVAp"
        Me.TxtC11IVAp.Size = New System.Drawing.Size(80, 24)
        Me.TxtC11IVAp.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 24)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Notes:"
        '
        'TxtC11Tex
        '
        Me.TxtC11Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Tex.MaxLength = 2000
        Me.TxtC11Tex.Multiline = True
        Me.TxtC11Tex.Location = New System.Drawing.Point(136, 240)
        Me.TxtC11Tex.Name = "TxtC11Tex"
        Me.TxtC11Tex.Size = New System.Drawing.Size(492, 120)
        Me.TxtC11Tex.TabIndex = 17
        '
        'BtnGrabar
        '
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnGrabar.UseVisualStyleBackColor = False
        Me.BtnGrabar.Location = New System.Drawing.Point(136, 370)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(120, 30)
        Me.BtnGrabar.TabIndex = 18
        Me.BtnGrabar.Text = "Save"
        '
        'TxtMsg
        '
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Location = New System.Drawing.Point(12, 420)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(486, 30)
        Me.TxtMsg.TabIndex = 19
        '
        'BtnSalir
        '
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.UseVisualStyleBackColor = False
        Me.BtnSalir.Location = New System.Drawing.Point(508, 420)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 30)
        Me.BtnSalir.TabIndex = 20
        Me.BtnSalir.Text = "Exit"
        '
        'Cc1101b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.LblTitulo)
        Me.Controls.Add(Me.LblFeh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtC11Clt)
        Me.Controls.Add(Me.LblNamClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC11Cus)
        Me.Controls.Add(Me.LblNamCus)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboTrn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC11Doc)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC11Bru)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC11IVAp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtC11Tex)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "Cc1101b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1101b"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents LblFeh As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Clt As System.Windows.Forms.TextBox
    Friend WithEvents LblNamClt As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Cus As System.Windows.Forms.TextBox
    Friend WithEvents LblNamCus As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboTrn As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Doc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Bru As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtC11IVAp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Tex As System.Windows.Forms.TextBox
    Friend WithEvents BtnGrabar As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
End Class
