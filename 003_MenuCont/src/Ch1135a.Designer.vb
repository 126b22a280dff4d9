<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1135a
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DGSaldo = New System.Windows.Forms.DataGridView()
        Me.TxtCanReg = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblEyP = New System.Windows.Forms.Label()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnExcel = New System.Windows.Forms.Button()
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTit.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.Location = New System.Drawing.Point(21, 23)
        Me.LblTit.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(748, 58)
        Me.LblTit.TabIndex = 1
        Me.LblTit.Text = "Imprime: Estado de Resultado x Centro de Costo"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGSaldo
        '
        Me.DGSaldo.AllowUserToAddRows = False
        Me.DGSaldo.AllowUserToDeleteRows = False
        Me.DGSaldo.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DGSaldo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGSaldo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGSaldo.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGSaldo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DGSaldo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSaldo.Location = New System.Drawing.Point(25, 115)
        Me.DGSaldo.Name = "DGSaldo"
        Me.DGSaldo.Size = New System.Drawing.Size(1285, 562)
        Me.DGSaldo.TabIndex = 23
        '
        'TxtCanReg
        '
        Me.TxtCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCanReg.BackColor = System.Drawing.SystemColors.Info
        Me.TxtCanReg.Location = New System.Drawing.Point(693, 84)
        Me.TxtCanReg.Name = "TxtCanReg"
        Me.TxtCanReg.ReadOnly = True
        Me.TxtCanReg.Size = New System.Drawing.Size(76, 20)
        Me.TxtCanReg.TabIndex = 26
        Me.TxtCanReg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(584, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Cantidad de Lineas:"
        '
        'LblEyP
        '
        Me.LblEyP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblEyP.AutoSize = True
        Me.LblEyP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEyP.ForeColor = System.Drawing.Color.DarkBlue
        Me.LblEyP.Location = New System.Drawing.Point(22, 90)
        Me.LblEyP.Name = "LblEyP"
        Me.LblEyP.Size = New System.Drawing.Size(61, 18)
        Me.LblEyP.TabIndex = 29
        Me.LblEyP.Text = "Ejr-Pdo"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.Color.ForestGreen
        Me.BtnPrint.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(1034, 23)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(100, 50)
        Me.BtnPrint.TabIndex = 24
        Me.BtnPrint.Text = "Imprimir"
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1159, 23)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(100, 50)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnExcel
        '
        Me.BtnExcel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExcel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnExcel.BackgroundImage = Global.MenuCont.My.Resources.Resources.Excel
        Me.BtnExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExcel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExcel.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExcel.Location = New System.Drawing.Point(913, 23)
        Me.BtnExcel.Name = "BtnExcel"
        Me.BtnExcel.Size = New System.Drawing.Size(100, 50)
        Me.BtnExcel.TabIndex = 25
        Me.BtnExcel.Text = "Excel"
        Me.BtnExcel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExcel.UseVisualStyleBackColor = False
        '
        'Ch1135a
        '
        Me.AcceptButton = Me.BtnPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1334, 701)
        Me.Controls.Add(Me.LblEyP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCanReg)
        Me.Controls.Add(Me.BtnExcel)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.DGSaldo)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Name = "Ch1135a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1135a - (Sagu) Sistema Contable"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DGSaldo As DataGridView
    Friend WithEvents BtnPrint As Button
    Friend WithEvents BtnExcel As Button
    Friend WithEvents TxtCanReg As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents LblEyP As Label
End Class
