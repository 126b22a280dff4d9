<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CC0101c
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
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtTotClt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ResultadoConsulta = New System.Windows.Forms.DataGridView()
        Me.C01COD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01NAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01EdoPob = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01FINC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCltOld = New System.Windows.Forms.TextBox()
        Me.txtNAM = New System.Windows.Forms.TextBox()
        Me.txtCltNew = New System.Windows.Forms.TextBox()
        Me.BtnCambiar = New System.Windows.Forms.Button()
        Me.CMDBuscar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.ResultadoConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 20)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Código Actual: "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(302, 93)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(223, 20)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Nuevo Código de Cliente:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(51, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(127, 20)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Nombre del Cliente:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtTotClt
        '
        Me.TxtTotClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTotClt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TxtTotClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotClt.Location = New System.Drawing.Point(156, 574)
        Me.TxtTotClt.Name = "TxtTotClt"
        Me.TxtTotClt.ReadOnly = True
        Me.TxtTotClt.Size = New System.Drawing.Size(74, 22)
        Me.TxtTotClt.TabIndex = 48
        Me.TxtTotClt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 578)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 16)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Total Clientes: "
        '
        'ResultadoConsulta
        '
        Me.ResultadoConsulta.AllowUserToAddRows = False
        Me.ResultadoConsulta.AllowUserToDeleteRows = False
        Me.ResultadoConsulta.AllowUserToOrderColumns = True
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.AliceBlue
        Me.ResultadoConsulta.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle16
        Me.ResultadoConsulta.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResultadoConsulta.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ResultadoConsulta.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.ResultadoConsulta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ResultadoConsulta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C01COD, Me.C01NAM, Me.C01EdoPob, Me.C01Sit, Me.C01FINC})
        Me.ResultadoConsulta.Location = New System.Drawing.Point(41, 129)
        Me.ResultadoConsulta.Name = "ResultadoConsulta"
        Me.ResultadoConsulta.ReadOnly = True
        Me.ResultadoConsulta.Size = New System.Drawing.Size(814, 428)
        Me.ResultadoConsulta.TabIndex = 11
        '
        'C01COD
        '
        Me.C01COD.DataPropertyName = "C01COD"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.NullValue = Nothing
        Me.C01COD.DefaultCellStyle = DataGridViewCellStyle18
        Me.C01COD.HeaderText = "Código Actual"
        Me.C01COD.Name = "C01COD"
        Me.C01COD.ReadOnly = True
        Me.C01COD.Width = 110
        '
        'C01NAM
        '
        Me.C01NAM.DataPropertyName = "C01NAM"
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C01NAM.DefaultCellStyle = DataGridViewCellStyle19
        Me.C01NAM.HeaderText = "NOMBRE DEL CLIENTE"
        Me.C01NAM.Name = "C01NAM"
        Me.C01NAM.ReadOnly = True
        Me.C01NAM.Width = 360
        '
        'C01EdoPob
        '
        Me.C01EdoPob.DataPropertyName = "C01EdoPob"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "##-###"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.C01EdoPob.DefaultCellStyle = DataGridViewCellStyle20
        Me.C01EdoPob.HeaderText = "Edo.-Pobl."
        Me.C01EdoPob.Name = "C01EdoPob"
        Me.C01EdoPob.ReadOnly = True
        '
        'C01Sit
        '
        Me.C01Sit.DataPropertyName = "C01Sit"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Sit.DefaultCellStyle = DataGridViewCellStyle21
        Me.C01Sit.HeaderText = "Sit."
        Me.C01Sit.Name = "C01Sit"
        Me.C01Sit.ReadOnly = True
        Me.C01Sit.Width = 70
        '
        'C01FINC
        '
        Me.C01FINC.DataPropertyName = "C01FINC"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Format = "d"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.C01FINC.DefaultCellStyle = DataGridViewCellStyle22
        Me.C01FINC.HeaderText = "Fecha Inc."
        Me.C01FINC.Name = "C01FINC"
        Me.C01FINC.ReadOnly = True
        Me.C01FINC.Width = 110
        '
        'txtCltOld
        '
        Me.txtCltOld.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtCltOld.Location = New System.Drawing.Point(185, 93)
        Me.txtCltOld.Name = "txtCltOld"
        Me.txtCltOld.Size = New System.Drawing.Size(111, 20)
        Me.txtCltOld.TabIndex = 11
        '
        'txtNAM
        '
        Me.txtNAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtNAM.Location = New System.Drawing.Point(185, 63)
        Me.txtNAM.Name = "txtNAM"
        Me.txtNAM.Size = New System.Drawing.Size(438, 20)
        Me.txtNAM.TabIndex = 3
        '
        'txtCltNew
        '
        Me.txtCltNew.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtCltNew.Location = New System.Drawing.Point(533, 93)
        Me.txtCltNew.Name = "txtCltNew"
        Me.txtCltNew.Size = New System.Drawing.Size(90, 20)
        Me.txtCltNew.TabIndex = 2
        '
        'BtnCambiar
        '
        Me.BtnCambiar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnCambiar.BackColor = System.Drawing.Color.DarkBlue
        Me.BtnCambiar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCambiar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnCambiar.Location = New System.Drawing.Point(438, 571)
        Me.BtnCambiar.Name = "BtnCambiar"
        Me.BtnCambiar.Size = New System.Drawing.Size(167, 30)
        Me.BtnCambiar.TabIndex = 21
        Me.BtnCambiar.Text = "&Ejecutar Cambio"
        Me.BtnCambiar.UseVisualStyleBackColor = False
        '
        'CMDBuscar
        '
        Me.CMDBuscar.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CMDBuscar.BackColor = System.Drawing.Color.DarkBlue
        Me.CMDBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMDBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CMDBuscar.Location = New System.Drawing.Point(623, 571)
        Me.CMDBuscar.Name = "CMDBuscar"
        Me.CMDBuscar.Size = New System.Drawing.Size(108, 30)
        Me.CMDBuscar.TabIndex = 22
        Me.CMDBuscar.Text = "&Buscar"
        Me.CMDBuscar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.Color.DarkBlue
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(747, 570)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(108, 30)
        Me.BtnSalir.TabIndex = 23
        Me.BtnSalir.Text = "&Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Purple
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(41, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(814, 25)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Cambio de Código de Cliente - Extremo cuidado al ejecutar este proceso."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CC0101c
        '
        Me.AcceptButton = Me.CMDBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(905, 639)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtTotClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ResultadoConsulta)
        Me.Controls.Add(Me.txtCltOld)
        Me.Controls.Add(Me.txtNAM)
        Me.Controls.Add(Me.txtCltNew)
        Me.Controls.Add(Me.BtnCambiar)
        Me.Controls.Add(Me.CMDBuscar)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Name = "CC0101c"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CC0101c - (Sagu) Facturación y Cuentas x Cobrar a Clientes"
        CType(Me.ResultadoConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents TxtTotClt As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ResultadoConsulta As DataGridView
    Friend WithEvents txtCltOld As TextBox
    Friend WithEvents txtNAM As TextBox
    Friend WithEvents txtCltNew As TextBox
    Friend WithEvents BtnCambiar As Button
    Friend WithEvents CMDBuscar As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents C01COD As DataGridViewTextBoxColumn
    Friend WithEvents C01NAM As DataGridViewTextBoxColumn
    Friend WithEvents C01EdoPob As DataGridViewTextBoxColumn
    Friend WithEvents C01Sit As DataGridViewTextBoxColumn
    Friend WithEvents C01FINC As DataGridViewTextBoxColumn
End Class
