<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN2901a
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN2901a))
        Me.PanelChg = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnModCos = New System.Windows.Forms.Button()
        Me.TxtCosUs = New System.Windows.Forms.TextBox()
        Me.TxtCosBs = New System.Windows.Forms.TextBox()
        Me.LblCosUs = New System.Windows.Forms.Label()
        Me.LblCosBs = New System.Windows.Forms.Label()
        Me.LblAgeNr = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblNam = New System.Windows.Forms.Label()
        Me.LblFab = New System.Windows.Forms.Label()
        Me.LblPrd = New System.Windows.Forms.Label()
        Me.CBExistencia = New System.Windows.Forms.CheckBox()
        Me.LblCanRegis = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtAge = New System.Windows.Forms.TextBox()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DG29 = New System.Windows.Forms.DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnResumen = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelNew = New System.Windows.Forms.Panel()
        Me.TxtAgeNew = New System.Windows.Forms.TextBox()
        Me.BtnNewCos = New System.Windows.Forms.Button()
        Me.TxtCosUsNew = New System.Windows.Forms.TextBox()
        Me.TxtCosBsNew = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.Btn_Consolidar = New System.Windows.Forms.Button()
        Me.LblExiTot = New System.Windows.Forms.Label()
        Me.I29Age = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29FInc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Que = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Aut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Ex2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I29FUlm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEli = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnMod = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.PanelChg.SuspendLayout()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNew.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelChg
        '
        Me.PanelChg.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PanelChg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelChg.Controls.Add(Me.Label5)
        Me.PanelChg.Controls.Add(Me.BtnModCos)
        Me.PanelChg.Controls.Add(Me.TxtCosUs)
        Me.PanelChg.Controls.Add(Me.TxtCosBs)
        Me.PanelChg.Controls.Add(Me.LblCosUs)
        Me.PanelChg.Controls.Add(Me.LblCosBs)
        Me.PanelChg.Controls.Add(Me.LblAgeNr)
        Me.PanelChg.Controls.Add(Me.Label3)
        Me.PanelChg.Controls.Add(Me.Label2)
        Me.PanelChg.Controls.Add(Me.Label1)
        Me.PanelChg.Location = New System.Drawing.Point(845, 123)
        Me.PanelChg.Name = "PanelChg"
        Me.PanelChg.Size = New System.Drawing.Size(380, 152)
        Me.PanelChg.TabIndex = 99
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Teal
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(8, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 22)
        Me.Label5.TabIndex = 141
        Me.Label5.Text = "Nuevo:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnModCos
        '
        Me.BtnModCos.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnModCos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnModCos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModCos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnModCos.Location = New System.Drawing.Point(227, 95)
        Me.BtnModCos.Name = "BtnModCos"
        Me.BtnModCos.Size = New System.Drawing.Size(140, 40)
        Me.BtnModCos.TabIndex = 5
        Me.BtnModCos.Text = "Modificar Costo"
        Me.BtnModCos.UseVisualStyleBackColor = False
        '
        'TxtCosUs
        '
        Me.TxtCosUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosUs.ForeColor = System.Drawing.Color.Navy
        Me.TxtCosUs.Location = New System.Drawing.Point(227, 59)
        Me.TxtCosUs.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCosUs.MaxLength = 14
        Me.TxtCosUs.Name = "TxtCosUs"
        Me.TxtCosUs.Size = New System.Drawing.Size(140, 22)
        Me.TxtCosUs.TabIndex = 1
        Me.TxtCosUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCosBs
        '
        Me.TxtCosBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosBs.ForeColor = System.Drawing.Color.Navy
        Me.TxtCosBs.Location = New System.Drawing.Point(76, 59)
        Me.TxtCosBs.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCosBs.MaxLength = 14
        Me.TxtCosBs.Name = "TxtCosBs"
        Me.TxtCosBs.Size = New System.Drawing.Size(140, 22)
        Me.TxtCosBs.TabIndex = 0
        Me.TxtCosBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblCosUs
        '
        Me.LblCosUs.BackColor = System.Drawing.Color.Teal
        Me.LblCosUs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCosUs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblCosUs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosUs.Location = New System.Drawing.Point(227, 35)
        Me.LblCosUs.Name = "LblCosUs"
        Me.LblCosUs.Size = New System.Drawing.Size(140, 22)
        Me.LblCosUs.TabIndex = 136
        Me.LblCosUs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCosBs
        '
        Me.LblCosBs.BackColor = System.Drawing.Color.Teal
        Me.LblCosBs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCosBs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblCosBs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCosBs.Location = New System.Drawing.Point(76, 35)
        Me.LblCosBs.Name = "LblCosBs"
        Me.LblCosBs.Size = New System.Drawing.Size(140, 22)
        Me.LblCosBs.TabIndex = 135
        Me.LblCosBs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeNr
        '
        Me.LblAgeNr.BackColor = System.Drawing.Color.Teal
        Me.LblAgeNr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblAgeNr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblAgeNr.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAgeNr.Location = New System.Drawing.Point(8, 35)
        Me.LblAgeNr.Name = "LblAgeNr"
        Me.LblAgeNr.Size = New System.Drawing.Size(57, 22)
        Me.LblAgeNr.TabIndex = 134
        Me.LblAgeNr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Teal
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(227, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 22)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Costo Unitario USD"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Teal
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(76, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 22)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Costo Unitario Bs."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Teal
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(8, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 22)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "AGE."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNam
        '
        Me.LblNam.BackColor = System.Drawing.Color.Teal
        Me.LblNam.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblNam.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblNam.Location = New System.Drawing.Point(399, 73)
        Me.LblNam.Name = "LblNam"
        Me.LblNam.Size = New System.Drawing.Size(381, 22)
        Me.LblNam.TabIndex = 131
        Me.LblNam.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFab
        '
        Me.LblFab.BackColor = System.Drawing.Color.Teal
        Me.LblFab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblFab.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblFab.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFab.Location = New System.Drawing.Point(244, 73)
        Me.LblFab.Name = "LblFab"
        Me.LblFab.Size = New System.Drawing.Size(153, 22)
        Me.LblFab.TabIndex = 130
        Me.LblFab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblPrd
        '
        Me.LblPrd.BackColor = System.Drawing.Color.Teal
        Me.LblPrd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblPrd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblPrd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblPrd.Location = New System.Drawing.Point(86, 73)
        Me.LblPrd.Name = "LblPrd"
        Me.LblPrd.Size = New System.Drawing.Size(155, 22)
        Me.LblPrd.TabIndex = 129
        Me.LblPrd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBExistencia
        '
        Me.CBExistencia.AutoSize = True
        Me.CBExistencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBExistencia.Location = New System.Drawing.Point(88, 8)
        Me.CBExistencia.Name = "CBExistencia"
        Me.CBExistencia.Size = New System.Drawing.Size(154, 19)
        Me.CBExistencia.TabIndex = 128
        Me.CBExistencia.Text = "Solo Con Existencia"
        Me.CBExistencia.UseVisualStyleBackColor = True
        '
        'LblCanRegis
        '
        Me.LblCanRegis.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.LblCanRegis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanRegis.Location = New System.Drawing.Point(649, 9)
        Me.LblCanRegis.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LblCanRegis.Name = "LblCanRegis"
        Me.LblCanRegis.Size = New System.Drawing.Size(131, 21)
        Me.LblCanRegis.TabIndex = 126
        Me.LblCanRegis.Text = "Registros:"
        Me.LblCanRegis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnEnter.BackgroundImage = Global.MenuFact.My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(1057, 30)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(80, 50)
        Me.BtnEnter.TabIndex = 124
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnExit.BackgroundImage = Global.MenuFact.My.Resources.Resources.HP_X11
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnExit.Location = New System.Drawing.Point(1145, 30)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(80, 50)
        Me.BtnExit.TabIndex = 125
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'TxtAge
        '
        Me.TxtAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAge.ForeColor = System.Drawing.Color.Navy
        Me.TxtAge.Location = New System.Drawing.Point(39, 74)
        Me.TxtAge.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAge.MaxLength = 5
        Me.TxtAge.Name = "TxtAge"
        Me.TxtAge.Size = New System.Drawing.Size(36, 22)
        Me.TxtAge.TabIndex = 123
        Me.TxtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(86, 30)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(694, 42)
        Me.LblTit.TabIndex = 110
        Me.LblTit.Text = "COSTOS. Capas por Producto"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG29
        '
        Me.DG29.AllowUserToAddRows = False
        Me.DG29.AllowUserToDeleteRows = False
        Me.DG29.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG29.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG29.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DG29.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I29Age, Me.I29FInc, Me.I29Trn, Me.I29Que, Me.I29Aut, Me.I29Ex1, Me.I29Ex2, Me.I29Cos, Me.I29Cus, Me.I29FUlm, Me.BtnEli, Me.BtnMod})
        Me.DG29.Location = New System.Drawing.Point(15, 100)
        Me.DG29.Margin = New System.Windows.Forms.Padding(2)
        Me.DG29.Name = "DG29"
        Me.DG29.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG29.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG29.RowHeadersWidth = 21
        Me.DG29.RowTemplate.Height = 24
        Me.DG29.Size = New System.Drawing.Size(820, 600)
        Me.DG29.TabIndex = 107
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Teal
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(845, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(380, 22)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "PANEL PARA MODIFICAR COSTO"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnResumen
        '
        Me.BtnResumen.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnResumen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnResumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResumen.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnResumen.Location = New System.Drawing.Point(942, 30)
        Me.BtnResumen.Name = "BtnResumen"
        Me.BtnResumen.Size = New System.Drawing.Size(110, 50)
        Me.BtnResumen.TabIndex = 141
        Me.BtnResumen.Text = "Ver Resumen"
        Me.BtnResumen.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Teal
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(845, 306)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(380, 22)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "PANEL CREAR NUEVA CAPA CON EXISTENCIA CERO"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelNew
        '
        Me.PanelNew.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.PanelNew.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelNew.Controls.Add(Me.TxtAgeNew)
        Me.PanelNew.Controls.Add(Me.BtnNewCos)
        Me.PanelNew.Controls.Add(Me.TxtCosUsNew)
        Me.PanelNew.Controls.Add(Me.TxtCosBsNew)
        Me.PanelNew.Controls.Add(Me.Label7)
        Me.PanelNew.Controls.Add(Me.Label8)
        Me.PanelNew.Controls.Add(Me.Label9)
        Me.PanelNew.Location = New System.Drawing.Point(845, 330)
        Me.PanelNew.Name = "PanelNew"
        Me.PanelNew.Size = New System.Drawing.Size(380, 131)
        Me.PanelNew.TabIndex = 143
        '
        'TxtAgeNew
        '
        Me.TxtAgeNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgeNew.ForeColor = System.Drawing.Color.Navy
        Me.TxtAgeNew.Location = New System.Drawing.Point(8, 36)
        Me.TxtAgeNew.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtAgeNew.MaxLength = 2
        Me.TxtAgeNew.Name = "TxtAgeNew"
        Me.TxtAgeNew.Size = New System.Drawing.Size(59, 22)
        Me.TxtAgeNew.TabIndex = 7
        Me.TxtAgeNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnNewCos
        '
        Me.BtnNewCos.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnNewCos.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnNewCos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNewCos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnNewCos.Location = New System.Drawing.Point(228, 72)
        Me.BtnNewCos.Name = "BtnNewCos"
        Me.BtnNewCos.Size = New System.Drawing.Size(140, 40)
        Me.BtnNewCos.TabIndex = 5
        Me.BtnNewCos.Text = "Crear Costo"
        Me.BtnNewCos.UseVisualStyleBackColor = False
        '
        'TxtCosUsNew
        '
        Me.TxtCosUsNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosUsNew.ForeColor = System.Drawing.Color.Navy
        Me.TxtCosUsNew.Location = New System.Drawing.Point(228, 36)
        Me.TxtCosUsNew.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCosUsNew.MaxLength = 14
        Me.TxtCosUsNew.Name = "TxtCosUsNew"
        Me.TxtCosUsNew.Size = New System.Drawing.Size(140, 22)
        Me.TxtCosUsNew.TabIndex = 1
        Me.TxtCosUsNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtCosBsNew
        '
        Me.TxtCosBsNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosBsNew.ForeColor = System.Drawing.Color.Navy
        Me.TxtCosBsNew.Location = New System.Drawing.Point(77, 36)
        Me.TxtCosBsNew.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtCosBsNew.MaxLength = 14
        Me.TxtCosBsNew.Name = "TxtCosBsNew"
        Me.TxtCosBsNew.Size = New System.Drawing.Size(140, 22)
        Me.TxtCosBsNew.TabIndex = 0
        Me.TxtCosBsNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Teal
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(227, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 22)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "Costo Unitario USD"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Teal
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(76, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 22)
        Me.Label8.TabIndex = 135
        Me.Label8.Text = "Costo Unitario Bs."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Teal
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(8, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 22)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "AGE."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblMsg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblMsg.Location = New System.Drawing.Point(845, 640)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(380, 60)
        Me.LblMsg.TabIndex = 144
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Consolidar
        '
        Me.Btn_Consolidar.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Btn_Consolidar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn_Consolidar.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Consolidar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn_Consolidar.Location = New System.Drawing.Point(826, 30)
        Me.Btn_Consolidar.Name = "Btn_Consolidar"
        Me.Btn_Consolidar.Size = New System.Drawing.Size(110, 50)
        Me.Btn_Consolidar.TabIndex = 145
        Me.Btn_Consolidar.Text = "Consolidar Capas"
        Me.Btn_Consolidar.UseVisualStyleBackColor = False
        '
        'LblExiTot
        '
        Me.LblExiTot.BackColor = System.Drawing.Color.Teal
        Me.LblExiTot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblExiTot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LblExiTot.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblExiTot.Location = New System.Drawing.Point(845, 598)
        Me.LblExiTot.Name = "LblExiTot"
        Me.LblExiTot.Size = New System.Drawing.Size(380, 22)
        Me.LblExiTot.TabIndex = 146
        Me.LblExiTot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'I29Age
        '
        Me.I29Age.DataPropertyName = "I29Age"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I29Age.DefaultCellStyle = DataGridViewCellStyle4
        Me.I29Age.HeaderText = "Age."
        Me.I29Age.Name = "I29Age"
        Me.I29Age.ReadOnly = True
        Me.I29Age.ToolTipText = "Agencia / Ubicacion"
        Me.I29Age.Width = 40
        '
        'I29FInc
        '
        Me.I29FInc.DataPropertyName = "I29FInc"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I29FInc.DefaultCellStyle = DataGridViewCellStyle5
        Me.I29FInc.HeaderText = "Fecha Inc."
        Me.I29FInc.Name = "I29FInc"
        Me.I29FInc.ReadOnly = True
        Me.I29FInc.ToolTipText = "Fecha de Incorporacion"
        Me.I29FInc.Width = 80
        '
        'I29Trn
        '
        Me.I29Trn.DataPropertyName = "I29Trn"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I29Trn.DefaultCellStyle = DataGridViewCellStyle6
        Me.I29Trn.HeaderText = "Trn."
        Me.I29Trn.Name = "I29Trn"
        Me.I29Trn.ReadOnly = True
        Me.I29Trn.ToolTipText = "Transaccion de Entrada"
        Me.I29Trn.Visible = False
        Me.I29Trn.Width = 40
        '
        'I29Que
        '
        Me.I29Que.DataPropertyName = "I29Que"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I29Que.DefaultCellStyle = DataGridViewCellStyle7
        Me.I29Que.HeaderText = "T/D"
        Me.I29Que.Name = "I29Que"
        Me.I29Que.ReadOnly = True
        Me.I29Que.ToolTipText = "Tipo de Documento"
        Me.I29Que.Width = 40
        '
        'I29Aut
        '
        Me.I29Aut.DataPropertyName = "I29Aut"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N0"
        Me.I29Aut.DefaultCellStyle = DataGridViewCellStyle8
        Me.I29Aut.HeaderText = "Doc./Fac."
        Me.I29Aut.Name = "I29Aut"
        Me.I29Aut.ReadOnly = True
        Me.I29Aut.ToolTipText = "Documento Interno"
        Me.I29Aut.Width = 70
        '
        'I29Ex1
        '
        Me.I29Ex1.DataPropertyName = "I29Ex1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.I29Ex1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I29Ex1.HeaderText = "ENTRADA"
        Me.I29Ex1.Name = "I29Ex1"
        Me.I29Ex1.ReadOnly = True
        Me.I29Ex1.ToolTipText = "Cantidad Inicial"
        Me.I29Ex1.Width = 70
        '
        'I29Ex2
        '
        Me.I29Ex2.DataPropertyName = "I29Ex2"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle10.Format = "N0"
        Me.I29Ex2.DefaultCellStyle = DataGridViewCellStyle10
        Me.I29Ex2.HeaderText = "Existencia"
        Me.I29Ex2.Name = "I29Ex2"
        Me.I29Ex2.ReadOnly = True
        Me.I29Ex2.ToolTipText = "Existencia Actual de la Capa"
        Me.I29Ex2.Width = 70
        '
        'I29Cos
        '
        Me.I29Cos.DataPropertyName = "I29Cos"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.Format = "N2"
        Me.I29Cos.DefaultCellStyle = DataGridViewCellStyle11
        Me.I29Cos.HeaderText = "Costo Unit. Bs."
        Me.I29Cos.Name = "I29Cos"
        Me.I29Cos.ReadOnly = True
        Me.I29Cos.ToolTipText = "Costo Unitario en Bs. "
        Me.I29Cos.Width = 120
        '
        'I29Cus
        '
        Me.I29Cus.DataPropertyName = "I29Cus"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.Format = "N2"
        Me.I29Cus.DefaultCellStyle = DataGridViewCellStyle12
        Me.I29Cus.HeaderText = "Costo Unit. US$"
        Me.I29Cus.Name = "I29Cus"
        Me.I29Cus.ReadOnly = True
        Me.I29Cus.ToolTipText = "Costo Unitario en USD "
        Me.I29Cus.Width = 110
        '
        'I29FUlm
        '
        Me.I29FUlm.DataPropertyName = "I29FUlm"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I29FUlm.DefaultCellStyle = DataGridViewCellStyle13
        Me.I29FUlm.HeaderText = "Ult, Mov."
        Me.I29FUlm.Name = "I29FUlm"
        Me.I29FUlm.ReadOnly = True
        Me.I29FUlm.ToolTipText = "Fecha de Ult. Mov."
        '
        'BtnEli
        '
        Me.BtnEli.DataPropertyName = "BtnEli"
        Me.BtnEli.HeaderText = ""
        Me.BtnEli.Name = "BtnEli"
        Me.BtnEli.ReadOnly = True
        Me.BtnEli.Text = "Eli."
        Me.BtnEli.ToolTipText = "Elimina Registro de Costo"
        Me.BtnEli.UseColumnTextForButtonValue = True
        Me.BtnEli.Width = 40
        '
        'BtnMod
        '
        Me.BtnMod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.BtnMod.DataPropertyName = "BtnMod"
        Me.BtnMod.HeaderText = ""
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.ReadOnly = True
        Me.BtnMod.Text = "Mod."
        Me.BtnMod.ToolTipText = "Modificar Costo"
        Me.BtnMod.UseColumnTextForButtonValue = True
        '
        'IN2901a
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(1244, 707)
        Me.Controls.Add(Me.LblExiTot)
        Me.Controls.Add(Me.Btn_Consolidar)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.PanelNew)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BtnResumen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LblNam)
        Me.Controls.Add(Me.PanelChg)
        Me.Controls.Add(Me.LblFab)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LblPrd)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.TxtAge)
        Me.Controls.Add(Me.CBExistencia)
        Me.Controls.Add(Me.LblCanRegis)
        Me.Controls.Add(Me.DG29)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN2901a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN2901a"
        Me.PanelChg.ResumeLayout(False)
        Me.PanelChg.PerformLayout()
        CType(Me.DG29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNew.ResumeLayout(False)
        Me.PanelNew.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelChg As System.Windows.Forms.Panel
    Friend WithEvents TxtAge As System.Windows.Forms.TextBox
    Friend WithEvents LblTit As Label
    Public WithEvents DG29 As DataGridView
    Friend WithEvents CBExistencia As CheckBox
    Friend WithEvents LblCanRegis As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnExit As Button
    Friend WithEvents LblNam As Label
    Friend WithEvents LblFab As Label
    Friend WithEvents LblPrd As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LblCosUs As Label
    Friend WithEvents LblCosBs As Label
    Friend WithEvents LblAgeNr As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxtCosUs As TextBox
    Friend WithEvents TxtCosBs As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents BtnModCos As Button
    Friend WithEvents BtnResumen As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents PanelNew As Panel
    Friend WithEvents BtnNewCos As Button
    Friend WithEvents TxtCosUsNew As TextBox
    Friend WithEvents TxtCosBsNew As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents TxtAgeNew As TextBox
    Friend WithEvents LblMsg As Label
    Friend WithEvents Btn_Consolidar As Button
    Friend WithEvents LblExiTot As Label
    Friend WithEvents I29Age As DataGridViewTextBoxColumn
    Friend WithEvents I29FInc As DataGridViewTextBoxColumn
    Friend WithEvents I29Trn As DataGridViewTextBoxColumn
    Friend WithEvents I29Que As DataGridViewTextBoxColumn
    Friend WithEvents I29Aut As DataGridViewTextBoxColumn
    Friend WithEvents I29Ex1 As DataGridViewTextBoxColumn
    Friend WithEvents I29Ex2 As DataGridViewTextBoxColumn
    Friend WithEvents I29Cos As DataGridViewTextBoxColumn
    Friend WithEvents I29Cus As DataGridViewTextBoxColumn
    Friend WithEvents I29FUlm As DataGridViewTextBoxColumn
    Friend WithEvents BtnEli As DataGridViewButtonColumn
    Friend WithEvents BtnMod As DataGridViewButtonColumn
End Class
