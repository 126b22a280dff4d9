<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nu6106a
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Nu6106a))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.LblCan = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DG61Bco = New System.Windows.Forms.DataGridView()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.U61Bco = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61BcoB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61Pai = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61Ori = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61Sit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.U61FehI = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnCta = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG61Bco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblCan
        '
        Me.LblCan.AutoSize = True
        Me.LblCan.Location = New System.Drawing.Point(64, 510)
        Me.LblCan.Name = "LblCan"
        Me.LblCan.Size = New System.Drawing.Size(54, 13)
        Me.LblCan.TabIndex = 244
        Me.LblCan.Text = "Registros:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(54, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(534, 44)
        Me.Label5.TabIndex = 242
        Me.Label5.Text = "Directorio de Bancos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datos Ubicados en el Sistema de" &
    " CAJA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG61Bco
        '
        Me.DG61Bco.AllowUserToAddRows = False
        Me.DG61Bco.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DG61Bco.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG61Bco.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG61Bco.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DG61Bco.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG61Bco.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.U61Bco, Me.U61BcoB, Me.U61Nam, Me.U61Pai, Me.U61Ori, Me.U61Sit, Me.U61FehI, Me.BtnCta})
        Me.DG61Bco.Location = New System.Drawing.Point(41, 81)
        Me.DG61Bco.Name = "DG61Bco"
        Me.DG61Bco.ReadOnly = True
        Me.DG61Bco.Size = New System.Drawing.Size(697, 426)
        Me.DG61Bco.TabIndex = 241
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BtnSalir.BackgroundImage = CType(resources.GetObject("BtnSalir.BackgroundImage"), System.Drawing.Image)
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(621, 37)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(103, 38)
        Me.BtnSalir.TabIndex = 243
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'U61Bco
        '
        Me.U61Bco.DataPropertyName = "U61Bco"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U61Bco.DefaultCellStyle = DataGridViewCellStyle2
        Me.U61Bco.HeaderText = "Nro."
        Me.U61Bco.Name = "U61Bco"
        Me.U61Bco.ReadOnly = True
        Me.U61Bco.Width = 50
        '
        'U61BcoB
        '
        Me.U61BcoB.DataPropertyName = "U61BcoB"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.U61BcoB.DefaultCellStyle = DataGridViewCellStyle3
        Me.U61BcoB.HeaderText = "Bandes"
        Me.U61BcoB.Name = "U61BcoB"
        Me.U61BcoB.ReadOnly = True
        Me.U61BcoB.Width = 50
        '
        'U61Nam
        '
        Me.U61Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.U61Nam.DataPropertyName = "U61Nam"
        Me.U61Nam.HeaderText = "Nombre"
        Me.U61Nam.Name = "U61Nam"
        Me.U61Nam.ReadOnly = True
        '
        'U61Pai
        '
        Me.U61Pai.DataPropertyName = "U61Pai"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U61Pai.DefaultCellStyle = DataGridViewCellStyle4
        Me.U61Pai.HeaderText = "Pais"
        Me.U61Pai.Name = "U61Pai"
        Me.U61Pai.ReadOnly = True
        Me.U61Pai.Width = 40
        '
        'U61Ori
        '
        Me.U61Ori.DataPropertyName = "U61Ori"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U61Ori.DefaultCellStyle = DataGridViewCellStyle6
        Me.U61Ori.HeaderText = "Orig."
        Me.U61Ori.Name = "U61Ori"
        Me.U61Ori.ReadOnly = True
        Me.U61Ori.Width = 35
        '
        'U61Sit
        '
        Me.U61Sit.DataPropertyName = "U61Sit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U61Sit.DefaultCellStyle = DataGridViewCellStyle7
        Me.U61Sit.HeaderText = "Sit."
        Me.U61Sit.Name = "U61Sit"
        Me.U61Sit.ReadOnly = True
        Me.U61Sit.Width = 30
        '
        'U61FehI
        '
        Me.U61FehI.DataPropertyName = "U61FehI"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.U61FehI.DefaultCellStyle = DataGridViewCellStyle8
        Me.U61FehI.HeaderText = "Fecha Ing."
        Me.U61FehI.Name = "U61FehI"
        Me.U61FehI.ReadOnly = True
        Me.U61FehI.Visible = False
        Me.U61FehI.Width = 90
        '
        'BtnCta
        '
        Me.BtnCta.DataPropertyName = "BtnCta"
        Me.BtnCta.HeaderText = ""
        Me.BtnCta.Name = "BtnCta"
        Me.BtnCta.ReadOnly = True
        Me.BtnCta.Text = "Ctas."
        Me.BtnCta.ToolTipText = "Cuentas Asociadas a este Banco"
        Me.BtnCta.UseColumnTextForButtonValue = True
        Me.BtnCta.Width = 50
        '
        'Nu6106a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(776, 541)
        Me.Controls.Add(Me.LblCan)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DG61Bco)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Nu6106a"
        Me.Text = "Nu6106a"
        CType(Me.DG61Bco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCan As Label
    Public WithEvents BtnSalir As Button
    Public WithEvents Label5 As Label
    Friend WithEvents DG61Bco As DataGridView
    Friend WithEvents U61Bco As DataGridViewTextBoxColumn
    Friend WithEvents U61BcoB As DataGridViewTextBoxColumn
    Friend WithEvents U61Nam As DataGridViewTextBoxColumn
    Friend WithEvents U61Pai As DataGridViewTextBoxColumn
    Friend WithEvents U61Ori As DataGridViewTextBoxColumn
    Friend WithEvents U61Sit As DataGridViewTextBoxColumn
    Friend WithEvents U61FehI As DataGridViewTextBoxColumn
    Friend WithEvents BtnCta As DataGridViewButtonColumn
End Class
