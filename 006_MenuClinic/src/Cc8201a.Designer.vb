<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc8201a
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DtpFechaPrc = New System.Windows.Forms.DateTimePicker()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.Lbl11Leidos = New System.Windows.Forms.Label()
        Me.LblAsientos = New System.Windows.Forms.Label()
        Me.Lbl12Leidos = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.Location = New System.Drawing.Point(47, 31)
        Me.LblTit.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(497, 42)
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Asientos Automaticos a la Contabilidad"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(47, 110)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fecha Tope:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpFechaPrc
        '
        Me.DtpFechaPrc.AllowDrop = True
        Me.DtpFechaPrc.CustomFormat = "MMM-dd-yyyy"
        Me.DtpFechaPrc.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpFechaPrc.Location = New System.Drawing.Point(164, 113)
        Me.DtpFechaPrc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DtpFechaPrc.Name = "DtpFechaPrc"
        Me.DtpFechaPrc.Size = New System.Drawing.Size(144, 22)
        Me.DtpFechaPrc.TabIndex = 0
        Me.DtpFechaPrc.Value = New Date(2021, 12, 3, 0, 0, 0, 0)
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblMsg.Location = New System.Drawing.Point(32, 172)
        Me.LblMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(544, 28)
        Me.LblMsg.TabIndex = 2
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(444, 108)
        Me.BtnExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(93, 37)
        Me.BtnExit.TabIndex = 3
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.Location = New System.Drawing.Point(336, 108)
        Me.BtnGrabar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(93, 37)
        Me.BtnGrabar.TabIndex = 4
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'Lbl11Leidos
        '
        Me.Lbl11Leidos.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Lbl11Leidos.Location = New System.Drawing.Point(32, 212)
        Me.Lbl11Leidos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl11Leidos.Name = "Lbl11Leidos"
        Me.Lbl11Leidos.Size = New System.Drawing.Size(173, 28)
        Me.Lbl11Leidos.TabIndex = 5
        Me.Lbl11Leidos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAsientos
        '
        Me.LblAsientos.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAsientos.Location = New System.Drawing.Point(403, 212)
        Me.LblAsientos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LblAsientos.Name = "LblAsientos"
        Me.LblAsientos.Size = New System.Drawing.Size(173, 28)
        Me.LblAsientos.TabIndex = 6
        Me.LblAsientos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lbl12Leidos
        '
        Me.Lbl12Leidos.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Lbl12Leidos.Location = New System.Drawing.Point(217, 212)
        Me.Lbl12Leidos.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Lbl12Leidos.Name = "Lbl12Leidos"
        Me.Lbl12Leidos.Size = New System.Drawing.Size(173, 28)
        Me.Lbl12Leidos.TabIndex = 7
        Me.Lbl12Leidos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(32, 250)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(544, 23)
        Me.ProgressBar1.TabIndex = 8
        '
        'Cc8201a
        '
        Me.AcceptButton = Me.BtnGrabar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(597, 292)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Lbl12Leidos)
        Me.Controls.Add(Me.LblAsientos)
        Me.Controls.Add(Me.Lbl11Leidos)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.DtpFechaPrc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Cc8201a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc8201a"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents DtpFechaPrc As DateTimePicker
    Friend WithEvents LblMsg As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnGrabar As Button
    Friend WithEvents Lbl11Leidos As Label
    Friend WithEvents LblAsientos As Label
    Friend WithEvents Lbl12Leidos As Label
    Friend WithEvents ProgressBar1 As ProgressBar
End Class
