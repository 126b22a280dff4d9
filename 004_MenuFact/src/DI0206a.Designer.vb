<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DI0206a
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DG_Div02 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.D02Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Nro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D01Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DG_Div02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_Div02
        '
        Me.DG_Div02.AllowUserToAddRows = False
        Me.DG_Div02.AllowUserToDeleteRows = False
        Me.DG_Div02.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Div02.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Div02.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG_Div02.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BtnSel, Me.D02Cia, Me.D01Nro, Me.D01Nam})
        Me.DG_Div02.GridColor = System.Drawing.SystemColors.ActiveCaption
        Me.DG_Div02.Location = New System.Drawing.Point(28, 48)
        Me.DG_Div02.Name = "DG_Div02"
        Me.DG_Div02.ReadOnly = True
        Me.DG_Div02.Size = New System.Drawing.Size(512, 187)
        Me.DG_Div02.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(28, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(431, 21)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = " División por Compañias"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(467, 18)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 28)
        Me.BtnSalir.TabIndex = 18
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 50
        '
        'D02Cia
        '
        Me.D02Cia.DataPropertyName = "D02Cia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D02Cia.DefaultCellStyle = DataGridViewCellStyle2
        Me.D02Cia.HeaderText = "Cia."
        Me.D02Cia.Name = "D02Cia"
        Me.D02Cia.ReadOnly = True
        Me.D02Cia.Width = 50
        '
        'D01Nro
        '
        Me.D01Nro.DataPropertyName = "D01Nro"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.D01Nro.DefaultCellStyle = DataGridViewCellStyle3
        Me.D01Nro.HeaderText = "Div."
        Me.D01Nro.Name = "D01Nro"
        Me.D01Nro.ReadOnly = True
        Me.D01Nro.Width = 50
        '
        'D01Nam
        '
        Me.D01Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.D01Nam.DataPropertyName = "D01Nam"
        Me.D01Nam.HeaderText = "Descripcion de la Division"
        Me.D01Nam.Name = "D01Nam"
        Me.D01Nam.ReadOnly = True
        '
        'DI0206a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 257)
        Me.Controls.Add(Me.DG_Div02)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "DI0206a"
        Me.Text = "DI0206a"
        CType(Me.DG_Div02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DG_Div02 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents D02Cia As DataGridViewTextBoxColumn
    Friend WithEvents D01Nro As DataGridViewTextBoxColumn
    Friend WithEvents D01Nam As DataGridViewTextBoxColumn
End Class
