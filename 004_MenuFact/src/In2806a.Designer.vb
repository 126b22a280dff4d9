<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2806a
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In2806a))
        Me.LblTit = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtCia = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtTip = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtCod = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtPrv = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblI21Fab = New System.Windows.Forms.Label()
        Me.LblI21Nam = New System.Windows.Forms.Label()
        Me.BtnRef = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.DgInv28 = New System.Windows.Forms.DataGridView()
        Me.I28FinMes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Ce5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28CanNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28VtaNet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28VtaNetD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I28Exi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.LblCanNet = New System.Windows.Forms.Label()
        Me.LblVtaNet = New System.Windows.Forms.Label()
        Me.LblVtaNetD = New System.Windows.Forms.Label()
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.AutoSize = True
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.Color.Black
        Me.LblTit.Location = New System.Drawing.Point(20, 12)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.TabIndex = 0
        Me.LblTit.Text = "Acumulados Mensuales de Movimientos del Producto"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Cia.:"
        '
        'TxtCia
        '
        Me.TxtCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCia.Location = New System.Drawing.Point(70, 48)
        Me.TxtCia.Name = "TxtCia"
        Me.TxtCia.ReadOnly = True
        Me.TxtCia.Size = New System.Drawing.Size(40, 20)
        Me.TxtCia.TabIndex = 2
        Me.TxtCia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(120, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Tip.:"
        '
        'TxtTip
        '
        Me.TxtTip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTip.Location = New System.Drawing.Point(170, 48)
        Me.TxtTip.Name = "TxtTip"
        Me.TxtTip.ReadOnly = True
        Me.TxtTip.Size = New System.Drawing.Size(40, 20)
        Me.TxtTip.TabIndex = 4
        Me.TxtTip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(220, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Cod.:"
        '
        'TxtCod
        '
        Me.TxtCod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCod.Location = New System.Drawing.Point(270, 48)
        Me.TxtCod.Name = "TxtCod"
        Me.TxtCod.ReadOnly = True
        Me.TxtCod.Size = New System.Drawing.Size(70, 20)
        Me.TxtCod.TabIndex = 6
        Me.TxtCod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(350, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Prv.:"
        '
        'TxtPrv
        '
        Me.TxtPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrv.Location = New System.Drawing.Point(400, 48)
        Me.TxtPrv.Name = "TxtPrv"
        Me.TxtPrv.ReadOnly = True
        Me.TxtPrv.Size = New System.Drawing.Size(60, 20)
        Me.TxtPrv.TabIndex = 8
        Me.TxtPrv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(470, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Age.:"
        '
        'TxtAge
        '
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.Location = New System.Drawing.Point(520, 48)
        Me.TxtAge.MaxLength = 3
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(50, 20)
        Me.TxtAge.TabIndex = 10
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblI21Fab
        '
        Me.LblI21Fab.BackColor = System.Drawing.Color.White
        Me.LblI21Fab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI21Fab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI21Fab.ForeColor = System.Drawing.Color.Black
        Me.LblI21Fab.Location = New System.Drawing.Point(20, 80)
        Me.LblI21Fab.Name = "LblI21Fab"
        Me.LblI21Fab.Size = New System.Drawing.Size(180, 22)
        Me.LblI21Fab.TabIndex = 11
        Me.LblI21Fab.Text = " "
        '
        'LblI21Nam
        '
        Me.LblI21Nam.BackColor = System.Drawing.Color.White
        Me.LblI21Nam.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblI21Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI21Nam.ForeColor = System.Drawing.Color.Black
        Me.LblI21Nam.Location = New System.Drawing.Point(210, 80)
        Me.LblI21Nam.Name = "LblI21Nam"
        Me.LblI21Nam.Size = New System.Drawing.Size(480, 22)
        Me.LblI21Nam.TabIndex = 12
        Me.LblI21Nam.Text = " "
        '
        'BtnRef
        '
        Me.BtnRef.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnRef.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnRef.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnRef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRef.ForeColor = System.Drawing.Color.White
        Me.BtnRef.Location = New System.Drawing.Point(800, 30)
        Me.BtnRef.Name = "BtnRef"
        Me.BtnRef.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnRef.Size = New System.Drawing.Size(75, 60)
        Me.BtnRef.TabIndex = 13
        Me.BtnRef.Text = ""
        Me.BtnRef.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnRef.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnExit.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Location = New System.Drawing.Point(885, 30)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExit.Size = New System.Drawing.Size(75, 60)
        Me.BtnExit.TabIndex = 14
        Me.BtnExit.Text = ""
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'DgInv28
        '
        Me.DgInv28.AllowUserToAddRows = False
        Me.DgInv28.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DgInv28.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DgInv28.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgInv28.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DgInv28.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgInv28.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I28FinMes, Me.I28Age, Me.I28Ce1, Me.I28Ce2, Me.I28Ce4, Me.I28Ce5, Me.I28CanNet, Me.I28VtaNet, Me.I28VtaNetD, Me.I28Exi})
        Me.DgInv28.Location = New System.Drawing.Point(20, 115)
        Me.DgInv28.Name = "DgInv28"
        Me.DgInv28.ReadOnly = True
        Me.DgInv28.RowHeadersWidth = 21
        Me.DgInv28.Size = New System.Drawing.Size(940, 470)
        Me.DgInv28.TabIndex = 15
        '
        'I28FinMes
        '
        Me.I28FinMes.DataPropertyName = "I28FinMes"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28FinMes.DefaultCellStyle = DataGridViewCellStyle3
        Me.I28FinMes.HeaderText = "Fin de Mes"
        Me.I28FinMes.Name = "I28FinMes"
        Me.I28FinMes.ReadOnly = True
        Me.I28FinMes.Width = 90
        '
        'I28Age
        '
        Me.I28Age.DataPropertyName = "I28Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I28Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I28Age.HeaderText = "Age."
        Me.I28Age.Name = "I28Age"
        Me.I28Age.ReadOnly = True
        Me.I28Age.Width = 45
        '
        'I28Ce1
        '
        Me.I28Ce1.DataPropertyName = "I28Ce1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Format = "N0"
        Me.I28Ce1.DefaultCellStyle = DataGridViewCellStyle5
        Me.I28Ce1.HeaderText = "Compras"
        Me.I28Ce1.Name = "I28Ce1"
        Me.I28Ce1.ReadOnly = True
        Me.I28Ce1.Width = 80
        '
        'I28Ce2
        '
        Me.I28Ce2.DataPropertyName = "I28Ce2"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.Format = "N0"
        Me.I28Ce2.DefaultCellStyle = DataGridViewCellStyle6
        Me.I28Ce2.HeaderText = "Transf."
        Me.I28Ce2.Name = "I28Ce2"
        Me.I28Ce2.ReadOnly = True
        Me.I28Ce2.Width = 80
        '
        'I28Ce4
        '
        Me.I28Ce4.DataPropertyName = "I28Ce4"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "N0"
        Me.I28Ce4.DefaultCellStyle = DataGridViewCellStyle7
        Me.I28Ce4.HeaderText = "Ventas"
        Me.I28Ce4.Name = "I28Ce4"
        Me.I28Ce4.ReadOnly = True
        Me.I28Ce4.Width = 80
        '
        'I28Ce5
        '
        Me.I28Ce5.DataPropertyName = "I28Ce5"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "N0"
        Me.I28Ce5.DefaultCellStyle = DataGridViewCellStyle8
        Me.I28Ce5.HeaderText = "Devol."
        Me.I28Ce5.Name = "I28Ce5"
        Me.I28Ce5.ReadOnly = True
        Me.I28Ce5.Width = 80
        '
        'I28CanNet
        '
        Me.I28CanNet.DataPropertyName = "I28CanNet"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N0"
        Me.I28CanNet.DefaultCellStyle = DataGridViewCellStyle9
        Me.I28CanNet.HeaderText = "Cant. Neta"
        Me.I28CanNet.Name = "I28CanNet"
        Me.I28CanNet.ReadOnly = True
        Me.I28CanNet.Width = 80
        '
        'I28VtaNet
        '
        Me.I28VtaNet.DataPropertyName = "I28VtaNet"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.I28VtaNet.DefaultCellStyle = DataGridViewCellStyle10
        Me.I28VtaNet.HeaderText = "Venta Neta Bs."
        Me.I28VtaNet.Name = "I28VtaNet"
        Me.I28VtaNet.ReadOnly = True
        Me.I28VtaNet.Width = 130
        '
        'I28VtaNetD
        '
        Me.I28VtaNetD.DataPropertyName = "I28VtaNetD"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I28VtaNetD.DefaultCellStyle = DataGridViewCellStyle11
        Me.I28VtaNetD.HeaderText = "Venta Neta US$"
        Me.I28VtaNetD.Name = "I28VtaNetD"
        Me.I28VtaNetD.ReadOnly = True
        Me.I28VtaNetD.Width = 120
        '
        'I28Exi
        '
        Me.I28Exi.DataPropertyName = "I28Exi"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "N0"
        Me.I28Exi.DefaultCellStyle = DataGridViewCellStyle12
        Me.I28Exi.HeaderText = "Existencia"
        Me.I28Exi.Name = "I28Exi"
        Me.I28Exi.ReadOnly = True
        Me.I28Exi.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'LblCanReg
        '
        Me.LblCanReg.AutoSize = True
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.Color.Black
        Me.LblCanReg.Location = New System.Drawing.Point(20, 595)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.TabIndex = 16
        Me.LblCanReg.Text = "Meses:"
        '
        'LblCanNet
        '
        Me.LblCanNet.BackColor = System.Drawing.Color.White
        Me.LblCanNet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblCanNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanNet.ForeColor = System.Drawing.Color.Black
        Me.LblCanNet.Location = New System.Drawing.Point(420, 592)
        Me.LblCanNet.Name = "LblCanNet"
        Me.LblCanNet.Size = New System.Drawing.Size(90, 22)
        Me.LblCanNet.TabIndex = 17
        Me.LblCanNet.Text = " "
        '
        'LblVtaNet
        '
        Me.LblVtaNet.BackColor = System.Drawing.Color.White
        Me.LblVtaNet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVtaNet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVtaNet.ForeColor = System.Drawing.Color.Black
        Me.LblVtaNet.Location = New System.Drawing.Point(520, 592)
        Me.LblVtaNet.Name = "LblVtaNet"
        Me.LblVtaNet.Size = New System.Drawing.Size(140, 22)
        Me.LblVtaNet.TabIndex = 18
        Me.LblVtaNet.Text = " "
        '
        'LblVtaNetD
        '
        Me.LblVtaNetD.BackColor = System.Drawing.Color.White
        Me.LblVtaNetD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblVtaNetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVtaNetD.ForeColor = System.Drawing.Color.Black
        Me.LblVtaNetD.Location = New System.Drawing.Point(670, 592)
        Me.LblVtaNetD.Name = "LblVtaNetD"
        Me.LblVtaNetD.Size = New System.Drawing.Size(130, 22)
        Me.LblVtaNetD.TabIndex = 19
        Me.LblVtaNetD.Text = " "
        '
        'In2806a
        '
        Me.AcceptButton = Me.BtnRef
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(980, 630)
        Me.Controls.Add(Me.LblVtaNetD)
        Me.Controls.Add(Me.LblVtaNet)
        Me.Controls.Add(Me.LblCanNet)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgInv28)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnRef)
        Me.Controls.Add(Me.LblI21Nam)
        Me.Controls.Add(Me.LblI21Fab)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtPrv)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtCod)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtTip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In2806a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2806a"
        CType(Me.DgInv28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtCia As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtTip As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCod As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtPrv As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents LblI21Fab As System.Windows.Forms.Label
    Friend WithEvents LblI21Nam As System.Windows.Forms.Label
    Friend WithEvents BtnRef As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents DgInv28 As System.Windows.Forms.DataGridView
    Friend WithEvents I28FinMes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Age As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Ce1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Ce2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Ce4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Ce5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28CanNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28VtaNet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28VtaNetD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I28Exi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents LblCanNet As System.Windows.Forms.Label
    Friend WithEvents LblVtaNet As System.Windows.Forms.Label
    Friend WithEvents LblVtaNetD As System.Windows.Forms.Label
End Class
