<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ch1111a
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.Titulos = New System.Windows.Forms.RichTextBox()
        Me.DGSaldo = New System.Windows.Forms.DataGridView()
        Me.C03CTAE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03NOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11DebEjr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11HabEjr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11PdoAnt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11DebPdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11HabPdo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C11SalAct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C03Top = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IndicadorRuptura = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1163, 10)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(120, 60)
        Me.BtnSalir.TabIndex = 2
        Me.BtnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrint.Location = New System.Drawing.Point(1028, 10)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(120, 60)
        Me.BtnPrint.TabIndex = 1
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'Titulos
        '
        Me.Titulos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Titulos.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Titulos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Titulos.Location = New System.Drawing.Point(34, 10)
        Me.Titulos.Name = "Titulos"
        Me.Titulos.Size = New System.Drawing.Size(849, 60)
        Me.Titulos.TabIndex = 105
        Me.Titulos.Text = ""
        '
        'DGSaldo
        '
        Me.DGSaldo.AllowUserToAddRows = False
        Me.DGSaldo.AllowUserToDeleteRows = False
        Me.DGSaldo.AllowUserToOrderColumns = True
        Me.DGSaldo.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGSaldo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DGSaldo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DGSaldo.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DGSaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGSaldo.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.DGSaldo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGSaldo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DGSaldo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGSaldo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C03CTAE, Me.C03NOM, Me.C11SalAnt, Me.C11DebEjr, Me.C11HabEjr, Me.C11PdoAnt, Me.C11DebPdo, Me.C11HabPdo, Me.C11SalAct, Me.C03FLG, Me.C03Top, Me.wTot, Me.IndicadorRuptura})
        Me.DGSaldo.Location = New System.Drawing.Point(34, 74)
        Me.DGSaldo.Name = "DGSaldo"
        Me.DGSaldo.ReadOnly = True
        Me.DGSaldo.RowHeadersWidth = 21
        Me.DGSaldo.Size = New System.Drawing.Size(1255, 613)
        Me.DGSaldo.TabIndex = 106
        '
        'C03CTAE
        '
        Me.C03CTAE.DataPropertyName = "C03CTAE"
        Me.C03CTAE.HeaderText = "Cuenta"
        Me.C03CTAE.Name = "C03CTAE"
        Me.C03CTAE.ReadOnly = True
        '
        'C03NOM
        '
        Me.C03NOM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C03NOM.DataPropertyName = "C03NOM"
        Me.C03NOM.HeaderText = "Descripcion de la Cuenta"
        Me.C03NOM.Name = "C03NOM"
        Me.C03NOM.ReadOnly = True
        '
        'C11SalAnt
        '
        Me.C11SalAnt.DataPropertyName = "C11SalAnt"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.C11SalAnt.DefaultCellStyle = DataGridViewCellStyle15
        Me.C11SalAnt.HeaderText = "Inicio Ejercicio"
        Me.C11SalAnt.Name = "C11SalAnt"
        Me.C11SalAnt.ReadOnly = True
        Me.C11SalAnt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'C11DebEjr
        '
        Me.C11DebEjr.DataPropertyName = "C11DebEjr"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.C11DebEjr.DefaultCellStyle = DataGridViewCellStyle16
        Me.C11DebEjr.HeaderText = "Debe Ejercicio"
        Me.C11DebEjr.Name = "C11DebEjr"
        Me.C11DebEjr.ReadOnly = True
        Me.C11DebEjr.Width = 110
        '
        'C11HabEjr
        '
        Me.C11HabEjr.DataPropertyName = "C11HabEjr"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.C11HabEjr.DefaultCellStyle = DataGridViewCellStyle17
        Me.C11HabEjr.HeaderText = "Haber Ejercicio"
        Me.C11HabEjr.Name = "C11HabEjr"
        Me.C11HabEjr.ReadOnly = True
        Me.C11HabEjr.Width = 110
        '
        'C11PdoAnt
        '
        Me.C11PdoAnt.DataPropertyName = "C11PdoAnt"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.C11PdoAnt.DefaultCellStyle = DataGridViewCellStyle18
        Me.C11PdoAnt.HeaderText = "Saldo Periodo Ant."
        Me.C11PdoAnt.Name = "C11PdoAnt"
        Me.C11PdoAnt.ReadOnly = True
        Me.C11PdoAnt.Width = 120
        '
        'C11DebPdo
        '
        Me.C11DebPdo.DataPropertyName = "C11DebPdo"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.C11DebPdo.DefaultCellStyle = DataGridViewCellStyle19
        Me.C11DebPdo.HeaderText = "Debe Período"
        Me.C11DebPdo.Name = "C11DebPdo"
        Me.C11DebPdo.ReadOnly = True
        Me.C11DebPdo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'C11HabPdo
        '
        Me.C11HabPdo.DataPropertyName = "C11HabPdo"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.C11HabPdo.DefaultCellStyle = DataGridViewCellStyle20
        Me.C11HabPdo.HeaderText = "Haber Período"
        Me.C11HabPdo.Name = "C11HabPdo"
        Me.C11HabPdo.ReadOnly = True
        Me.C11HabPdo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'C11SalAct
        '
        Me.C11SalAct.DataPropertyName = "C11SalAct"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.C11SalAct.DefaultCellStyle = DataGridViewCellStyle21
        Me.C11SalAct.HeaderText = "Saldo Final Ejercicio"
        Me.C11SalAct.Name = "C11SalAct"
        Me.C11SalAct.ReadOnly = True
        Me.C11SalAct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C11SalAct.Width = 110
        '
        'C03FLG
        '
        Me.C03FLG.DataPropertyName = "C03FLG"
        Me.C03FLG.HeaderText = "N"
        Me.C03FLG.Name = "C03FLG"
        Me.C03FLG.ReadOnly = True
        Me.C03FLG.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C03FLG.Visible = False
        Me.C03FLG.Width = 20
        '
        'C03Top
        '
        Me.C03Top.DataPropertyName = "C03Top"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C03Top.DefaultCellStyle = DataGridViewCellStyle22
        Me.C03Top.HeaderText = "T"
        Me.C03Top.Name = "C03Top"
        Me.C03Top.ReadOnly = True
        Me.C03Top.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C03Top.Visible = False
        Me.C03Top.Width = 20
        '
        'wTot
        '
        Me.wTot.DataPropertyName = "wTot"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.wTot.DefaultCellStyle = DataGridViewCellStyle23
        Me.wTot.HeaderText = "w"
        Me.wTot.Name = "wTot"
        Me.wTot.ReadOnly = True
        Me.wTot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.wTot.Visible = False
        Me.wTot.Width = 20
        '
        'IndicadorRuptura
        '
        Me.IndicadorRuptura.DataPropertyName = "IndicadorRuptura"
        Me.IndicadorRuptura.HeaderText = "IndicadorRuptura"
        Me.IndicadorRuptura.Name = "IndicadorRuptura"
        Me.IndicadorRuptura.ReadOnly = True
        Me.IndicadorRuptura.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IndicadorRuptura.Visible = False
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCanReg.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(901, 10)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(100, 60)
        Me.LblCanReg.TabIndex = 107
        Me.LblCanReg.Text = "Lineas"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ch1111a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1324, 711)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DGSaldo)
        Me.Controls.Add(Me.Titulos)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.BtnSalir)
        Me.Name = "Ch1111a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ch1111a"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DGSaldo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents Titulos As System.Windows.Forms.RichTextBox
    Friend WithEvents DGSaldo As System.Windows.Forms.DataGridView
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents C03CTAE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03NOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11SalAnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11DebEjr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11HabEjr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11PdoAnt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11DebPdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11HabPdo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C11SalAct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03FLG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C03Top As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents wTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IndicadorRuptura As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
