<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IN3305a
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
    Friend WithEvents BtnSalir As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IN3305a))
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTaz = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtI33Bru = New System.Windows.Forms.TextBox()
        Me.TxtI33BruD = New System.Windows.Forms.TextBox()
        Me.TxtI33Net = New System.Windows.Forms.TextBox()
        Me.TxtI33Imv = New System.Windows.Forms.TextBox()
        Me.TxtI33DctD = New System.Windows.Forms.TextBox()
        Me.TxtI33Dct = New System.Windows.Forms.TextBox()
        Me.TxtI33NetD = New System.Windows.Forms.TextBox()
        Me.TxtI33ImvD = New System.Windows.Forms.TextBox()
        Me.TxtI33Cla = New System.Windows.Forms.TextBox()
        Me.LblCltNam = New System.Windows.Forms.Label()
        Me.LblTrnNam = New System.Windows.Forms.Label()
        Me.LblVenNam = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblAgeNam = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblRoj = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LblI33St2 = New System.Windows.Forms.Label()
        Me.BtnVerCxC = New System.Windows.Forms.Button()
        Me.lblIdeR = New System.Windows.Forms.Label()
        Me.Dg34v = New System.Windows.Forms.DataGridView()
        Me.LblAge = New System.Windows.Forms.Label()
        Me.LblClt = New System.Windows.Forms.Label()
        Me.LblVen = New System.Windows.Forms.Label()
        Me.LblDiv = New System.Windows.Forms.Label()
        Me.LblTrn = New System.Windows.Forms.Label()
        Me.LblAut = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.LblMda = New System.Windows.Forms.Label()
        Me.LblRel = New System.Windows.Forms.Label()
        Me.LblFehE = New System.Windows.Forms.Label()
        Me.LblFehV = New System.Windows.Forms.Label()
        Me.CBUsd = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabP_Venta = New System.Windows.Forms.TabPage()
        Me.TabP_Costo = New System.Windows.Forms.TabPage()
        Me.Dg34c = New System.Windows.Forms.DataGridView()
        Me.cI34IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cI34Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cI21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cI34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CosD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34CotD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34ImtD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.I34IdeR1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34PVP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34PVU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Bru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34BRUD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Dct = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34DCTD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Imv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34IMVD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34Net = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I34NETD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        CType(Me.Dg34v, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabP_Venta.SuspendLayout()
        Me.TabP_Costo.SuspendLayout()
        CType(Me.Dg34c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BtnSalir.Location = New System.Drawing.Point(1098, 35)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(81, 52)
        Me.BtnSalir.TabIndex = 22
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTaz
        '
        Me.LblTaz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTaz.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.LblTaz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTaz.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTaz.Location = New System.Drawing.Point(801, 35)
        Me.LblTaz.Name = "LblTaz"
        Me.LblTaz.Size = New System.Drawing.Size(104, 52)
        Me.LblTaz.TabIndex = 113
        Me.LblTaz.Text = "Tasa:"
        Me.LblTaz.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(8, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 21)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "Concepto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(33, 645)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 21)
        Me.Label15.TabIndex = 109
        Me.Label15.Text = "Operador : "
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(8, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 21)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Monto Bruto : "
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(8, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 21)
        Me.Label21.TabIndex = 41
        Me.Label21.Text = "I.V.A. : "
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(8, 104)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 21)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Total Neto : "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(8, 56)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 21)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Descuento : "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.TxtI33Bru)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.TxtI33BruD)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TxtI33Net)
        Me.Panel2.Controls.Add(Me.TxtI33Imv)
        Me.Panel2.Controls.Add(Me.TxtI33DctD)
        Me.Panel2.Controls.Add(Me.TxtI33Dct)
        Me.Panel2.Controls.Add(Me.TxtI33NetD)
        Me.Panel2.Controls.Add(Me.TxtI33ImvD)
        Me.Panel2.Location = New System.Drawing.Point(791, 92)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(389, 135)
        Me.Panel2.TabIndex = 107
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(115, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(140, 21)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "Monto Bs."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(258, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 21)
        Me.Label4.TabIndex = 112
        Me.Label4.Text = "Monto USD"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtI33Bru
        '
        Me.TxtI33Bru.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Bru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Bru.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Bru.Location = New System.Drawing.Point(115, 33)
        Me.TxtI33Bru.Name = "TxtI33Bru"
        Me.TxtI33Bru.ReadOnly = True
        Me.TxtI33Bru.Size = New System.Drawing.Size(140, 21)
        Me.TxtI33Bru.TabIndex = 46
        Me.TxtI33Bru.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33BruD
        '
        Me.TxtI33BruD.BackColor = System.Drawing.Color.Linen
        Me.TxtI33BruD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33BruD.ForeColor = System.Drawing.Color.Black
        Me.TxtI33BruD.Location = New System.Drawing.Point(258, 33)
        Me.TxtI33BruD.Name = "TxtI33BruD"
        Me.TxtI33BruD.ReadOnly = True
        Me.TxtI33BruD.Size = New System.Drawing.Size(120, 21)
        Me.TxtI33BruD.TabIndex = 101
        Me.TxtI33BruD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33Net
        '
        Me.TxtI33Net.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Net.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Net.Location = New System.Drawing.Point(115, 103)
        Me.TxtI33Net.Name = "TxtI33Net"
        Me.TxtI33Net.ReadOnly = True
        Me.TxtI33Net.Size = New System.Drawing.Size(140, 21)
        Me.TxtI33Net.TabIndex = 51
        Me.TxtI33Net.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33Imv
        '
        Me.TxtI33Imv.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Imv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Imv.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Imv.Location = New System.Drawing.Point(115, 80)
        Me.TxtI33Imv.Name = "TxtI33Imv"
        Me.TxtI33Imv.ReadOnly = True
        Me.TxtI33Imv.Size = New System.Drawing.Size(140, 21)
        Me.TxtI33Imv.TabIndex = 52
        Me.TxtI33Imv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33DctD
        '
        Me.TxtI33DctD.BackColor = System.Drawing.Color.Linen
        Me.TxtI33DctD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33DctD.ForeColor = System.Drawing.Color.Black
        Me.TxtI33DctD.Location = New System.Drawing.Point(258, 56)
        Me.TxtI33DctD.Name = "TxtI33DctD"
        Me.TxtI33DctD.ReadOnly = True
        Me.TxtI33DctD.Size = New System.Drawing.Size(120, 21)
        Me.TxtI33DctD.TabIndex = 105
        Me.TxtI33DctD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33Dct
        '
        Me.TxtI33Dct.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Dct.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Dct.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Dct.Location = New System.Drawing.Point(115, 56)
        Me.TxtI33Dct.Name = "TxtI33Dct"
        Me.TxtI33Dct.ReadOnly = True
        Me.TxtI33Dct.Size = New System.Drawing.Size(140, 21)
        Me.TxtI33Dct.TabIndex = 59
        Me.TxtI33Dct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33NetD
        '
        Me.TxtI33NetD.BackColor = System.Drawing.Color.Linen
        Me.TxtI33NetD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33NetD.ForeColor = System.Drawing.Color.Black
        Me.TxtI33NetD.Location = New System.Drawing.Point(258, 103)
        Me.TxtI33NetD.Name = "TxtI33NetD"
        Me.TxtI33NetD.ReadOnly = True
        Me.TxtI33NetD.Size = New System.Drawing.Size(120, 21)
        Me.TxtI33NetD.TabIndex = 103
        Me.TxtI33NetD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33ImvD
        '
        Me.TxtI33ImvD.BackColor = System.Drawing.Color.Linen
        Me.TxtI33ImvD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33ImvD.ForeColor = System.Drawing.Color.Black
        Me.TxtI33ImvD.Location = New System.Drawing.Point(258, 80)
        Me.TxtI33ImvD.Name = "TxtI33ImvD"
        Me.TxtI33ImvD.ReadOnly = True
        Me.TxtI33ImvD.Size = New System.Drawing.Size(120, 21)
        Me.TxtI33ImvD.TabIndex = 104
        Me.TxtI33ImvD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtI33Cla
        '
        Me.TxtI33Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI33Cla.BackColor = System.Drawing.Color.Linen
        Me.TxtI33Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI33Cla.ForeColor = System.Drawing.Color.Black
        Me.TxtI33Cla.Location = New System.Drawing.Point(140, 645)
        Me.TxtI33Cla.Name = "TxtI33Cla"
        Me.TxtI33Cla.ReadOnly = True
        Me.TxtI33Cla.Size = New System.Drawing.Size(450, 21)
        Me.TxtI33Cla.TabIndex = 100
        Me.TxtI33Cla.Text = " "
        '
        'LblCltNam
        '
        Me.LblCltNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCltNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblCltNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCltNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblCltNam.Location = New System.Drawing.Point(251, 117)
        Me.LblCltNam.Name = "LblCltNam"
        Me.LblCltNam.Size = New System.Drawing.Size(340, 21)
        Me.LblCltNam.TabIndex = 88
        Me.LblCltNam.Text = "-"
        Me.LblCltNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblTrnNam
        '
        Me.LblTrnNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrnNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblTrnNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrnNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblTrnNam.Location = New System.Drawing.Point(251, 192)
        Me.LblTrnNam.Name = "LblTrnNam"
        Me.LblTrnNam.Size = New System.Drawing.Size(340, 21)
        Me.LblTrnNam.TabIndex = 86
        Me.LblTrnNam.Text = "-"
        Me.LblTrnNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblVenNam
        '
        Me.LblVenNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVenNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblVenNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVenNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblVenNam.Location = New System.Drawing.Point(251, 167)
        Me.LblVenNam.Name = "LblVenNam"
        Me.LblVenNam.Size = New System.Drawing.Size(340, 21)
        Me.LblVenNam.TabIndex = 80
        Me.LblVenNam.Text = "-"
        Me.LblVenNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(49, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(630, 26)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Factura de Venta de Productos y Servicios"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblAgeNam
        '
        Me.LblAgeNam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAgeNam.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblAgeNam.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAgeNam.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblAgeNam.Location = New System.Drawing.Point(251, 92)
        Me.LblAgeNam.Name = "LblAgeNam"
        Me.LblAgeNam.Size = New System.Drawing.Size(340, 21)
        Me.LblAgeNam.TabIndex = 65
        Me.LblAgeNam.Text = "-"
        Me.LblAgeNam.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCia
        '
        Me.LblCia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblCia.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCia.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCia.Location = New System.Drawing.Point(49, 61)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(630, 26)
        Me.LblCia.TabIndex = 60
        Me.LblCia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRoj
        '
        Me.LblRoj.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRoj.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRoj.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRoj.Location = New System.Drawing.Point(426, 142)
        Me.LblRoj.Name = "LblRoj"
        Me.LblRoj.Size = New System.Drawing.Size(165, 21)
        Me.LblRoj.TabIndex = 94
        Me.LblRoj.Text = "Control:"
        Me.LblRoj.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label45.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(49, 92)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 21)
        Me.Label45.TabIndex = 98
        Me.Label45.Text = "Agencia / Suc. : "
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(49, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Cliente : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 142)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 21)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Factura : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(49, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 21)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "Vendedor : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(49, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 21)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "Transaccion : "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblI33St2
        '
        Me.LblI33St2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblI33St2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblI33St2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblI33St2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblI33St2.Location = New System.Drawing.Point(251, 217)
        Me.LblI33St2.Name = "LblI33St2"
        Me.LblI33St2.Size = New System.Drawing.Size(533, 21)
        Me.LblI33St2.TabIndex = 108
        Me.LblI33St2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnVerCxC
        '
        Me.BtnVerCxC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnVerCxC.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnVerCxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVerCxC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnVerCxC.Location = New System.Drawing.Point(911, 36)
        Me.BtnVerCxC.Name = "BtnVerCxC"
        Me.BtnVerCxC.Size = New System.Drawing.Size(87, 52)
        Me.BtnVerCxC.TabIndex = 21
        Me.BtnVerCxC.Text = "Ver CxC"
        Me.BtnVerCxC.UseVisualStyleBackColor = False
        '
        'lblIdeR
        '
        Me.lblIdeR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblIdeR.BackColor = System.Drawing.Color.Brown
        Me.lblIdeR.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdeR.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblIdeR.Location = New System.Drawing.Point(684, 35)
        Me.lblIdeR.Name = "lblIdeR"
        Me.lblIdeR.Size = New System.Drawing.Size(100, 52)
        Me.lblIdeR.TabIndex = 109
        Me.lblIdeR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dg34v
        '
        Me.Dg34v.AllowUserToAddRows = False
        Me.Dg34v.AllowUserToDeleteRows = False
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg34v.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle32
        Me.Dg34v.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Dg34v.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg34v.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.Dg34v.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg34v.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I34IdeR1, Me.I34Tip, Me.I34Cod, Me.I34Prv, Me.I34Fab, Me.I21Nam, Me.I34Can, Me.I34PVP, Me.I34PVU, Me.I34Bru, Me.I34BRUD, Me.I34Dct, Me.I34DCTD, Me.I34Imv, Me.I34IMVD, Me.I34Net, Me.I34NETD})
        Me.Dg34v.Location = New System.Drawing.Point(8, 6)
        Me.Dg34v.Name = "Dg34v"
        Me.Dg34v.RowHeadersWidth = 21
        Me.Dg34v.Size = New System.Drawing.Size(1160, 360)
        Me.Dg34v.TabIndex = 117
        '
        'LblAge
        '
        Me.LblAge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAge.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAge.Location = New System.Drawing.Point(160, 92)
        Me.LblAge.Name = "LblAge"
        Me.LblAge.Size = New System.Drawing.Size(90, 21)
        Me.LblAge.TabIndex = 118
        Me.LblAge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblClt
        '
        Me.LblClt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblClt.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblClt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblClt.Location = New System.Drawing.Point(160, 117)
        Me.LblClt.Name = "LblClt"
        Me.LblClt.Size = New System.Drawing.Size(90, 21)
        Me.LblClt.TabIndex = 119
        Me.LblClt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblVen
        '
        Me.LblVen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblVen.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblVen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVen.Location = New System.Drawing.Point(160, 167)
        Me.LblVen.Name = "LblVen"
        Me.LblVen.Size = New System.Drawing.Size(90, 21)
        Me.LblVen.TabIndex = 120
        Me.LblVen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDiv
        '
        Me.LblDiv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDiv.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDiv.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiv.Location = New System.Drawing.Point(593, 92)
        Me.LblDiv.Name = "LblDiv"
        Me.LblDiv.Size = New System.Drawing.Size(191, 21)
        Me.LblDiv.TabIndex = 121
        Me.LblDiv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTrn
        '
        Me.LblTrn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblTrn.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTrn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTrn.Location = New System.Drawing.Point(160, 192)
        Me.LblTrn.Name = "LblTrn"
        Me.LblTrn.Size = New System.Drawing.Size(90, 21)
        Me.LblTrn.TabIndex = 122
        Me.LblTrn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblAut
        '
        Me.LblAut.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblAut.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblAut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAut.Location = New System.Drawing.Point(160, 142)
        Me.LblAut.Name = "LblAut"
        Me.LblAut.Size = New System.Drawing.Size(90, 21)
        Me.LblAut.TabIndex = 123
        Me.LblAut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblDoc
        '
        Me.LblDoc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblDoc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblDoc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDoc.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblDoc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDoc.Location = New System.Drawing.Point(251, 142)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Size = New System.Drawing.Size(172, 21)
        Me.LblDoc.TabIndex = 124
        Me.LblDoc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMda
        '
        Me.LblMda.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblMda.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblMda.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMda.Location = New System.Drawing.Point(593, 192)
        Me.LblMda.Name = "LblMda"
        Me.LblMda.Size = New System.Drawing.Size(191, 21)
        Me.LblMda.TabIndex = 125
        Me.LblMda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblRel
        '
        Me.LblRel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblRel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblRel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRel.Location = New System.Drawing.Point(593, 117)
        Me.LblRel.Name = "LblRel"
        Me.LblRel.Size = New System.Drawing.Size(191, 21)
        Me.LblRel.TabIndex = 127
        Me.LblRel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFehE
        '
        Me.LblFehE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehE.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehE.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehE.Location = New System.Drawing.Point(593, 142)
        Me.LblFehE.Name = "LblFehE"
        Me.LblFehE.Size = New System.Drawing.Size(191, 21)
        Me.LblFehE.TabIndex = 126
        Me.LblFehE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblFehV
        '
        Me.LblFehV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblFehV.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LblFehV.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFehV.Location = New System.Drawing.Point(593, 167)
        Me.LblFehV.Name = "LblFehV"
        Me.LblFehV.Size = New System.Drawing.Size(191, 21)
        Me.LblFehV.TabIndex = 128
        Me.LblFehV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBUsd
        '
        Me.CBUsd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CBUsd.AutoSize = True
        Me.CBUsd.Checked = True
        Me.CBUsd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBUsd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBUsd.Location = New System.Drawing.Point(51, 12)
        Me.CBUsd.Name = "CBUsd"
        Me.CBUsd.Size = New System.Drawing.Size(108, 19)
        Me.CBUsd.TabIndex = 129
        Me.CBUsd.Text = "Mostrar USD"
        Me.CBUsd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CBUsd.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TabControl1.Controls.Add(Me.TabP_Venta)
        Me.TabControl1.Controls.Add(Me.TabP_Costo)
        Me.TabControl1.Location = New System.Drawing.Point(24, 243)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1185, 400)
        Me.TabControl1.TabIndex = 130
        '
        'TabP_Venta
        '
        Me.TabP_Venta.BackColor = System.Drawing.Color.Transparent
        Me.TabP_Venta.Controls.Add(Me.Dg34v)
        Me.TabP_Venta.Location = New System.Drawing.Point(4, 22)
        Me.TabP_Venta.Name = "TabP_Venta"
        Me.TabP_Venta.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_Venta.Size = New System.Drawing.Size(1177, 374)
        Me.TabP_Venta.TabIndex = 0
        Me.TabP_Venta.Text = "Monto de Venta"
        '
        'TabP_Costo
        '
        Me.TabP_Costo.Controls.Add(Me.Dg34c)
        Me.TabP_Costo.Location = New System.Drawing.Point(4, 22)
        Me.TabP_Costo.Name = "TabP_Costo"
        Me.TabP_Costo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_Costo.Size = New System.Drawing.Size(1177, 374)
        Me.TabP_Costo.TabIndex = 1
        Me.TabP_Costo.Text = "Ver Costos"
        Me.TabP_Costo.UseVisualStyleBackColor = True
        '
        'Dg34c
        '
        Me.Dg34c.AllowUserToAddRows = False
        Me.Dg34c.AllowUserToDeleteRows = False
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Dg34c.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle23
        Me.Dg34c.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Dg34c.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Dg34c.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.Dg34c.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dg34c.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cI34IdeR1, Me.cI34Fab, Me.cI21Nam, Me.cI34Can, Me.I34Cos, Me.I34Cot, Me.I34Imt, Me.I34CosD, Me.I34CotD, Me.I34ImtD})
        Me.Dg34c.Location = New System.Drawing.Point(8, 6)
        Me.Dg34c.Name = "Dg34c"
        Me.Dg34c.RowHeadersWidth = 21
        Me.Dg34c.Size = New System.Drawing.Size(1160, 360)
        Me.Dg34c.TabIndex = 118
        '
        'cI34IdeR1
        '
        Me.cI34IdeR1.DataPropertyName = "I34IdeR1"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cI34IdeR1.DefaultCellStyle = DataGridViewCellStyle1
        Me.cI34IdeR1.HeaderText = "ID."
        Me.cI34IdeR1.Name = "cI34IdeR1"
        Me.cI34IdeR1.Width = 70
        '
        'cI34Fab
        '
        Me.cI34Fab.DataPropertyName = "I34Fab"
        Me.cI34Fab.HeaderText = "Codigo"
        Me.cI34Fab.Name = "cI34Fab"
        '
        'cI21Nam
        '
        Me.cI21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.cI21Nam.DataPropertyName = "I21Nam"
        Me.cI21Nam.HeaderText = "Desrcipcion del Producto"
        Me.cI21Nam.Name = "cI21Nam"
        '
        'cI34Can
        '
        Me.cI34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.cI34Can.DefaultCellStyle = DataGridViewCellStyle2
        Me.cI34Can.HeaderText = "Cantidad"
        Me.cI34Can.Name = "cI34Can"
        Me.cI34Can.Width = 60
        '
        'I34Cos
        '
        Me.I34Cos.DataPropertyName = "I34Cos"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        Me.I34Cos.DefaultCellStyle = DataGridViewCellStyle3
        Me.I34Cos.HeaderText = "Costo Unit. Bs."
        Me.I34Cos.Name = "I34Cos"
        Me.I34Cos.Width = 110
        '
        'I34Cot
        '
        Me.I34Cot.DataPropertyName = "I34Cot"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.I34Cot.DefaultCellStyle = DataGridViewCellStyle4
        Me.I34Cot.HeaderText = "Costo Bruto Bs."
        Me.I34Cot.Name = "I34Cot"
        Me.I34Cot.Width = 110
        '
        'I34Imt
        '
        Me.I34Imt.DataPropertyName = "I34Imt"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.I34Imt.DefaultCellStyle = DataGridViewCellStyle5
        Me.I34Imt.HeaderText = "I.V.A. Bs"
        Me.I34Imt.Name = "I34Imt"
        '
        'I34CosD
        '
        Me.I34CosD.DataPropertyName = "I34CosD"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        Me.I34CosD.DefaultCellStyle = DataGridViewCellStyle6
        Me.I34CosD.HeaderText = "Costo Unit. USD"
        Me.I34CosD.Name = "I34CosD"
        Me.I34CosD.Width = 110
        '
        'I34CotD
        '
        Me.I34CotD.DataPropertyName = "I34CotD"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.I34CotD.DefaultCellStyle = DataGridViewCellStyle7
        Me.I34CotD.HeaderText = "Costo Bruto Usd"
        Me.I34CotD.Name = "I34CotD"
        Me.I34CotD.Width = 110
        '
        'I34ImtD
        '
        Me.I34ImtD.DataPropertyName = "I34ImtD"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.I34ImtD.DefaultCellStyle = DataGridViewCellStyle8
        Me.I34ImtD.HeaderText = "I.V.A. Usd"
        Me.I34ImtD.Name = "I34ImtD"
        '
        'BtnPrint
        '
        Me.BtnPrint.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnPrint.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.BtnPrint.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPrint.Location = New System.Drawing.Point(1005, 35)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(87, 52)
        Me.BtnPrint.TabIndex = 131
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'I34IdeR1
        '
        Me.I34IdeR1.DataPropertyName = "I34IdeR1"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34IdeR1.DefaultCellStyle = DataGridViewCellStyle9
        Me.I34IdeR1.HeaderText = "ID."
        Me.I34IdeR1.Name = "I34IdeR1"
        Me.I34IdeR1.Width = 70
        '
        'I34Tip
        '
        Me.I34Tip.DataPropertyName = "I34Tip"
        Me.I34Tip.HeaderText = "Tipo"
        Me.I34Tip.Name = "I34Tip"
        Me.I34Tip.Visible = False
        Me.I34Tip.Width = 40
        '
        'I34Cod
        '
        Me.I34Cod.DataPropertyName = "I34Cod"
        Me.I34Cod.HeaderText = "Producto"
        Me.I34Cod.Name = "I34Cod"
        Me.I34Cod.Visible = False
        Me.I34Cod.Width = 40
        '
        'I34Prv
        '
        Me.I34Prv.DataPropertyName = "I34Prv"
        Me.I34Prv.HeaderText = "Proveedor"
        Me.I34Prv.Name = "I34Prv"
        Me.I34Prv.Visible = False
        Me.I34Prv.Width = 40
        '
        'I34Fab
        '
        Me.I34Fab.DataPropertyName = "I34Fab"
        Me.I34Fab.HeaderText = "Codigo"
        Me.I34Fab.Name = "I34Fab"
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Desrcipcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ToolTipText = "Descripcion"
        '
        'I34Can
        '
        Me.I34Can.DataPropertyName = "I34Can"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I34Can.DefaultCellStyle = DataGridViewCellStyle10
        Me.I34Can.HeaderText = "Cantidad"
        Me.I34Can.Name = "I34Can"
        Me.I34Can.ToolTipText = "Ver Existencia"
        Me.I34Can.Width = 60
        '
        'I34PVP
        '
        Me.I34PVP.DataPropertyName = "I34PVP"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.I34PVP.DefaultCellStyle = DataGridViewCellStyle11
        Me.I34PVP.HeaderText = "P.V.P. Bs."
        Me.I34PVP.Name = "I34PVP"
        Me.I34PVP.ToolTipText = "Precio Unitario Bs."
        Me.I34PVP.Width = 110
        '
        'I34PVU
        '
        Me.I34PVU.DataPropertyName = "I34PVU"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.I34PVU.DefaultCellStyle = DataGridViewCellStyle12
        Me.I34PVU.HeaderText = "PVP USD"
        Me.I34PVU.Name = "I34PVU"
        Me.I34PVU.ToolTipText = "Precio Unitario UsD"
        Me.I34PVU.Visible = False
        Me.I34PVU.Width = 110
        '
        'I34Bru
        '
        Me.I34Bru.DataPropertyName = "I34Bru"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        Me.I34Bru.DefaultCellStyle = DataGridViewCellStyle13
        Me.I34Bru.HeaderText = "M./ Bruto Bs."
        Me.I34Bru.Name = "I34Bru"
        Me.I34Bru.ToolTipText = "Cantidad x PVP Bs."
        Me.I34Bru.Width = 130
        '
        'I34BRUD
        '
        Me.I34BRUD.DataPropertyName = "I34BRUD"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.I34BRUD.DefaultCellStyle = DataGridViewCellStyle14
        Me.I34BRUD.HeaderText = "M./ Bruto Usd"
        Me.I34BRUD.Name = "I34BRUD"
        Me.I34BRUD.ToolTipText = "Cantidad x PVP UsD"
        Me.I34BRUD.Visible = False
        Me.I34BRUD.Width = 130
        '
        'I34Dct
        '
        Me.I34Dct.DataPropertyName = "I34Dct"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.I34Dct.DefaultCellStyle = DataGridViewCellStyle15
        Me.I34Dct.HeaderText = "Dscto. Bs."
        Me.I34Dct.Name = "I34Dct"
        Me.I34Dct.ToolTipText = "Descuento 1 y 2 Bs."
        Me.I34Dct.Width = 110
        '
        'I34DCTD
        '
        Me.I34DCTD.DataPropertyName = "I34DCTD"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        Me.I34DCTD.DefaultCellStyle = DataGridViewCellStyle16
        Me.I34DCTD.HeaderText = "Dscto. Usd"
        Me.I34DCTD.Name = "I34DCTD"
        Me.I34DCTD.ToolTipText = "Descuento 1 y 2 UsD"
        Me.I34DCTD.Visible = False
        Me.I34DCTD.Width = 110
        '
        'I34Imv
        '
        Me.I34Imv.DataPropertyName = "I34Imv"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.I34Imv.DefaultCellStyle = DataGridViewCellStyle17
        Me.I34Imv.HeaderText = "I.V.A. Bs."
        Me.I34Imv.Name = "I34Imv"
        Me.I34Imv.ToolTipText = "Monto de IVA Bs."
        Me.I34Imv.Width = 110
        '
        'I34IMVD
        '
        Me.I34IMVD.DataPropertyName = "I34IMVD"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.I34IMVD.DefaultCellStyle = DataGridViewCellStyle18
        Me.I34IMVD.HeaderText = "I.V.A. Usd"
        Me.I34IMVD.Name = "I34IMVD"
        Me.I34IMVD.ToolTipText = "Monto de IVA UsD"
        Me.I34IMVD.Visible = False
        Me.I34IMVD.Width = 110
        '
        'I34Net
        '
        Me.I34Net.DataPropertyName = "I34Net"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        Me.I34Net.DefaultCellStyle = DataGridViewCellStyle19
        Me.I34Net.HeaderText = "Monto Neto Bs."
        Me.I34Net.Name = "I34Net"
        Me.I34Net.ToolTipText = "Monto Bruto + IVA"
        Me.I34Net.Width = 130
        '
        'I34NETD
        '
        Me.I34NETD.DataPropertyName = "I34NETD"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.I34NETD.DefaultCellStyle = DataGridViewCellStyle20
        Me.I34NETD.HeaderText = "Monto Neto Usd"
        Me.I34NETD.Name = "I34NETD"
        Me.I34NETD.ToolTipText = "Monto Bruto + IVA"
        Me.I34NETD.Visible = False
        Me.I34NETD.Width = 130
        '
        'IN3305a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1236, 681)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.CBUsd)
        Me.Controls.Add(Me.LblFehV)
        Me.Controls.Add(Me.LblRel)
        Me.Controls.Add(Me.LblFehE)
        Me.Controls.Add(Me.LblMda)
        Me.Controls.Add(Me.LblDoc)
        Me.Controls.Add(Me.LblAut)
        Me.Controls.Add(Me.LblTrn)
        Me.Controls.Add(Me.LblDiv)
        Me.Controls.Add(Me.LblVen)
        Me.Controls.Add(Me.LblClt)
        Me.Controls.Add(Me.LblAge)
        Me.Controls.Add(Me.lblIdeR)
        Me.Controls.Add(Me.BtnVerCxC)
        Me.Controls.Add(Me.LblI33St2)
        Me.Controls.Add(Me.LblTaz)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TxtI33Cla)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.LblRoj)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCltNam)
        Me.Controls.Add(Me.LblTrnNam)
        Me.Controls.Add(Me.LblVenNam)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblAgeNam)
        Me.Controls.Add(Me.LblCia)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "IN3305a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IN3305a (Sagu) Factura Venta/Devolucion"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Dg34v, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabP_Venta.ResumeLayout(False)
        Me.TabP_Costo.ResumeLayout(False)
        CType(Me.Dg34c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtI33Cla As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33Dct As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TxtI33Imv As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33Net As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33Bru As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents LblCltNam As System.Windows.Forms.Label
    Friend WithEvents LblTrnNam As System.Windows.Forms.Label
    Friend WithEvents LblVenNam As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblAgeNam As System.Windows.Forms.Label
    Friend WithEvents LblCia As System.Windows.Forms.Label
    Friend WithEvents LblRoj As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TxtI33BruD As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33DctD As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33NetD As System.Windows.Forms.TextBox
    Friend WithEvents TxtI33ImvD As System.Windows.Forms.TextBox
    Friend WithEvents LblI33St2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LblTaz As System.Windows.Forms.Label
    Friend WithEvents BtnVerCxC As System.Windows.Forms.Button
    Friend WithEvents lblIdeR As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Dg34v As System.Windows.Forms.DataGridView
    Friend WithEvents LblAge As System.Windows.Forms.Label
    Friend WithEvents LblClt As System.Windows.Forms.Label
    Friend WithEvents LblVen As System.Windows.Forms.Label
    Friend WithEvents LblDiv As System.Windows.Forms.Label
    Friend WithEvents LblTrn As System.Windows.Forms.Label
    Friend WithEvents LblAut As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents LblMda As System.Windows.Forms.Label
    Friend WithEvents LblRel As System.Windows.Forms.Label
    Friend WithEvents LblFehE As System.Windows.Forms.Label
    Friend WithEvents LblFehV As System.Windows.Forms.Label
    Friend WithEvents CBUsd As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabP_Venta As System.Windows.Forms.TabPage
    Friend WithEvents TabP_Costo As System.Windows.Forms.TabPage
    Friend WithEvents Dg34c As System.Windows.Forms.DataGridView
    Friend WithEvents cI34IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cI34Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cI21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cI34Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Cos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Cot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Imt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CosD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34CotD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34ImtD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents I34IdeR1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Tip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Cod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Prv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Fab As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Can As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34PVP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34PVU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Bru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34BRUD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Dct As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34DCTD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Imv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34IMVD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34Net As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I34NETD As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
