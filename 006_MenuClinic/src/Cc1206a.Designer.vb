<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1206a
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
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DTPDesde = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DTPHasta = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCodClt = New System.Windows.Forms.TextBox()
        Me.BtnDirClt = New System.Windows.Forms.Button()
        Me.TxtNamClt = New System.Windows.Forms.TextBox()
        Me.BtnRefresh = New System.Windows.Forms.Button()
        Me.DgC11 = New System.Windows.Forms.DataGridView()
        Me.C12Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Clt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamClt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Id11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11Fac = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(976, 44)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = "Registros de Cobranza"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Desde:"
        '
        'DTPDesde
        '
        Me.DTPDesde.CustomFormat = "MMM-dd-yyyy"
        Me.DTPDesde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPDesde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPDesde.Location = New System.Drawing.Point(86, 62)
        Me.DTPDesde.Name = "DTPDesde"
        Me.DTPDesde.Size = New System.Drawing.Size(150, 24)
        Me.DTPDesde.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(246, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hasta:"
        '
        'DTPHasta
        '
        Me.DTPHasta.CustomFormat = "MMM-dd-yyyy"
        Me.DTPHasta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTPHasta.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTPHasta.Location = New System.Drawing.Point(320, 62)
        Me.DTPHasta.Name = "DTPHasta"
        Me.DTPHasta.Size = New System.Drawing.Size(150, 24)
        Me.DTPHasta.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(484, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Pagador:"
        '
        'TxtCodClt
        '
        Me.TxtCodClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodClt.MaxLength = 7
        Me.TxtCodClt.Location = New System.Drawing.Point(568, 62)
        Me.TxtCodClt.Name = "TxtCodClt"
        Me.TxtCodClt.Size = New System.Drawing.Size(70, 24)
        Me.TxtCodClt.TabIndex = 6
        '
        'BtnDirClt
        '
        Me.BtnDirClt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnDirClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDirClt.Location = New System.Drawing.Point(642, 59)
        Me.BtnDirClt.Name = "BtnDirClt"
        Me.BtnDirClt.Size = New System.Drawing.Size(40, 30)
        Me.BtnDirClt.TabIndex = 7
        Me.BtnDirClt.Text = "..."
        Me.BtnDirClt.UseVisualStyleBackColor = False
        '
        'TxtNamClt
        '
        Me.TxtNamClt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNamClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNamClt.ReadOnly = True
        Me.TxtNamClt.Location = New System.Drawing.Point(686, 62)
        Me.TxtNamClt.Name = "TxtNamClt"
        Me.TxtNamClt.Size = New System.Drawing.Size(190, 24)
        Me.TxtNamClt.TabIndex = 8
        '
        'BtnRefresh
        '
        Me.BtnRefresh.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRefresh.Location = New System.Drawing.Point(886, 59)
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(102, 30)
        Me.BtnRefresh.TabIndex = 9
        Me.BtnRefresh.Text = "REFRESH"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'DgC11
        '
        Me.DgC11.AllowUserToAddRows = False
        Me.DgC11.AllowUserToDeleteRows = False
        Me.DgC11.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgC11.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Ide, Me.C12Feh, Me.C12Clt, Me.G11NamClt, Me.I05Nom, Me.C12Doc, Me.C12Id11, Me.C11Fac, Me.C12Mon})
        Me.DgC11.ReadOnly = True
        Me.DgC11.RowHeadersVisible = False
        Me.DgC11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgC11.Location = New System.Drawing.Point(12, 120)
        Me.DgC11.Name = "DgC11"
        Me.DgC11.Size = New System.Drawing.Size(976, 380)
        Me.DgC11.TabIndex = 10
        '
        'C12Ide
        '
        Me.C12Ide.DataPropertyName = "C12Ide"
        Me.C12Ide.HeaderText = "Id"
        Me.C12Ide.Name = "C12Ide"
        Me.C12Ide.Width = 60
        '
        'C12Feh
        '
        Me.C12Feh.DataPropertyName = "C12Feh"
        Me.C12Feh.HeaderText = "Fecha"
        Me.C12Feh.Name = "C12Feh"
        Me.C12Feh.Width = 90
        '
        'C12Clt
        '
        Me.C12Clt.DataPropertyName = "C12Clt"
        Me.C12Clt.HeaderText = "Pagador"
        Me.C12Clt.Name = "C12Clt"
        Me.C12Clt.Width = 70
        '
        'G11NamClt
        '
        Me.G11NamClt.DataPropertyName = "G11NamClt"
        Me.G11NamClt.HeaderText = "Nombre"
        Me.G11NamClt.Name = "G11NamClt"
        Me.G11NamClt.Width = 200
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.Width = 180
        '
        'C12Doc
        '
        Me.C12Doc.DataPropertyName = "C12Doc"
        Me.C12Doc.HeaderText = "Documento"
        Me.C12Doc.Name = "C12Doc"
        Me.C12Doc.Width = 90
        '
        'C12Id11
        '
        Me.C12Id11.DataPropertyName = "C12Id11"
        Me.C12Id11.HeaderText = "Id Doc."
        Me.C12Id11.Name = "C12Id11"
        Me.C12Id11.Width = 70
        '
        'C11Fac
        '
        Me.C11Fac.DataPropertyName = "C11Fac"
        Me.C11Fac.HeaderText = "Factura"
        Me.C11Fac.Name = "C11Fac"
        Me.C11Fac.Width = 70
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        Me.C12Mon.DefaultCellStyle.Format = "N2"
        Me.C12Mon.HeaderText = "Monto"
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.Width = 100
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 505)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(976, 24)
        Me.LblCanReg.TabIndex = 11
        Me.LblCanReg.Text = ""
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(838, 535)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 12
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtMsg.Location = New System.Drawing.Point(12, 575)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(976, 24)
        Me.TxtMsg.TabIndex = 13
        '
        'Cc1206a
        '
        Me.AcceptButton = Me.BtnRefresh
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1000, 620)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgC11)
        Me.Controls.Add(Me.BtnRefresh)
        Me.Controls.Add(Me.TxtNamClt)
        Me.Controls.Add(Me.BtnDirClt)
        Me.Controls.Add(Me.TxtCodClt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DTPHasta)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTPDesde)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Cc1206a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1206a"
        CType(Me.DgC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTPDesde As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DTPHasta As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCodClt As System.Windows.Forms.TextBox
    Friend WithEvents BtnDirClt As System.Windows.Forms.Button
    Friend WithEvents TxtNamClt As System.Windows.Forms.TextBox
    Friend WithEvents BtnRefresh As System.Windows.Forms.Button
    Friend WithEvents DgC11 As System.Windows.Forms.DataGridView
    Friend WithEvents C12Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Clt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents G11NamClt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Id11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11Fac As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
