<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN1008a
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN1008a))
        Me.Dg10 = New System.Windows.Forms.DataGridView()
        Me.I10CTIP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10COMM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I10CNAM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Lin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I11Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.CB_Ver_Lineas = New System.Windows.Forms.CheckBox()
        Me.ComboTipoPrd = New System.Windows.Forms.ComboBox()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.TxtComm = New System.Windows.Forms.TextBox()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.Dg10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Dg10
        '
        Me.Dg10.AllowUserToAddRows = False
        Me.Dg10.AllowUserToDeleteRows = False
        Me.Dg10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Dg10.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg10.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Dg10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I10CTIP, Me.I10COMM, Me.I10CNAM, Me.I11Lin, Me.I11Nam, Me.BtnSel})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dg10.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dg10.Location = New System.Drawing.Point(29, 90)
        Me.Dg10.Name = "Dg10"
        Me.Dg10.ReadOnly = True
        Me.Dg10.RowHeadersWidth = 21
        Me.Dg10.Size = New System.Drawing.Size(1200, 660)
        Me.Dg10.TabIndex = 23
        '
        'I10CTIP
        '
        Me.I10CTIP.DataPropertyName = "I10CTIP"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10CTIP.DefaultCellStyle = DataGridViewCellStyle5
        Me.I10CTIP.HeaderText = "Tipo"
        Me.I10CTIP.Name = "I10CTIP"
        Me.I10CTIP.ReadOnly = True
        Me.I10CTIP.ToolTipText = "Tipo de Producto"
        Me.I10CTIP.Width = 40
        '
        'I10COMM
        '
        Me.I10COMM.DataPropertyName = "I10COMM"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I10COMM.DefaultCellStyle = DataGridViewCellStyle6
        Me.I10COMM.HeaderText = "Comm."
        Me.I10COMM.Name = "I10COMM"
        Me.I10COMM.ReadOnly = True
        Me.I10COMM.ToolTipText = "Agrupacion de Lineas"
        Me.I10COMM.Width = 60
        '
        'I10CNAM
        '
        Me.I10CNAM.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I10CNAM.DataPropertyName = "I10CNAM"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I10CNAM.DefaultCellStyle = DataGridViewCellStyle2
        Me.I10CNAM.HeaderText = "Descripcion del Commoditie"
        Me.I10CNAM.Name = "I10CNAM"
        Me.I10CNAM.ReadOnly = True
        '
        'I11Lin
        '
        Me.I11Lin.DataPropertyName = "I11Lin"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I11Lin.DefaultCellStyle = DataGridViewCellStyle3
        Me.I11Lin.HeaderText = "Linea"
        Me.I11Lin.Name = "I11Lin"
        Me.I11Lin.ReadOnly = True
        Me.I11Lin.ToolTipText = "Linea de Productos"
        Me.I11Lin.Width = 60
        '
        'I11Nam
        '
        Me.I11Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I11Nam.DataPropertyName = "I11Nam"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I11Nam.DefaultCellStyle = DataGridViewCellStyle7
        Me.I11Nam.HeaderText = "Descripcion de la Linea"
        Me.I11Nam.Name = "I11Nam"
        Me.I11Nam.ReadOnly = True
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
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(29, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(806, 40)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Tipos de Productos y Commodities (Clasificacion Nivel: 2)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1148, 21)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(75, 40)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'CB_Ver_Lineas
        '
        Me.CB_Ver_Lineas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CB_Ver_Lineas.AutoSize = True
        Me.CB_Ver_Lineas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Ver_Lineas.Location = New System.Drawing.Point(662, 65)
        Me.CB_Ver_Lineas.Name = "CB_Ver_Lineas"
        Me.CB_Ver_Lineas.Size = New System.Drawing.Size(90, 20)
        Me.CB_Ver_Lineas.TabIndex = 25
        Me.CB_Ver_Lineas.Text = "Ver Lineas"
        Me.CB_Ver_Lineas.UseVisualStyleBackColor = True
        '
        'ComboTipoPrd
        '
        Me.ComboTipoPrd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ComboTipoPrd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTipoPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTipoPrd.FormattingEnabled = True
        Me.ComboTipoPrd.Location = New System.Drawing.Point(101, 64)
        Me.ComboTipoPrd.Name = "ComboTipoPrd"
        Me.ComboTipoPrd.Size = New System.Drawing.Size(206, 24)
        Me.ComboTipoPrd.TabIndex = 26
        '
        'TxtTip
        '
        Me.TxtTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtTip.Location = New System.Drawing.Point(55, 67)
        Me.TxtTip.MaxLength = 2
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.ReadOnly = True
        Me.TxtTip.Size = New System.Drawing.Size(36, 20)
        Me.TxtTip.TabIndex = 27
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtComm
        '
        Me.TxtComm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtComm.Location = New System.Drawing.Point(420, 67)
        Me.TxtComm.MaxLength = 3
        Me.TxtComm.Name = "TxtComm"
        Me.TxtComm.Size = New System.Drawing.Size(36, 20)
        Me.TxtComm.TabIndex = 28
        Me.TxtComm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1043, 21)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(75, 40)
        Me.BtnEnter.TabIndex = 29
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(377, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Comm.:"
        '
        'IN1008a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1254, 761)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtComm)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.ComboTipoPrd)
        Me.Controls.Add(Me.CB_Ver_Lineas)
        Me.Controls.Add(Me.Dg10)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN1008a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN1008a"
        CType(Me.Dg10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Dg10 As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents CB_Ver_Lineas As CheckBox
    Friend WithEvents ComboTipoPrd As ComboBox
    Friend WithEvents TxtTip As TextBox
    Friend WithEvents I10CTIP As DataGridViewTextBoxColumn
    Friend WithEvents I10COMM As DataGridViewTextBoxColumn
    Friend WithEvents I10CNAM As DataGridViewTextBoxColumn
    Friend WithEvents I11Lin As DataGridViewTextBoxColumn
    Friend WithEvents I11Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn
    Friend WithEvents TxtComm As TextBox
    Friend WithEvents BtnEnter As Button
    Friend WithEvents Label2 As Label
End Class
