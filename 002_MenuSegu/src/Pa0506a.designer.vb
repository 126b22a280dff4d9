<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pa0506a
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pa0506a))
        Me.DGCon01 = New System.Windows.Forms.DataGridView()
        Me.C01Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C01Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P05Sys = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P05Usr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblInfo = New System.Windows.Forms.Label()
        CType(Me.DGCon01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGCon01
        '
        Me.DGCon01.AllowUserToAddRows = False
        Me.DGCon01.AllowUserToDeleteRows = False
        Me.DGCon01.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.DGCon01.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGCon01.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGCon01.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGCon01.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C01Cia, Me.C01Nom, Me.P05Sys, Me.P05Usr, Me.BtnSel})
        Me.DGCon01.EnableHeadersVisualStyles = False
        Me.DGCon01.GridColor = System.Drawing.SystemColors.ButtonShadow
        Me.DGCon01.Location = New System.Drawing.Point(29, 81)
        Me.DGCon01.Name = "DGCon01"
        Me.DGCon01.RowHeadersWidth = 21
        Me.DGCon01.Size = New System.Drawing.Size(767, 347)
        Me.DGCon01.TabIndex = 0
        '
        'C01Cia
        '
        Me.C01Cia.DataPropertyName = "C01Cia"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.C01Cia.DefaultCellStyle = DataGridViewCellStyle3
        Me.C01Cia.HeaderText = "Cia."
        Me.C01Cia.Name = "C01Cia"
        Me.C01Cia.ToolTipText = "Codigo de la Cia."
        Me.C01Cia.Width = 40
        '
        'C01Nom
        '
        Me.C01Nom.DataPropertyName = "C01Nom"
        Me.C01Nom.HeaderText = "Nombre de la Empresa"
        Me.C01Nom.Name = "C01Nom"
        Me.C01Nom.Width = 400
        '
        'P05Sys
        '
        Me.P05Sys.DataPropertyName = "P05Sys"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P05Sys.DefaultCellStyle = DataGridViewCellStyle4
        Me.P05Sys.HeaderText = "Sistema"
        Me.P05Sys.Name = "P05Sys"
        Me.P05Sys.ToolTipText = "Siglas de Modulo o Sistema"
        '
        'P05Usr
        '
        Me.P05Usr.DataPropertyName = "P05Usr"
        Me.P05Usr.HeaderText = "Usuario"
        Me.P05Usr.Name = "P05Usr"
        Me.P05Usr.Width = 150
        '
        'BtnSel
        '
        Me.BtnSel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnSel.DataPropertyName = "BtnSel"
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Sel."
        Me.BtnSel.UseColumnTextForButtonValue = True
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.IndianRed
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(38, 25)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(677, 30)
        Me.LblTit.TabIndex = 1
        Me.LblTit.Text = "Companias Asignadas al Usuario en el Sistema: XXX"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackgroundImage = Global.MenuSegu.My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Location = New System.Drawing.Point(721, 25)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(70, 30)
        Me.BtnExit.TabIndex = 2
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'LblInfo
        '
        Me.LblInfo.AutoSize = True
        Me.LblInfo.BackColor = System.Drawing.Color.Yellow
        Me.LblInfo.Location = New System.Drawing.Point(41, 61)
        Me.LblInfo.Name = "LblInfo"
        Me.LblInfo.Size = New System.Drawing.Size(322, 13)
        Me.LblInfo.TabIndex = 3
        Me.LblInfo.Text = "Seleccione la Cia. que quiere PARAMETRIZAR para este Usuario."
        '
        'Pa0506a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(822, 457)
        Me.Controls.Add(Me.LblInfo)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DGCon01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 20)
        Me.Name = "Pa0506a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pa0506a"
        CType(Me.DGCon01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGCon01 As System.Windows.Forms.DataGridView
    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblInfo As System.Windows.Forms.Label
    Friend WithEvents C01Cia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C01Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P05Sys As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P05Usr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As System.Windows.Forms.DataGridViewButtonColumn
End Class
