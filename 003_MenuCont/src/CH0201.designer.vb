<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CH0201
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents LblCia As System.Windows.Forms.Label
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC02EJR As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DgEyP As System.Windows.Forms.DataGridView
    Friend WithEvents C02Cia As DataGridViewTextBoxColumn
    Friend WithEvents C02Ejr As DataGridViewTextBoxColumn
    Friend WithEvents C02FehD As DataGridViewTextBoxColumn
    Friend WithEvents C02FehH As DataGridViewTextBoxColumn
    Friend WithEvents BtnSel As DataGridViewButtonColumn

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.TxtC02EJR = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DgEyP = New System.Windows.Forms.DataGridView()
        Me.C02Cia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02Ejr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02FehD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C02FehH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnSel = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DgEyP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnValidar
        '
        Me.BtnValidar.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnValidar.BackgroundImage = Global.MenuCont.My.Resources.Resources.Forward
        Me.BtnValidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnValidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnValidar.Location = New System.Drawing.Point(25, 169)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(70, 50)
        Me.BtnValidar.TabIndex = 3
        Me.BtnValidar.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BtnSalir.BackgroundImage = Global.MenuCont.My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(25, 235)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 50)
        Me.BtnSalir.TabIndex = 4
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblCia
        '
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCia.Location = New System.Drawing.Point(25, 47)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblCia.Size = New System.Drawing.Size(515, 20)
        Me.LblCia.TabIndex = 147
        Me.LblCia.Text = "1. Compañía:"
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtC02EJR
        '
        Me.TxtC02EJR.Location = New System.Drawing.Point(140, 73)
        Me.TxtC02EJR.Name = "TxtC02EJR"
        Me.TxtC02EJR.Size = New System.Drawing.Size(58, 20)
        Me.TxtC02EJR.TabIndex = 1
        Me.TxtC02EJR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(25, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(108, 20)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "2. Ejercicio:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(25, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(515, 25)
        Me.Label2.TabIndex = 155
        Me.Label2.Text = "Mantenimiento: Fecha FIN Periodos Contables"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DgEyP
        '
        Me.DgEyP.AllowUserToAddRows = False
        Me.DgEyP.AllowUserToDeleteRows = False
        Me.DgEyP.BackgroundColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgEyP.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgEyP.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgEyP.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C02Cia, Me.C02Ejr, Me.C02FehD, Me.C02FehH, Me.BtnSel})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DgEyP.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgEyP.Location = New System.Drawing.Point(208, 76)
        Me.DgEyP.Name = "DgEyP"
        Me.DgEyP.RowHeadersWidth = 20
        Me.DgEyP.Size = New System.Drawing.Size(332, 379)
        Me.DgEyP.TabIndex = 156
        '
        'C02Cia
        '
        Me.C02Cia.DataPropertyName = "C02Cia"
        Me.C02Cia.HeaderText = "Cia"
        Me.C02Cia.Name = "C02Cia"
        Me.C02Cia.Visible = False
        Me.C02Cia.Width = 40
        '
        'C02Ejr
        '
        Me.C02Ejr.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.C02Ejr.DataPropertyName = "C02Ejr"
        Me.C02Ejr.HeaderText = "Ejercicio"
        Me.C02Ejr.Name = "C02Ejr"
        '
        'C02FehD
        '
        Me.C02FehD.DataPropertyName = "C02FehD"
        Me.C02FehD.HeaderText = "Fecha Inicial"
        Me.C02FehD.Name = "C02FehD"
        '
        'C02FehH
        '
        Me.C02FehH.DataPropertyName = "C02FehH"
        Me.C02FehH.HeaderText = "Fecha Final"
        Me.C02FehH.Name = "C02FehH"
        '
        'BtnSel
        '
        Me.BtnSel.HeaderText = ""
        Me.BtnSel.Name = "BtnSel"
        Me.BtnSel.Text = "Selec."
        Me.BtnSel.UseColumnTextForButtonValue = True
        Me.BtnSel.Width = 40
        '
        'CH0201
        '
        Me.AcceptButton = Me.BtnValidar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(564, 470)
        Me.Controls.Add(Me.DgEyP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC02EJR)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.BtnValidar)
        Me.Controls.Add(Me.BtnSalir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "CH0201"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CH0201 - (OBTARIX) Contabilidad"
        CType(Me.DgEyP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
