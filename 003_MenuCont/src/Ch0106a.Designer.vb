<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch0106a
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.DgCon01 = New System.Windows.Forms.DataGridView()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.C01Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Cta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Pdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgCon01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.SteelBlue
        Me.LblTit.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(39, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblTit.Size = New System.Drawing.Size(463, 40)
        Me.LblTit.TabIndex = 171
        Me.LblTit.Text = "Contabilidad: Directorio de Compañías "
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnSalir.Location = New System.Drawing.Point(610, 12)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(80, 40)
        Me.BtnSalir.TabIndex = 170
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'DgCon01
        '
        Me.DgCon01.AllowDrop = True
        Me.DgCon01.AllowUserToAddRows = False
        Me.DgCon01.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgCon01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgCon01.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DgCon01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgCon01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C01Cia, Me.C01Nom, Me.C01Cta, Me.C01Ejr, Me.C01Pdo, Me.BtnMod, Me.BtnVer, Me.BtnSel})
        Me.DgCon01.Location = New System.Drawing.Point(18, 57)
        Me.DgCon01.Name = "DgCon01"
        Me.DgCon01.ReadOnly = True
        Me.DgCon01.RowHeadersWidth = 21
        Me.DgCon01.ShowCellErrors = False
        Me.DgCon01.ShowRowErrors = False
        Me.DgCon01.Size = New System.Drawing.Size(673, 378)
        Me.DgCon01.TabIndex = 169
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.SteelBlue
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnPrint.Location = New System.Drawing.Point(520, 11)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(80, 40)
        Me.BtnPrint.TabIndex = 173
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'C01Cia
        '
        Me.C01Cia.DataPropertyName = "C01Cia"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "N0"
        Me.C01Cia.DefaultCellStyle = DataGridViewCellStyle2
        Me.C01Cia.HeaderText = "Cia."
        Me.C01Cia.Name = "C01Cia"
        Me.C01Cia.ReadOnly = True
        Me.C01Cia.ToolTipText = "Numero de la Empresa"
        Me.C01Cia.Width = 50
        '
        'C01Nom
        '
        Me.C01Nom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C01Nom.DataPropertyName = "C01Nom"
        Me.C01Nom.HeaderText = "Nombre de la Empresa"
        Me.C01Nom.Name = "C01Nom"
        Me.C01Nom.ReadOnly = True
        '
        'C01Cta
        '
        Me.C01Cta.DataPropertyName = "C01Cta"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        Me.C01Cta.DefaultCellStyle = DataGridViewCellStyle3
        Me.C01Cta.HeaderText = "Cia/Uso"
        Me.C01Cta.Name = "C01Cta"
        Me.C01Cta.ReadOnly = True
        Me.C01Cta.ToolTipText = "Usa el Codigo Contabla de esta Cia."
        Me.C01Cta.Width = 60
        '
        'C01Ejr
        '
        Me.C01Ejr.DataPropertyName = "C01Ejr"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "N0"
        Me.C01Ejr.DefaultCellStyle = DataGridViewCellStyle4
        Me.C01Ejr.HeaderText = "Ejerc."
        Me.C01Ejr.Name = "C01Ejr"
        Me.C01Ejr.ReadOnly = True
        Me.C01Ejr.ToolTipText = "Ejecricio en Proceso"
        Me.C01Ejr.Width = 40
        '
        'C01Pdo
        '
        Me.C01Pdo.DataPropertyName = "C01Pdo"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.C01Pdo.DefaultCellStyle = DataGridViewCellStyle5
        Me.C01Pdo.HeaderText = "Pdo."
        Me.C01Pdo.Name = "C01Pdo"
        Me.C01Pdo.ReadOnly = True
        Me.C01Pdo.ToolTipText = "Perido en Proceso"
        Me.C01Pdo.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 40
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "Ver"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 40
        '
        'BtnSel
        '
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.ReadOnly = True
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'Ch0106a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(710, 447)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.DgCon01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(40, 100)
        Me.Name = "Ch0106a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Ch0106a"
        CType(Me.DgCon01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents LblTit As Label
    Friend WithEvents BtnSalir As Button
    Friend WithEvents DgCon01 As DataGridView
    Friend WithEvents BtnPrint As Button
    Friend WithEvents C01Cia As DataGridViewTextBoxColumn
    Friend WithEvents C01Nom As DataGridViewTextBoxColumn
    Friend WithEvents C01Cta As DataGridViewTextBoxColumn
    Friend WithEvents C01Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C01Pdo As DataGridViewTextBoxColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
End Class
