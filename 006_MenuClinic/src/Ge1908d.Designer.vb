<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ge1908d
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Ge1908d))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblCanOpen = New System.Windows.Forms.Label()
        Me.BtnMove = New System.Windows.Forms.Button()
        Me.BtnApp = New System.Windows.Forms.Button()
        Me.LblFecha = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BntEnter = New System.Windows.Forms.Button()
        Me.LblTime = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.DgG19 = New System.Windows.Forms.DataGridView()
        Me.G19Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tim1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamCus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G19Tipo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G11NamAtt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnVer = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel2.SuspendLayout()
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.DgG19)
        Me.Panel2.Controls.Add(Me.LblCanOpen)
        Me.Panel2.Controls.Add(Me.BtnMove)
        Me.Panel2.Controls.Add(Me.BtnApp)
        Me.Panel2.Controls.Add(Me.LblFecha)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.BtnExit)
        Me.Panel2.Controls.Add(Me.BntEnter)
        Me.Panel2.Controls.Add(Me.LblTime)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.LblTitulo)
        Me.Panel2.Location = New System.Drawing.Point(6, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(894, 609)
        Me.Panel2.TabIndex = 6
        '
        'LblCanOpen
        '
        Me.LblCanOpen.BackColor = System.Drawing.SystemColors.Info
        Me.LblCanOpen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblCanOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanOpen.Location = New System.Drawing.Point(482, 35)
        Me.LblCanOpen.Name = "LblCanOpen"
        Me.LblCanOpen.Size = New System.Drawing.Size(58, 20)
        Me.LblCanOpen.TabIndex = 588
        Me.LblCanOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnMove
        '
        Me.BtnMove.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnMove.BackgroundImage = CType(resources.GetObject("BtnMove.BackgroundImage"), System.Drawing.Image)
        Me.BtnMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMove.FlatAppearance.BorderSize = 0
        Me.BtnMove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMove.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMove.Location = New System.Drawing.Point(703, 7)
        Me.BtnMove.Name = "BtnMove"
        Me.BtnMove.Size = New System.Drawing.Size(90, 24)
        Me.BtnMove.TabIndex = 585
        Me.BtnMove.Text = "Executed"
        Me.BtnMove.UseVisualStyleBackColor = False
        '
        'BtnApp
        '
        Me.BtnApp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnApp.BackgroundImage = CType(resources.GetObject("BtnApp.BackgroundImage"), System.Drawing.Image)
        Me.BtnApp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnApp.FlatAppearance.BorderSize = 0
        Me.BtnApp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnApp.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnApp.Location = New System.Drawing.Point(703, 33)
        Me.BtnApp.Name = "BtnApp"
        Me.BtnApp.Size = New System.Drawing.Size(90, 24)
        Me.BtnApp.TabIndex = 584
        Me.BtnApp.Text = "Work with App."
        Me.BtnApp.UseVisualStyleBackColor = False
        '
        'LblFecha
        '
        Me.LblFecha.BackColor = System.Drawing.SystemColors.Info
        Me.LblFecha.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblFecha.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFecha.Location = New System.Drawing.Point(546, 35)
        Me.LblFecha.Name = "LblFecha"
        Me.LblFecha.Size = New System.Drawing.Size(86, 20)
        Me.LblFecha.TabIndex = 583
        Me.LblFecha.Text = "12:00"
        Me.LblFecha.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(635, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 23)
        Me.Label6.TabIndex = 582
        Me.Label6.Text = "TIME"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(482, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 23)
        Me.Label2.TabIndex = 578
        Me.Label2.Text = "Waiting"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BtnExit.BackgroundImage = CType(resources.GetObject("BtnExit.BackgroundImage"), System.Drawing.Image)
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExit.Location = New System.Drawing.Point(797, 33)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(90, 24)
        Me.BtnExit.TabIndex = 577
        Me.BtnExit.Text = "EXIT"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BntEnter
        '
        Me.BntEnter.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.BntEnter.BackgroundImage = CType(resources.GetObject("BntEnter.BackgroundImage"), System.Drawing.Image)
        Me.BntEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BntEnter.FlatAppearance.BorderSize = 0
        Me.BntEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BntEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BntEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BntEnter.Location = New System.Drawing.Point(797, 7)
        Me.BntEnter.Name = "BntEnter"
        Me.BntEnter.Size = New System.Drawing.Size(90, 24)
        Me.BntEnter.TabIndex = 576
        Me.BntEnter.Text = "ENTER"
        Me.BntEnter.UseVisualStyleBackColor = False
        '
        'LblTime
        '
        Me.LblTime.BackColor = System.Drawing.SystemColors.Info
        Me.LblTime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.LblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTime.Location = New System.Drawing.Point(635, 35)
        Me.LblTime.Name = "LblTime"
        Me.LblTime.Size = New System.Drawing.Size(62, 20)
        Me.LblTime.TabIndex = 135
        Me.LblTime.Text = "12:00"
        Me.LblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(546, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 23)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "MM/DD/YYYY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.LblTitulo.Location = New System.Drawing.Point(6, 9)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(471, 45)
        Me.LblTitulo.TabIndex = 2
        Me.LblTitulo.Text = "Confirm this APPOINTMENTS as EXECUTED or canceled"
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgG19
        '
        Me.DgG19.AllowUserToAddRows = False
        Me.DgG19.AllowUserToDeleteRows = False
        Me.DgG19.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.DgG19.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgG19.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        Me.DgG19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DgG19.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgG19.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgG19.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgG19.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.G19Ide, Me.G19Date, Me.G19Tim1, Me.G19Cus, Me.G11NamCus, Me.G19Tipo, Me.G11NamAtt, Me.BtnEli, Me.BtnVer, Me.BtnMod})
        Me.DgG19.Location = New System.Drawing.Point(7, 60)
        Me.DgG19.Name = "DgG19"
        Me.DgG19.ReadOnly = True
        Me.DgG19.RowHeadersWidth = 20
        Me.DgG19.Size = New System.Drawing.Size(877, 540)
        Me.DgG19.TabIndex = 387
        '
        'G19Ide
        '
        Me.G19Ide.DataPropertyName = "G19Ide"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.G19Ide.DefaultCellStyle = DataGridViewCellStyle3
        Me.G19Ide.HeaderText = "ID Unico"
        Me.G19Ide.Name = "G19Ide"
        Me.G19Ide.ReadOnly = True
        Me.G19Ide.Visible = False
        Me.G19Ide.Width = 50
        '
        'G19Date
        '
        Me.G19Date.DataPropertyName = "G19Date"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Date.DefaultCellStyle = DataGridViewCellStyle4
        Me.G19Date.HeaderText = "DATE"
        Me.G19Date.Name = "G19Date"
        Me.G19Date.ReadOnly = True
        Me.G19Date.Width = 90
        '
        'G19Tim1
        '
        Me.G19Tim1.DataPropertyName = "G19Tim1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.G19Tim1.DefaultCellStyle = DataGridViewCellStyle5
        Me.G19Tim1.HeaderText = "Time"
        Me.G19Tim1.Name = "G19Tim1"
        Me.G19Tim1.ReadOnly = True
        Me.G19Tim1.ToolTipText = "Appointment Time"
        Me.G19Tim1.Width = 50
        '
        'G19Cus
        '
        Me.G19Cus.DataPropertyName = "G19Cus"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.NullValue = Nothing
        Me.G19Cus.DefaultCellStyle = DataGridViewCellStyle6
        Me.G19Cus.HeaderText = "CODE"
        Me.G19Cus.Name = "G19Cus"
        Me.G19Cus.ReadOnly = True
        Me.G19Cus.ToolTipText = "Customer Internal Code"
        Me.G19Cus.Visible = False
        Me.G19Cus.Width = 45
        '
        'G11NamCus
        '
        Me.G11NamCus.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.G11NamCus.DataPropertyName = "G11NamCus"
        Me.G11NamCus.HeaderText = "CUSTOMER"
        Me.G11NamCus.Name = "G11NamCus"
        Me.G11NamCus.ReadOnly = True
        Me.G11NamCus.ToolTipText = "Customer Name"
        '
        'G19Tipo
        '
        Me.G19Tipo.DataPropertyName = "G19Tipo"
        Me.G19Tipo.HeaderText = "Service"
        Me.G19Tipo.Name = "G19Tipo"
        Me.G19Tipo.ReadOnly = True
        Me.G19Tipo.Width = 110
        '
        'G11NamAtt
        '
        Me.G11NamAtt.DataPropertyName = "G11NamAtt"
        Me.G11NamAtt.HeaderText = "ATTENDANT"
        Me.G11NamAtt.Name = "G11NamAtt"
        Me.G11NamAtt.ReadOnly = True
        Me.G11NamAtt.ToolTipText = "Attendant Name"
        Me.G11NamAtt.Width = 200
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Delete"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 60
        '
        'BtnVer
        '
        Me.BtnVer.DataPropertyName = "BtnVer"
        Me.BtnVer.HeaderText = ""
        Me.BtnVer.Name = "BtnVer"
        Me.BtnVer.ReadOnly = True
        Me.BtnVer.Text = "View"
        Me.BtnVer.UseColumnTextForButtonValue = True
        Me.BtnVer.Width = 60
        '
        'BtnMod
        '
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Modify"
        Me.BtnMod.UseColumnTextForButtonValue = True
        Me.BtnMod.Width = 60
        '
        'Ge1908d
        '
        Me.AcceptButton = Me.BntEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(904, 621)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "Ge1908d"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ge1908d"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DgG19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel2 As Panel
    Friend WithEvents LblCanOpen As Label
    Friend WithEvents BtnMove As Button
    Friend WithEvents BtnApp As Button
    Friend WithEvents LblFecha As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents BntEnter As Button
    Friend WithEvents LblTime As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblTitulo As Label
    Friend WithEvents DgG19 As DataGridView
    Friend WithEvents G19Ide As DataGridViewTextBoxColumn
    Friend WithEvents G19Date As DataGridViewTextBoxColumn
    Friend WithEvents G19Tim1 As DataGridViewTextBoxColumn
    Friend WithEvents G19Cus As DataGridViewTextBoxColumn
    Friend WithEvents G11NamCus As DataGridViewTextBoxColumn
    Friend WithEvents G19Tipo As DataGridViewTextBoxColumn
    Friend WithEvents G11NamAtt As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnVer As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
End Class
