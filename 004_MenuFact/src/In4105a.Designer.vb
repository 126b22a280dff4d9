<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4105a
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4105a))
        Me.BtnMov = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DG42 = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LblCan = New System.Windows.Forms.Label()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtCosNetUs = New System.Windows.Forms.TextBox()
        Me.TxtCosNetBs = New System.Windows.Forms.TextBox()
        Me.TxtCosTotUs = New System.Windows.Forms.TextBox()
        Me.TxtIvaTotUs = New System.Windows.Forms.TextBox()
        Me.TxtCosTotBs = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TxtIvaTotBs = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.LblTrn1 = New System.Windows.Forms.Label()
        Me.LblAut = New System.Windows.Forms.Label()
        Me.LblAge1 = New System.Windows.Forms.Label()
        Me.LblI41Ider = New System.Windows.Forms.Label()
        Me.LblOperador = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblMsg = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblI41Situ = New System.Windows.Forms.Label()
        Me.LblAge3 = New System.Windows.Forms.Label()
        Me.LblFeh = New System.Windows.Forms.Label()
        Me.BtnPrintR = New System.Windows.Forms.Button()
        Me.LblTrn2 = New System.Windows.Forms.Label()
        Me.LblAgeNro = New System.Windows.Forms.Label()
        Me.LblDocNro = New System.Windows.Forms.Label()
        Me.LblAutNro = New System.Windows.Forms.Label()
        Me.LblTrnNro = New System.Windows.Forms.Label()
        Me.LblCltNro = New System.Windows.Forms.Label()
        Me.I42IdeR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Cot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42Cus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42CotD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42St1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I42St2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ubi2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Btn3105 = New System.Windows.Forms.Button()
        CType(Me.DG42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnMov
        '
        Me.BtnMov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMov.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnMov.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.BtnMov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMov.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnMov.Location = New System.Drawing.Point(838, 26)
        Me.BtnMov.Name = "BtnMov"
        Me.BtnMov.Size = New System.Drawing.Size(94, 40)
        Me.BtnMov.TabIndex = 172
        Me.BtnMov.Text = "Revisar Documento"
        Me.BtnMov.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(34, 164)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 171
        Me.Label6.Text = "Cliente:  "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblClt.Location = New System.Drawing.Point(205, 164)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(500, 24)
        Me.LblClt.TabIndex = 170
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(34, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "Documento:  "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(34, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 168
        Me.Label3.Text = "Transaccion:  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(34, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 167
        Me.Label4.Text = "Nro. Interno:  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(34, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.TabIndex = 166
        Me.Label5.Text = "Agencia:  "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DG42
        '
        Me.DG42.AllowUserToAddRows = False
        Me.DG42.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG42.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DG42.Anchor = System.Windows.Forms.AnchorStyles.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG42.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DG42.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG42.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I42IdeR, Me.I42IdeR1, Me.I42Tip, Me.I42Cod, Me.I42Prv, Me.I21Fab, Me.I21Nam, Me.I42Can, Me.I42Cos, Me.I42Cot, Me.I42Cus, Me.I42CotD, Me.I42St1, Me.I42St2, Me.I22Ex1, Me.I22Ubi, Me.I22Ubi2})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG42.DefaultCellStyle = DataGridViewCellStyle1
        Me.DG42.Location = New System.Drawing.Point(30, 194)
        Me.DG42.Name = "DG42"
        Me.DG42.ReadOnly = True
        Me.DG42.RowHeadersWidth = 21
        Me.DG42.Size = New System.Drawing.Size(1190, 450)
        Me.DG42.TabIndex = 154
        '
        'Panel4
        '
        Me.Panel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel4.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.LblCan)
        Me.Panel4.Controls.Add(Me.LblCanReg)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.TxtCosNetUs)
        Me.Panel4.Controls.Add(Me.TxtCosNetBs)
        Me.Panel4.Controls.Add(Me.TxtCosTotUs)
        Me.Panel4.Controls.Add(Me.TxtIvaTotUs)
        Me.Panel4.Controls.Add(Me.TxtCosTotBs)
        Me.Panel4.Controls.Add(Me.TextBox7)
        Me.Panel4.Controls.Add(Me.TxtIvaTotBs)
        Me.Panel4.Controls.Add(Me.TextBox6)
        Me.Panel4.Location = New System.Drawing.Point(715, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(500, 120)
        Me.Panel4.TabIndex = 165
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(9, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 21)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "____________________"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(9, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 21)
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "____________________"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCan
        '
        Me.LblCan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCan.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCan.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCan.Location = New System.Drawing.Point(123, 97)
        Me.LblCan.Name = "LblCan"
        Me.LblCan.Size = New System.Drawing.Size(190, 18)
        Me.LblCan.TabIndex = 108
        Me.LblCan.Text = "Unidades"
        Me.LblCan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCanReg
        '
        Me.LblCanReg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCanReg.Location = New System.Drawing.Point(317, 97)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(169, 18)
        Me.LblCanReg.TabIndex = 107
        Me.LblCanReg.Text = "Items :"
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(9, 31)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 21)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Costo Total :  "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(9, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 21)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Total Neto :  "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(9, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 21)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "I.V.A. :  "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCosNetUs
        '
        Me.TxtCosNetUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCosNetUs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosNetUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosNetUs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosNetUs.Location = New System.Drawing.Point(317, 73)
        Me.TxtCosNetUs.Name = "TxtCosNetUs"
        Me.TxtCosNetUs.ReadOnly = True
        Me.TxtCosNetUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtCosNetUs.TabIndex = 102
        Me.TxtCosNetUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCosNetBs
        '
        Me.TxtCosNetBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCosNetBs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosNetBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosNetBs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosNetBs.Location = New System.Drawing.Point(123, 73)
        Me.TxtCosNetBs.Name = "TxtCosNetBs"
        Me.TxtCosNetBs.ReadOnly = True
        Me.TxtCosNetBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtCosNetBs.TabIndex = 49
        Me.TxtCosNetBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCosTotUs
        '
        Me.TxtCosTotUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCosTotUs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosTotUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosTotUs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosTotUs.Location = New System.Drawing.Point(317, 31)
        Me.TxtCosTotUs.Name = "TxtCosTotUs"
        Me.TxtCosTotUs.ReadOnly = True
        Me.TxtCosTotUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtCosTotUs.TabIndex = 101
        Me.TxtCosTotUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtIvaTotUs
        '
        Me.TxtIvaTotUs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIvaTotUs.BackColor = System.Drawing.Color.Linen
        Me.TxtIvaTotUs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIvaTotUs.ForeColor = System.Drawing.Color.Black
        Me.TxtIvaTotUs.Location = New System.Drawing.Point(317, 52)
        Me.TxtIvaTotUs.Name = "TxtIvaTotUs"
        Me.TxtIvaTotUs.ReadOnly = True
        Me.TxtIvaTotUs.Size = New System.Drawing.Size(170, 21)
        Me.TxtIvaTotUs.TabIndex = 105
        Me.TxtIvaTotUs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtCosTotBs
        '
        Me.TxtCosTotBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtCosTotBs.BackColor = System.Drawing.Color.Linen
        Me.TxtCosTotBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCosTotBs.ForeColor = System.Drawing.Color.Black
        Me.TxtCosTotBs.Location = New System.Drawing.Point(123, 31)
        Me.TxtCosTotBs.Name = "TxtCosTotBs"
        Me.TxtCosTotBs.ReadOnly = True
        Me.TxtCosTotBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtCosTotBs.TabIndex = 46
        Me.TxtCosTotBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox7.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox7.Location = New System.Drawing.Point(316, 10)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(170, 21)
        Me.TextBox7.TabIndex = 106
        Me.TextBox7.Text = "Monto en US$"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtIvaTotBs
        '
        Me.TxtIvaTotBs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtIvaTotBs.BackColor = System.Drawing.Color.Linen
        Me.TxtIvaTotBs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIvaTotBs.ForeColor = System.Drawing.Color.Black
        Me.TxtIvaTotBs.Location = New System.Drawing.Point(123, 52)
        Me.TxtIvaTotBs.Name = "TxtIvaTotBs"
        Me.TxtIvaTotBs.ReadOnly = True
        Me.TxtIvaTotBs.Size = New System.Drawing.Size(190, 21)
        Me.TxtIvaTotBs.TabIndex = 59
        Me.TxtIvaTotBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBox6.Location = New System.Drawing.Point(123, 10)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(190, 21)
        Me.TextBox6.TabIndex = 60
        Me.TextBox6.Text = "Monto en Bs."
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDoc
        '
        Me.LblDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDoc.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDoc.Location = New System.Drawing.Point(205, 92)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(300, 24)
        Me.LblDoc.TabIndex = 164
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTrn1
        '
        Me.LblTrn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblTrn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTrn1.Location = New System.Drawing.Point(205, 140)
        Me.LblTrn1.Name = "LblTrn1"
        Me.LblTrn1.Size = New System.Drawing.Size(300, 24)
        Me.LblTrn1.TabIndex = 163
        Me.LblTrn1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAut
        '
        Me.LblAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAut.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAut.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAut.Location = New System.Drawing.Point(205, 116)
        Me.LblAut.Name = "LblAut"
        Me.LblAut.Size = New System.Drawing.Size(300, 24)
        Me.LblAut.TabIndex = 162
        Me.LblAut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAge1
        '
        Me.LblAge1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAge1.Location = New System.Drawing.Point(205, 68)
        Me.LblAge1.Name = "LblAge1"
        Me.LblAge1.Size = New System.Drawing.Size(300, 24)
        Me.LblAge1.TabIndex = 161
        Me.LblAge1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblI41Ider
        '
        Me.LblI41Ider.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI41Ider.BackColor = System.Drawing.Color.Brown
        Me.LblI41Ider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI41Ider.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblI41Ider.Location = New System.Drawing.Point(715, 20)
        Me.LblI41Ider.Name = "LblI41Ider"
        Me.LblI41Ider.Size = New System.Drawing.Size(105, 44)
        Me.LblI41Ider.TabIndex = 160
        Me.LblI41Ider.Text = "ID. Unico"
        Me.LblI41Ider.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblOperador
        '
        Me.LblOperador.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblOperador.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblOperador.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOperador.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblOperador.Location = New System.Drawing.Point(30, 650)
        Me.LblOperador.Name = "LblOperador"
        Me.LblOperador.Size = New System.Drawing.Size(273, 21)
        Me.LblOperador.TabIndex = 156
        Me.LblOperador.Text = "Operador :"
        Me.LblOperador.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(1144, 26)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 40)
        Me.BtnSalir.TabIndex = 159
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblMsg
        '
        Me.LblMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMsg.BackColor = System.Drawing.Color.Linen
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.Color.Black
        Me.LblMsg.Location = New System.Drawing.Point(320, 650)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.ReadOnly = True
        Me.LblMsg.Size = New System.Drawing.Size(900, 21)
        Me.LblMsg.TabIndex = 155
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(34, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(670, 22)
        Me.Label1.TabIndex = 157
        Me.Label1.Text = " Documento de Movimiento Interno (Del Dia)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCia.Location = New System.Drawing.Point(34, 42)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(670, 22)
        Me.LblCia.TabIndex = 158
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblI41Situ
        '
        Me.LblI41Situ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI41Situ.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblI41Situ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI41Situ.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblI41Situ.Location = New System.Drawing.Point(505, 92)
        Me.LblI41Situ.Name = "LblI41Situ"
        Me.LblI41Situ.Size = New System.Drawing.Size(200, 24)
        Me.LblI41Situ.TabIndex = 173
        Me.LblI41Situ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAge3
        '
        Me.LblAge3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAge3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAge3.Location = New System.Drawing.Point(505, 68)
        Me.LblAge3.Name = "LblAge3"
        Me.LblAge3.Size = New System.Drawing.Size(200, 24)
        Me.LblAge3.TabIndex = 174
        Me.LblAge3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFeh
        '
        Me.LblFeh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFeh.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblFeh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFeh.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblFeh.Location = New System.Drawing.Point(505, 116)
        Me.LblFeh.Name = "LblFeh"
        Me.LblFeh.Size = New System.Drawing.Size(200, 24)
        Me.LblFeh.TabIndex = 175
        Me.LblFeh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnPrintR
        '
        Me.BtnPrintR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrintR.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnPrintR.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrintR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrintR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrintR.Location = New System.Drawing.Point(1049, 26)
        Me.BtnPrintR.Name = "BtnPrintR"
        Me.BtnPrintR.Size = New System.Drawing.Size(80, 40)
        Me.BtnPrintR.TabIndex = 176
        Me.BtnPrintR.UseVisualStyleBackColor = False
        '
        'LblTrn2
        '
        Me.LblTrn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblTrn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTrn2.Location = New System.Drawing.Point(505, 140)
        Me.LblTrn2.Name = "LblTrn2"
        Me.LblTrn2.Size = New System.Drawing.Size(200, 24)
        Me.LblTrn2.TabIndex = 177
        Me.LblTrn2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAgeNro
        '
        Me.LblAgeNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNro.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAgeNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblAgeNro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAgeNro.Location = New System.Drawing.Point(144, 68)
        Me.LblAgeNro.Name = "LblAgeNro"
        Me.LblAgeNro.Size = New System.Drawing.Size(60, 24)
        Me.LblAgeNro.TabIndex = 178
        Me.LblAgeNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDocNro
        '
        Me.LblDocNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDocNro.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblDocNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblDocNro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblDocNro.Location = New System.Drawing.Point(144, 92)
        Me.LblDocNro.Name = "LblDocNro"
        Me.LblDocNro.Size = New System.Drawing.Size(60, 24)
        Me.LblDocNro.TabIndex = 179
        Me.LblDocNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAutNro
        '
        Me.LblAutNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAutNro.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblAutNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblAutNro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblAutNro.Location = New System.Drawing.Point(144, 116)
        Me.LblAutNro.Name = "LblAutNro"
        Me.LblAutNro.Size = New System.Drawing.Size(60, 24)
        Me.LblAutNro.TabIndex = 180
        Me.LblAutNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblTrnNro
        '
        Me.LblTrnNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrnNro.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblTrnNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblTrnNro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTrnNro.Location = New System.Drawing.Point(144, 140)
        Me.LblTrnNro.Name = "LblTrnNro"
        Me.LblTrnNro.Size = New System.Drawing.Size(60, 24)
        Me.LblTrnNro.TabIndex = 181
        Me.LblTrnNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblCltNro
        '
        Me.LblCltNro.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNro.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LblCltNro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.LblCltNro.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblCltNro.Location = New System.Drawing.Point(144, 164)
        Me.LblCltNro.Name = "LblCltNro"
        Me.LblCltNro.Size = New System.Drawing.Size(60, 24)
        Me.LblCltNro.TabIndex = 182
        Me.LblCltNro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'I42IdeR
        '
        Me.I42IdeR.DataPropertyName = "I42IdeR"
        Me.I42IdeR.HeaderText = "ID del Doc."
        Me.I42IdeR.Name = "I42IdeR"
        Me.I42IdeR.ReadOnly = True
        Me.I42IdeR.Visible = False
        Me.I42IdeR.Width = 70
        '
        'I42IdeR1
        '
        Me.I42IdeR1.DataPropertyName = "I42IdeR1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42IdeR1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I42IdeR1.HeaderText = "I.D."
        Me.I42IdeR1.Name = "I42IdeR1"
        Me.I42IdeR1.ReadOnly = True
        Me.I42IdeR1.Visible = False
        Me.I42IdeR1.Width = 40
        '
        'I42Tip
        '
        Me.I42Tip.DataPropertyName = "I42Tip"
        Me.I42Tip.HeaderText = "Tip."
        Me.I42Tip.Name = "I42Tip"
        Me.I42Tip.ReadOnly = True
        Me.I42Tip.Visible = False
        Me.I42Tip.Width = 30
        '
        'I42Cod
        '
        Me.I42Cod.DataPropertyName = "I42Cod"
        Me.I42Cod.HeaderText = "Codigo"
        Me.I42Cod.Name = "I42Cod"
        Me.I42Cod.ReadOnly = True
        Me.I42Cod.Visible = False
        Me.I42Cod.Width = 50
        '
        'I42Prv
        '
        Me.I42Prv.DataPropertyName = "I42Prv"
        Me.I42Prv.HeaderText = "Proveedor"
        Me.I42Prv.Name = "I42Prv"
        Me.I42Prv.ReadOnly = True
        Me.I42Prv.Visible = False
        Me.I42Prv.Width = 50
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle10
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I42Can
        '
        Me.I42Can.DataPropertyName = "I42Can"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.I42Can.DefaultCellStyle = DataGridViewCellStyle2
        Me.I42Can.HeaderText = "Cantidad"
        Me.I42Can.Name = "I42Can"
        Me.I42Can.ReadOnly = True
        Me.I42Can.Width = 60
        '
        'I42Cos
        '
        Me.I42Cos.DataPropertyName = "I42Cos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.I42Cos.DefaultCellStyle = DataGridViewCellStyle3
        Me.I42Cos.HeaderText = "Bs: Costo Unit."
        Me.I42Cos.Name = "I42Cos"
        Me.I42Cos.ReadOnly = True
        Me.I42Cos.ToolTipText = "Costo unitario en Bs."
        Me.I42Cos.Width = 110
        '
        'I42Cot
        '
        Me.I42Cot.DataPropertyName = "I42Cot"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.I42Cot.DefaultCellStyle = DataGridViewCellStyle4
        Me.I42Cot.HeaderText = "Bs: Costo Total"
        Me.I42Cot.Name = "I42Cot"
        Me.I42Cot.ReadOnly = True
        Me.I42Cot.Width = 110
        '
        'I42Cus
        '
        Me.I42Cus.DataPropertyName = "I42Cus"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N4"
        Me.I42Cus.DefaultCellStyle = DataGridViewCellStyle5
        Me.I42Cus.HeaderText = "Us: Costo Unit."
        Me.I42Cus.Name = "I42Cus"
        Me.I42Cus.ReadOnly = True
        Me.I42Cus.Width = 110
        '
        'I42CotD
        '
        Me.I42CotD.DataPropertyName = "I42CotD"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N4"
        Me.I42CotD.DefaultCellStyle = DataGridViewCellStyle6
        Me.I42CotD.HeaderText = "US: Costo Total"
        Me.I42CotD.Name = "I42CotD"
        Me.I42CotD.ReadOnly = True
        Me.I42CotD.Width = 110
        '
        'I42St1
        '
        Me.I42St1.DataPropertyName = "I42St1"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42St1.DefaultCellStyle = DataGridViewCellStyle7
        Me.I42St1.HeaderText = "St1"
        Me.I42St1.Name = "I42St1"
        Me.I42St1.ReadOnly = True
        Me.I42St1.ToolTipText = "1:Conciliado Recibido"
        Me.I42St1.Width = 26
        '
        'I42St2
        '
        Me.I42St2.DataPropertyName = "I42St2"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I42St2.DefaultCellStyle = DataGridViewCellStyle12
        Me.I42St2.HeaderText = "St2"
        Me.I42St2.Name = "I42St2"
        Me.I42St2.ReadOnly = True
        Me.I42St2.ToolTipText = "1:Dev, 2:Devuelto, 3:Dev.Parcial"
        Me.I42St2.Width = 26
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle13
        Me.I22Ex1.HeaderText = "Exis.1"
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ReadOnly = True
        Me.I22Ex1.Width = 50
        '
        'I22Ubi
        '
        Me.I22Ubi.DataPropertyName = "I22Ubi"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I22Ubi.DefaultCellStyle = DataGridViewCellStyle14
        Me.I22Ubi.HeaderText = "Ubi.:1"
        Me.I22Ubi.Name = "I22Ubi"
        Me.I22Ubi.ReadOnly = True
        Me.I22Ubi.Width = 50
        '
        'I22Ubi2
        '
        Me.I22Ubi2.DataPropertyName = "I22Ubi2"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I22Ubi2.DefaultCellStyle = DataGridViewCellStyle15
        Me.I22Ubi2.HeaderText = "Ubi.:2"
        Me.I22Ubi2.Name = "I22Ubi2"
        Me.I22Ubi2.ReadOnly = True
        Me.I22Ubi2.Width = 50
        '
        'Btn3105
        '
        Me.Btn3105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Btn3105.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Btn3105.BackgroundImage = My.Resources.Resources.LanmedexTecla1
        Me.Btn3105.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Btn3105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn3105.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Btn3105.Location = New System.Drawing.Point(938, 26)
        Me.Btn3105.Name = "Btn3105"
        Me.Btn3105.Size = New System.Drawing.Size(94, 40)
        Me.Btn3105.TabIndex = 183
        Me.Btn3105.Text = "Ver " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Historico"
        Me.Btn3105.UseVisualStyleBackColor = False
        '
        'In4105a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1244, 691)
        Me.Controls.Add(Me.Btn3105)
        Me.Controls.Add(Me.LblCltNro)
        Me.Controls.Add(Me.LblTrnNro)
        Me.Controls.Add(Me.LblAutNro)
        Me.Controls.Add(Me.LblDocNro)
        Me.Controls.Add(Me.LblAgeNro)
        Me.Controls.Add(Me.LblTrn2)
        Me.Controls.Add(Me.BtnPrintR)
        Me.Controls.Add(Me.LblFeh)
        Me.Controls.Add(Me.LblAge3)
        Me.Controls.Add(Me.LblI41Situ)
        Me.Controls.Add(Me.BtnMov)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DG42)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.LblTrn1)
        Me.Controls.Add(Me.LblAut)
        Me.Controls.Add(Me.LblAge1)
        Me.Controls.Add(Me.LblI41Ider)
        Me.Controls.Add(Me.LblOperador)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblMsg)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4105a"
        CType(Me.DG42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnMov As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblClt As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DG42 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LblCan As System.Windows.Forms.Label
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtCosNetUs As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosNetBs As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosTotUs As System.Windows.Forms.TextBox
    Friend WithEvents TxtIvaTotUs As System.Windows.Forms.TextBox
    Friend WithEvents TxtCosTotBs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TxtIvaTotBs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents LblTrn1 As System.Windows.Forms.Label
    Friend WithEvents LblAut As System.Windows.Forms.Label
    Friend WithEvents LblAge1 As System.Windows.Forms.Label
    Friend WithEvents LblI41Ider As System.Windows.Forms.Label
    Friend WithEvents LblOperador As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblI41Situ As System.Windows.Forms.Label
    Friend WithEvents LblAge3 As System.Windows.Forms.Label
    Friend WithEvents LblFeh As System.Windows.Forms.Label
    Friend WithEvents BtnPrintR As System.Windows.Forms.Button
    Friend WithEvents LblTrn2 As System.Windows.Forms.Label
    Friend WithEvents LblAgeNro As System.Windows.Forms.Label
    Friend WithEvents LblDocNro As System.Windows.Forms.Label
    Friend WithEvents LblAutNro As System.Windows.Forms.Label
    Friend WithEvents LblTrnNro As System.Windows.Forms.Label
    Friend WithEvents LblCltNro As System.Windows.Forms.Label
    Friend WithEvents I42IdeR As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Cot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42Cus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42CotD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42St1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I42St2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I22Ubi2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Btn3105 As System.Windows.Forms.Button
End Class
