<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0301c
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
        Me.TxtASys = New System.Windows.Forms.TextBox()
        Me.TxtAUser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DGPar03b = New System.Windows.Forms.DataGridView()
        Me.P02aNro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03bResp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P03bRespNew = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P02aNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P02aVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DGPar03b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtASys
        '
        Me.TxtASys.BackColor = System.Drawing.Color.Bisque
        Me.TxtASys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtASys.Location = New System.Drawing.Point(194, 66)
        Me.TxtASys.Name = "TxtASys"
        Me.TxtASys.ReadOnly = True
        Me.TxtASys.Size = New System.Drawing.Size(74, 22)
        Me.TxtASys.TabIndex = 126
        '
        'TxtAUser
        '
        Me.TxtAUser.BackColor = System.Drawing.Color.Bisque
        Me.TxtAUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAUser.Location = New System.Drawing.Point(194, 96)
        Me.TxtAUser.Name = "TxtAUser"
        Me.TxtAUser.ReadOnly = True
        Me.TxtAUser.Size = New System.Drawing.Size(645, 22)
        Me.TxtAUser.TabIndex = 125
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(44, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 25)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "2. Usuario"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(44, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 25)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "1. Sistema"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnModificar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnModificar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModificar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnModificar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnModificar.Location = New System.Drawing.Point(48, 371)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.Size = New System.Drawing.Size(90, 70)
        Me.BtnModificar.TabIndex = 11
        Me.BtnModificar.Text = "&Modificar"
        Me.BtnModificar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.Close
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(48, 458)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(90, 70)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(44, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(795, 23)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Responda las Preguntas de Seguridad y presione MODIFICAR"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DGPar03b
        '
        Me.DGPar03b.AllowUserToAddRows = False
        Me.DGPar03b.AllowUserToDeleteRows = False
        Me.DGPar03b.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DGPar03b.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPar03b.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P02aNro, Me.P03bResp, Me.P03bRespNew, Me.P02aNam, Me.P02aVal})
        Me.DGPar03b.Location = New System.Drawing.Point(194, 124)
        Me.DGPar03b.Name = "DGPar03b"
        Me.DGPar03b.Size = New System.Drawing.Size(645, 404)
        Me.DGPar03b.TabIndex = 1
        '
        'P02aNro
        '
        Me.P02aNro.DataPropertyName = "P02aNro"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.P02aNro.DefaultCellStyle = DataGridViewCellStyle1
        Me.P02aNro.HeaderText = "Nro."
        Me.P02aNro.Name = "P02aNro"
        Me.P02aNro.ReadOnly = True
        Me.P02aNro.ToolTipText = "Numero de la Pregunta"
        Me.P02aNro.Width = 40
        '
        'P03bResp
        '
        Me.P03bResp.DataPropertyName = "P03bResp"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P03bResp.DefaultCellStyle = DataGridViewCellStyle2
        Me.P03bResp.HeaderText = "Tiene"
        Me.P03bResp.Name = "P03bResp"
        Me.P03bResp.ReadOnly = True
        Me.P03bResp.ToolTipText = "Valor que Tiene en este Momento"
        Me.P03bResp.Width = 50
        '
        'P03bRespNew
        '
        Me.P03bRespNew.DataPropertyName = "P03bRespNew"
        Me.P03bRespNew.HeaderText = "Nueva"
        Me.P03bRespNew.Name = "P03bRespNew"
        Me.P03bRespNew.ToolTipText = "Coloque aqui el Valor NUEVO"
        Me.P03bRespNew.Width = 50
        '
        'P02aNam
        '
        Me.P02aNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P02aNam.DataPropertyName = "P02aNam"
        Me.P02aNam.HeaderText = "Pregunta"
        Me.P02aNam.Name = "P02aNam"
        Me.P02aNam.ReadOnly = True
        Me.P02aNam.ToolTipText = "Texto de la Pregunta de Seguridad"
        '
        'P02aVal
        '
        Me.P02aVal.DataPropertyName = "P02aVal"
        Me.P02aVal.HeaderText = "Valores"
        Me.P02aVal.Name = "P02aVal"
        Me.P02aVal.ReadOnly = True
        Me.P02aVal.ToolTipText = "Valores Validos Para esta Pregunta"
        '
        'Pa0301c
        '
        Me.AcceptButton = Me.BtnModificar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(893, 573)
        Me.Controls.Add(Me.DGPar03b)
        Me.Controls.Add(Me.TxtASys)
        Me.Controls.Add(Me.TxtAUser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Pa0301c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0301c - (Sagu) Seguridad"
        CType(Me.DGPar03b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtASys As System.Windows.Forms.TextBox
    Friend WithEvents TxtAUser As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnModificar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DGPar03b As System.Windows.Forms.DataGridView
    Friend WithEvents P02aNro As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P03bResp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P03bRespNew As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P02aNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P02aVal As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
