<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN0501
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN0501))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BoxTrn1 = New System.Windows.Forms.ComboBox()
        Me.TxtI05TRN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnSeguir = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnVer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(25, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 54)
        Me.Label1.TabIndex = 395
        Me.Label1.Text = "Mantenimiento de Transacciones "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BoxTrn1
        '
        Me.BoxTrn1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BoxTrn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BoxTrn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxTrn1.FormattingEnabled = True
        Me.BoxTrn1.Items.AddRange(New Object() {"1: Inventario (Entrada y Salida de Mercancia)", "2: Facturacion (Ventas / Devolucion)", "3: Cobranza (CxC)", "4: Notas de Debito / Credito  (CxC)"})
        Me.BoxTrn1.Location = New System.Drawing.Point(25, 103)
        Me.BoxTrn1.Name = "BoxTrn1"
        Me.BoxTrn1.Size = New System.Drawing.Size(527, 26)
        Me.BoxTrn1.TabIndex = 1
        '
        'TxtI05TRN
        '
        Me.TxtI05TRN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI05TRN.Location = New System.Drawing.Point(282, 144)
        Me.TxtI05TRN.MaxLength = 2
        Me.TxtI05TRN.Name = "TxtI05TRN"
        Me.TxtI05TRN.Size = New System.Drawing.Size(48, 22)
        Me.TxtI05TRN.TabIndex = 2
        Me.TxtI05TRN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 18)
        Me.Label2.TabIndex = 398
        Me.Label2.Text = "Codigo de Nueva Transacción:"
        '
        'BtnSeguir
        '
        Me.BtnSeguir.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnSeguir.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnSeguir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSeguir.Location = New System.Drawing.Point(374, 36)
        Me.BtnSeguir.Name = "BtnSeguir"
        Me.BtnSeguir.Size = New System.Drawing.Size(86, 54)
        Me.BtnSeguir.TabIndex = 399
        Me.BtnSeguir.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(466, 36)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(86, 54)
        Me.BtnExit.TabIndex = 400
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnVer
        '
        Me.BtnVer.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BtnVer.BackgroundImage = My.Resources.Resources.Search
        Me.BtnVer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnVer.Location = New System.Drawing.Point(282, 36)
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.Size = New System.Drawing.Size(86, 54)
        Me.BtnVer.TabIndex = 401
        Me.BtnVer.UseVisualStyleBackColor = False
        '
        'IN0501
        '
        Me.AcceptButton = Me.BtnSeguir
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(582, 230)
        Me.Controls.Add(Me.BtnVer)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnSeguir)
        Me.Controls.Add(Me.TxtI05TRN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BoxTrn1)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN0501"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In0501"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents BoxTrn1 As ComboBox
    Friend WithEvents TxtI05TRN As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnSeguir As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents BtnVer As Button
End Class
