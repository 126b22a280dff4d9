<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4301t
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4301t))
        Me.DGInv36 = New System.Windows.Forms.DataGridView()
        Me.I36Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I36Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I36Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I36Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I36seq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCod = New System.Windows.Forms.Label()
        Me.LblTip = New System.Windows.Forms.Label()
        Me.BtnEliPrd = New System.Windows.Forms.Button()
        Me.BtnGrabar = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LblPrv = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblFab = New System.Windows.Forms.Label()
        Me.LblNam = New System.Windows.Forms.Label()
        CType(Me.DGInv36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGInv36
        '
        Me.DGInv36.AllowUserToOrderColumns = True
        Me.DGInv36.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DGInv36.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGInv36.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I36Nam, Me.I36Tip, Me.I36Cod, Me.I36Prv, Me.I36seq})
        Me.DGInv36.Location = New System.Drawing.Point(25, 111)
        Me.DGInv36.Name = "DGInv36"
        Me.DGInv36.RowHeadersWidth = 21
        Me.DGInv36.Size = New System.Drawing.Size(561, 131)
        Me.DGInv36.TabIndex = 0
        '
        'I36Nam
        '
        Me.I36Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I36Nam.DataPropertyName = "I36Nam"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I36Nam.DefaultCellStyle = DataGridViewCellStyle4
        Me.I36Nam.HeaderText = "Texto Adicional para la Descripcion del Producto"
        Me.I36Nam.MaxInputLength = 50
        Me.I36Nam.Name = "I36Nam"
        '
        'I36Tip
        '
        Me.I36Tip.DataPropertyName = "I36Tip"
        Me.I36Tip.HeaderText = "Tipo"
        Me.I36Tip.Name = "I36Tip"
        Me.I36Tip.ReadOnly = True
        Me.I36Tip.Visible = False
        '
        'I36Cod
        '
        Me.I36Cod.DataPropertyName = "I36Cod"
        Me.I36Cod.HeaderText = "Codigo"
        Me.I36Cod.MaxInputLength = 7
        Me.I36Cod.Name = "I36Cod"
        Me.I36Cod.ReadOnly = True
        Me.I36Cod.Visible = False
        '
        'I36Prv
        '
        Me.I36Prv.DataPropertyName = "I36Prv"
        Me.I36Prv.HeaderText = "Prv."
        Me.I36Prv.Name = "I36Prv"
        Me.I36Prv.ReadOnly = True
        Me.I36Prv.Visible = False
        '
        'I36seq
        '
        Me.I36seq.DataPropertyName = "I36Seq"
        Me.I36seq.HeaderText = "Nr"
        Me.I36seq.Name = "I36seq"
        Me.I36seq.ReadOnly = True
        Me.I36seq.Width = 20
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTit.Location = New System.Drawing.Point(22, 19)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(361, 35)
        Me.LblTit.TabIndex = 4
        Me.LblTit.Text = "Texto Adicional para el Producto"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCod
        '
        Me.LblCod.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCod.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCod.Location = New System.Drawing.Point(50, 59)
        Me.LblCod.Name = "LblCod"
        Me.LblCod.Size = New System.Drawing.Size(50, 22)
        Me.LblCod.TabIndex = 147
        Me.LblCod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTip
        '
        Me.LblTip.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTip.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTip.Location = New System.Drawing.Point(22, 59)
        Me.LblTip.Name = "LblTip"
        Me.LblTip.Size = New System.Drawing.Size(26, 22)
        Me.LblTip.TabIndex = 150
        Me.LblTip.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEliPrd
        '
        Me.BtnEliPrd.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnEliPrd.BackgroundImage = My.Resources.Resources.Recyclebin_Empty
        Me.BtnEliPrd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEliPrd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliPrd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEliPrd.Location = New System.Drawing.Point(389, 19)
        Me.BtnEliPrd.Name = "BtnEliPrd"
        Me.BtnEliPrd.Size = New System.Drawing.Size(60, 40)
        Me.BtnEliPrd.TabIndex = 153
        Me.BtnEliPrd.UseVisualStyleBackColor = False
        '
        'BtnGrabar
        '
        Me.BtnGrabar.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnGrabar.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnGrabar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnGrabar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnGrabar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGrabar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnGrabar.Location = New System.Drawing.Point(461, 19)
        Me.BtnGrabar.Name = "BtnGrabar"
        Me.BtnGrabar.Size = New System.Drawing.Size(60, 40)
        Me.BtnGrabar.TabIndex = 154
        Me.BtnGrabar.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 13)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "Maximo de 50 caracteres por linea"
        '
        'LblPrv
        '
        Me.LblPrv.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPrv.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblPrv.Location = New System.Drawing.Point(102, 59)
        Me.LblPrv.Name = "LblPrv"
        Me.LblPrv.Size = New System.Drawing.Size(50, 22)
        Me.LblPrv.TabIndex = 157
        Me.LblPrv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExit.Location = New System.Drawing.Point(530, 19)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(60, 40)
        Me.BtnExit.TabIndex = 158
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'LblFab
        '
        Me.LblFab.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblFab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFab.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblFab.Location = New System.Drawing.Point(154, 59)
        Me.LblFab.Name = "LblFab"
        Me.LblFab.Size = New System.Drawing.Size(80, 22)
        Me.LblFab.TabIndex = 159
        Me.LblFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNam
        '
        Me.LblNam.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.LblNam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblNam.Location = New System.Drawing.Point(236, 59)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(354, 22)
        Me.LblNam.TabIndex = 160
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'In4301t
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(608, 254)
        Me.Controls.Add(Me.LblNam)
        Me.Controls.Add(Me.LblFab)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblPrv)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.BtnGrabar)
        Me.Controls.Add(Me.BtnEliPrd)
        Me.Controls.Add(Me.LblTip)
        Me.Controls.Add(Me.LblCod)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.DGInv36)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4301t"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4301t - (Sagu) "
        CType(Me.DGInv36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DGInv36 As DataGridView
    Friend WithEvents LblTit As Label
    Friend WithEvents LblCod As Label
    Friend WithEvents LblTip As Label
    Friend WithEvents BtnEliPrd As Button
    Friend WithEvents BtnGrabar As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents I36Nam As DataGridViewTextBoxColumn
    Friend WithEvents I36Tip As DataGridViewTextBoxColumn
    Friend WithEvents I36Cod As DataGridViewTextBoxColumn
    Friend WithEvents I36Prv As DataGridViewTextBoxColumn
    Friend WithEvents I36seq As DataGridViewTextBoxColumn
    Friend WithEvents LblPrv As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblFab As Label
    Friend WithEvents LblNam As Label
End Class
