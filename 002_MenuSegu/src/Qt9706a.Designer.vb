<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Qt9706a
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
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Qt9706a))
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.DG97Lic = New System.Windows.Forms.DataGridView()
        Me.TxtSys = New System.Windows.Forms.TextBox()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtPassw = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.U97Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Srm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Stx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Cla = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Hoy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U97Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG97Lic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnEnter
        '
        Me.BtnEnter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(939, 29)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(50, 37)
        Me.BtnEnter.TabIndex = 91
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'DG97Lic
        '
        Me.DG97Lic.AllowUserToAddRows = False
        Me.DG97Lic.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG97Lic.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DG97Lic.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DG97Lic.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG97Lic.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DG97Lic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG97Lic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.U97Sys, Me.U97Srm, Me.U97Stx, Me.U97Dat, Me.U97Cla, Me.U97Hoy, Me.U97Nam, Me.BtnEli, Me.BtnMod})
        Me.DG97Lic.Location = New System.Drawing.Point(32, 82)
        Me.DG97Lic.Name = "DG97Lic"
        Me.DG97Lic.RowHeadersWidth = 21
        Me.DG97Lic.Size = New System.Drawing.Size(1025, 469)
        Me.DG97Lic.TabIndex = 90
        '
        'TxtSys
        '
        Me.TxtSys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtSys.BackColor = System.Drawing.Color.Bisque
        Me.TxtSys.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSys.Location = New System.Drawing.Point(593, 37)
        Me.TxtSys.MaxLength = 6
        Me.TxtSys.Name = "TxtSys"
        Me.TxtSys.Size = New System.Drawing.Size(66, 22)
        Me.TxtSys.TabIndex = 89
        Me.TxtSys.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1007, 29)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(50, 37)
        Me.BtnSalir.TabIndex = 88
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.IndianRed
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(34, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(414, 37)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Directory of Systems Use Licenses"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtPassw
        '
        Me.TxtPassw.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtPassw.BackColor = System.Drawing.Color.Bisque
        Me.TxtPassw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassw.Location = New System.Drawing.Point(801, 37)
        Me.TxtPassw.MaxLength = 20
        Me.TxtPassw.Name = "TxtPassw"
        Me.TxtPassw.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassw.Size = New System.Drawing.Size(117, 22)
        Me.TxtPassw.TabIndex = 93
        Me.TxtPassw.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(684, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 37)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "Password: "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnAdd.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnAdd.Location = New System.Drawing.Point(476, 29)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(115, 37)
        Me.BtnAdd.TabIndex = 94
        Me.BtnAdd.Text = "Add System"
        Me.BtnAdd.UseVisualStyleBackColor = False
        '
        'U97Sys
        '
        Me.U97Sys.DataPropertyName = "U97Sys"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U97Sys.DefaultCellStyle = DataGridViewCellStyle27
        Me.U97Sys.HeaderText = "System"
        Me.U97Sys.Name = "U97Sys"
        Me.U97Sys.ToolTipText = "System / App"
        Me.U97Sys.Width = 70
        '
        'U97Srm
        '
        Me.U97Srm.DataPropertyName = "U97Srm"
        Me.U97Srm.HeaderText = "SERIAL"
        Me.U97Srm.Name = "U97Srm"
        Me.U97Srm.ToolTipText = "Machine Serial"
        '
        'U97Stx
        '
        Me.U97Stx.DataPropertyName = "U97Stx"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U97Stx.DefaultCellStyle = DataGridViewCellStyle28
        Me.U97Stx.HeaderText = "Stt."
        Me.U97Stx.Name = "U97Stx"
        Me.U97Stx.ToolTipText = "Status"
        Me.U97Stx.Width = 50
        '
        'U97Dat
        '
        Me.U97Dat.DataPropertyName = "U97Dat"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U97Dat.DefaultCellStyle = DataGridViewCellStyle29
        Me.U97Dat.HeaderText = "Date End"
        Me.U97Dat.Name = "U97Dat"
        Me.U97Dat.ToolTipText = "Final Date"
        '
        'U97Cla
        '
        Me.U97Cla.DataPropertyName = "U97Cla"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U97Cla.DefaultCellStyle = DataGridViewCellStyle30
        Me.U97Cla.HeaderText = "Access"
        Me.U97Cla.Name = "U97Cla"
        Me.U97Cla.ToolTipText = "Validation"
        '
        'U97Hoy
        '
        Me.U97Hoy.DataPropertyName = "U97Hoy"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U97Hoy.DefaultCellStyle = DataGridViewCellStyle31
        Me.U97Hoy.HeaderText = "Last Mod."
        Me.U97Hoy.Name = "U97Hoy"
        Me.U97Hoy.ToolTipText = "Last Modify Date"
        '
        'U97Nam
        '
        Me.U97Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.U97Nam.DataPropertyName = "U97Nam"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.U97Nam.DefaultCellStyle = DataGridViewCellStyle32
        Me.U97Nam.HeaderText = "Description"
        Me.U97Nam.Name = "U97Nam"
        Me.U97Nam.ToolTipText = "System description"
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.Text = "Del."
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 50
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 50
        '
        'Qt9706a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1084, 581)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.TxtPassw)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.DG97Lic)
        Me.Controls.Add(Me.TxtSys)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Qt9706a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Qt9706a"
        CType(Me.DG97Lic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtnEnter As Button
    Friend WithEvents DG97Lic As DataGridView
    Friend WithEvents TxtSys As TextBox
    Friend WithEvents BtnSalir As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtPassw As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnAdd As Button
    Friend WithEvents U97Sys As DataGridViewTextBoxColumn
    Friend WithEvents U97Srm As DataGridViewTextBoxColumn
    Friend WithEvents U97Stx As DataGridViewTextBoxColumn
    Friend WithEvents U97Dat As DataGridViewTextBoxColumn
    Friend WithEvents U97Cla As DataGridViewTextBoxColumn
    Friend WithEvents U97Hoy As DataGridViewTextBoxColumn
    Friend WithEvents U97Nam As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
End Class
