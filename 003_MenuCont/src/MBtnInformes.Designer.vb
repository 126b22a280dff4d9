<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MBtnInformes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MBtnInformes))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CBoxBalances = New System.Windows.Forms.ComboBox()
        Me.CBoxInformes = New System.Windows.Forms.ComboBox()
        Me.CBoxComprobantes = New System.Windows.Forms.ComboBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(148, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 120)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Contabilidad: Balances,  Informes  y  Listados "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBoxBalances
        '
        Me.CBoxBalances.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBoxBalances.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxBalances.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBoxBalances.FormattingEnabled = True
        Me.CBoxBalances.Items.AddRange(New Object() {"1.      BALANCES", "1.1a  Balance de Comprobación", "1.2a  Estado de Resultado por Proyecto  "})
        Me.CBoxBalances.Location = New System.Drawing.Point(154, 242)
        Me.CBoxBalances.Name = "CBoxBalances"
        Me.CBoxBalances.Size = New System.Drawing.Size(512, 28)
        Me.CBoxBalances.TabIndex = 1
        '
        'CBoxInformes
        '
        Me.CBoxInformes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBoxInformes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxInformes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBoxInformes.FormattingEnabled = True
        Me.CBoxInformes.Items.AddRange(New Object() {"3.     I N F O R M E S  /  C O R T E S  D E  C U E N T A", "3.1   Estado de Cuenta", "3.2   Corte de Cuenta por Auxiliar", "3.3   Corte de Cuenta por Centro de Costo", "3.4   Saldos de Cuentas", "3.5   Diario de Mayor", "3.6   Asiento Legal"})
        Me.CBoxInformes.Location = New System.Drawing.Point(154, 356)
        Me.CBoxInformes.Name = "CBoxInformes"
        Me.CBoxInformes.Size = New System.Drawing.Size(512, 28)
        Me.CBoxInformes.TabIndex = 2
        '
        'CBoxComprobantes
        '
        Me.CBoxComprobantes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBoxComprobantes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBoxComprobantes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBoxComprobantes.FormattingEnabled = True
        Me.CBoxComprobantes.Items.AddRange(New Object() {"2.     COMPROBANTES", "2.1   Comprobantes Actualizados en el MAYOR", "2.2   Comprobantes en PROCESO de CUADRE", "2.3   Comprobantes AUTOMATICOS", "2.4   Comprobantes FIJOS", "2.5   Imprimir un Comprobante Actualizado", "2.6   Imprimir un Comprobante Automatico (No esta en Contabilidad)"})
        Me.CBoxComprobantes.Location = New System.Drawing.Point(154, 302)
        Me.CBoxComprobantes.MaxDropDownItems = 30
        Me.CBoxComprobantes.Name = "CBoxComprobantes"
        Me.CBoxComprobantes.Size = New System.Drawing.Size(512, 28)
        Me.CBoxComprobantes.TabIndex = 3
        '
        'BtnSalir
        '
        Me.BtnSalir.AccessibleDescription = "Salir del Sistema"
        Me.BtnSalir.AccessibleName = "Salir del Sistema"
        Me.BtnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(750, 314)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(87, 70)
        Me.BtnSalir.TabIndex = 11
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(700, 95)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(137, 120)
        Me.PictureBox1.TabIndex = 135
        Me.PictureBox1.TabStop = False
        '
        'MBtnInformes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(984, 661)
        Me.Controls.Add(Me.CBoxComprobantes)
        Me.Controls.Add(Me.CBoxInformes)
        Me.Controls.Add(Me.CBoxBalances)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "MBtnInformes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MBtnInformes"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents CBoxBalances As ComboBox
    Friend WithEvents CBoxInformes As ComboBox
    Friend WithEvents CBoxComprobantes As ComboBox
End Class
