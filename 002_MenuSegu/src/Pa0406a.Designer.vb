<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0406a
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0406a))
        Me.DGPar04a = New System.Windows.Forms.DataGridView()
        Me.P04Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04Prog = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04Ent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04FechE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04HoraE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04PC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P04IP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.LblCan = New System.Windows.Forms.Label()
        CType(Me.DGPar04a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGPar04a
        '
        Me.DGPar04a.AllowUserToAddRows = False
        Me.DGPar04a.AllowUserToDeleteRows = False
        Me.DGPar04a.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGPar04a.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGPar04a.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGPar04a.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P04Sys, Me.P04User, Me.P04Prog, Me.P04Ent, Me.P04FechE, Me.P04HoraE, Me.P04PC, Me.P04IP, Me.BtnDel})
        Me.DGPar04a.Location = New System.Drawing.Point(29, 72)
        Me.DGPar04a.Name = "DGPar04a"
        Me.DGPar04a.RowHeadersWidth = 21
        Me.DGPar04a.Size = New System.Drawing.Size(1027, 560)
        Me.DGPar04a.TabIndex = 89
        '
        'P04Sys
        '
        Me.P04Sys.DataPropertyName = "P04Sys"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04Sys.DefaultCellStyle = DataGridViewCellStyle2
        Me.P04Sys.HeaderText = "System"
        Me.P04Sys.Name = "P04Sys"
        Me.P04Sys.Width = 60
        '
        'P04User
        '
        Me.P04User.DataPropertyName = "P04User"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04User.DefaultCellStyle = DataGridViewCellStyle3
        Me.P04User.HeaderText = "User"
        Me.P04User.Name = "P04User"
        Me.P04User.Width = 120
        '
        'P04Prog
        '
        Me.P04Prog.DataPropertyName = "P04Prog"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04Prog.DefaultCellStyle = DataGridViewCellStyle4
        Me.P04Prog.HeaderText = "Object"
        Me.P04Prog.Name = "P04Prog"
        Me.P04Prog.Width = 120
        '
        'P04Ent
        '
        Me.P04Ent.DataPropertyName = "P04Ent"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04Ent.DefaultCellStyle = DataGridViewCellStyle5
        Me.P04Ent.HeaderText = "SS"
        Me.P04Ent.Name = "P04Ent"
        Me.P04Ent.ToolTipText = "S:Lanmedex"
        Me.P04Ent.Width = 40
        '
        'P04FechE
        '
        Me.P04FechE.DataPropertyName = "P04FechE"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04FechE.DefaultCellStyle = DataGridViewCellStyle6
        Me.P04FechE.HeaderText = "Start Date"
        Me.P04FechE.Name = "P04FechE"
        '
        'P04HoraE
        '
        Me.P04HoraE.DataPropertyName = "P04HoraE"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04HoraE.DefaultCellStyle = DataGridViewCellStyle7
        Me.P04HoraE.HeaderText = "Start Time"
        Me.P04HoraE.Name = "P04HoraE"
        '
        'P04PC
        '
        Me.P04PC.DataPropertyName = "P04PC"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.P04PC.DefaultCellStyle = DataGridViewCellStyle8
        Me.P04PC.HeaderText = "Station Name"
        Me.P04PC.Name = "P04PC"
        Me.P04PC.Width = 200
        '
        'P04IP
        '
        Me.P04IP.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.P04IP.DataPropertyName = "P04IP"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P04IP.DefaultCellStyle = DataGridViewCellStyle9
        Me.P04IP.HeaderText = "IP Address"
        Me.P04IP.Name = "P04IP"
        '
        'BtnDel
        '
        Me.BtnDel.DataPropertyName = "BtnDel"
        Me.BtnDel.HeaderText = ""
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Text = "Delete"
        Me.BtnDel.UseColumnTextForButtonValue = True
        Me.BtnDel.Width = 70
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(992, 28)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(64, 40)
        Me.BtnSalir.TabIndex = 87
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.IndianRed
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(29, 28)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(485, 40)
        Me.LblTit.TabIndex = 85
        Me.LblTit.Text = "Users Connected to the System"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(922, 28)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(64, 40)
        Me.BtnEnter.TabIndex = 90
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'LblCan
        '
        Me.LblCan.BackColor = System.Drawing.Color.IndianRed
        Me.LblCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCan.Location = New System.Drawing.Point(523, 28)
        Me.LblCan.Name = "LblCan"
        Me.LblCan.Size = New System.Drawing.Size(107, 40)
        Me.LblCan.TabIndex = 91
        Me.LblCan.Text = "Connected"
        Me.LblCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pa0406a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1080, 657)
        Me.Controls.Add(Me.LblCan)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.DGPar04a)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Pa0406a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pa0406a"
        CType(Me.DGPar04a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DGPar04a As DataGridView
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents LblCan As Label
    Friend WithEvents P04Sys As DataGridViewTextBoxColumn
    Friend WithEvents P04User As DataGridViewTextBoxColumn
    Friend WithEvents P04Prog As DataGridViewTextBoxColumn
    Friend WithEvents P04Ent As DataGridViewTextBoxColumn
    Friend WithEvents P04FechE As DataGridViewTextBoxColumn
    Friend WithEvents P04HoraE As DataGridViewTextBoxColumn
    Friend WithEvents P04PC As DataGridViewTextBoxColumn
    Friend WithEvents P04IP As DataGridViewTextBoxColumn
    Friend WithEvents BtnDel As DataGridViewButtonColumn
End Class
