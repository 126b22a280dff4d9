<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In4601e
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(In4601e))
        Me.DG45i = New System.Windows.Forms.DataGridView()
        Me.I45AgeD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Tip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Cod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Prv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Fab = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I21Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45Can = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I22Ex1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I45DocD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnDifinitivo = New System.Windows.Forms.Button()
        Me.Lbl45d = New System.Windows.Forms.Label()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblTit = New System.Windows.Forms.Label()
        Me.DG45p = New System.Windows.Forms.DataGridView()
        Me.Lbl45hProd = New System.Windows.Forms.Label()
        Me.BtnPrinGuia = New System.Windows.Forms.Button()
        Me.CBSinGuia = New System.Windows.Forms.CheckBox()
        Me.Lbl45h = New System.Windows.Forms.Label()
        Me.CBConfirmada = New System.Windows.Forms.CheckBox()
        Me.PI45AgeS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45AgeD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45Itm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45Sta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PI45Doc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnEliP = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.BtnAdd = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.DG45i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG45p, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG45i
        '
        Me.DG45i.AllowUserToAddRows = False
        Me.DG45i.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG45i.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG45i.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DG45i.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DG45i.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG45i.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.I45AgeD, Me.I45Tip, Me.I45Cod, Me.I45Prv, Me.I21Fab, Me.I21Nam, Me.I45Can, Me.I22Ex1, Me.I45DocD})
        Me.DG45i.Location = New System.Drawing.Point(458, 114)
        Me.DG45i.Name = "DG45i"
        Me.DG45i.RowHeadersWidth = 21
        Me.DG45i.Size = New System.Drawing.Size(600, 520)
        Me.DG45i.TabIndex = 153
        '
        'I45AgeD
        '
        Me.I45AgeD.DataPropertyName = "I45AgeD"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45AgeD.DefaultCellStyle = DataGridViewCellStyle2
        Me.I45AgeD.HeaderText = "Age-Dst"
        Me.I45AgeD.Name = "I45AgeD"
        Me.I45AgeD.ReadOnly = True
        Me.I45AgeD.ToolTipText = "Agencia de Destino"
        Me.I45AgeD.Visible = False
        Me.I45AgeD.Width = 50
        '
        'I45Tip
        '
        Me.I45Tip.DataPropertyName = "I45Tip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Tip.DefaultCellStyle = DataGridViewCellStyle3
        Me.I45Tip.HeaderText = "Tipo"
        Me.I45Tip.Name = "I45Tip"
        Me.I45Tip.ReadOnly = True
        Me.I45Tip.ToolTipText = "Tipo de Producto"
        Me.I45Tip.Visible = False
        Me.I45Tip.Width = 35
        '
        'I45Cod
        '
        Me.I45Cod.DataPropertyName = "I45Cod"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Cod.DefaultCellStyle = DataGridViewCellStyle4
        Me.I45Cod.HeaderText = "Codigo"
        Me.I45Cod.Name = "I45Cod"
        Me.I45Cod.ReadOnly = True
        Me.I45Cod.ToolTipText = "Codigo Interno"
        Me.I45Cod.Visible = False
        Me.I45Cod.Width = 70
        '
        'I45Prv
        '
        Me.I45Prv.DataPropertyName = "I45Prv"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45Prv.DefaultCellStyle = DataGridViewCellStyle5
        Me.I45Prv.HeaderText = "Prov."
        Me.I45Prv.Name = "I45Prv"
        Me.I45Prv.ReadOnly = True
        Me.I45Prv.ToolTipText = "Proveedor"
        Me.I45Prv.Visible = False
        Me.I45Prv.Width = 40
        '
        'I21Fab
        '
        Me.I21Fab.DataPropertyName = "I21Fab"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.I21Fab.DefaultCellStyle = DataGridViewCellStyle6
        Me.I21Fab.HeaderText = "Cod. Fabrica"
        Me.I21Fab.Name = "I21Fab"
        Me.I21Fab.ReadOnly = True
        Me.I21Fab.ToolTipText = "Codigo de fabrica"
        '
        'I21Nam
        '
        Me.I21Nam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.I21Nam.DataPropertyName = "I21Nam"
        Me.I21Nam.HeaderText = "Descripcion del Producto"
        Me.I21Nam.Name = "I21Nam"
        Me.I21Nam.ReadOnly = True
        '
        'I45Can
        '
        Me.I45Can.DataPropertyName = "I45Can"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I45Can.DefaultCellStyle = DataGridViewCellStyle7
        Me.I45Can.HeaderText = "Cant."
        Me.I45Can.Name = "I45Can"
        Me.I45Can.ToolTipText = "Cantidad a Enviar"
        Me.I45Can.Width = 45
        '
        'I22Ex1
        '
        Me.I22Ex1.DataPropertyName = "I22Ex1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.I22Ex1.DefaultCellStyle = DataGridViewCellStyle8
        Me.I22Ex1.HeaderText = "Exist."
        Me.I22Ex1.Name = "I22Ex1"
        Me.I22Ex1.ToolTipText = "Existencia Disponible"
        Me.I22Ex1.Width = 45
        '
        'I45DocD
        '
        Me.I45DocD.DataPropertyName = "I45DocD"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.I45DocD.DefaultCellStyle = DataGridViewCellStyle9
        Me.I45DocD.HeaderText = "Documento"
        Me.I45DocD.Name = "I45DocD"
        Me.I45DocD.ReadOnly = True
        Me.I45DocD.ToolTipText = "Documento de Solicitud"
        Me.I45DocD.Width = 70
        '
        'BtnDifinitivo
        '
        Me.BtnDifinitivo.BackColor = System.Drawing.Color.Teal
        Me.BtnDifinitivo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnDifinitivo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDifinitivo.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnDifinitivo.Location = New System.Drawing.Point(796, 36)
        Me.BtnDifinitivo.Name = "BtnDifinitivo"
        Me.BtnDifinitivo.Size = New System.Drawing.Size(113, 45)
        Me.BtnDifinitivo.TabIndex = 9
        Me.BtnDifinitivo.Text = "Convertirlo en DEFINITIVO"
        Me.BtnDifinitivo.UseVisualStyleBackColor = False
        '
        'Lbl45d
        '
        Me.Lbl45d.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Lbl45d.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl45d.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl45d.Location = New System.Drawing.Point(22, 90)
        Me.Lbl45d.Name = "Lbl45d"
        Me.Lbl45d.Size = New System.Drawing.Size(430, 22)
        Me.Lbl45d.TabIndex = 134
        Me.Lbl45d.Text = "Solicitudes Pendientes"
        Me.Lbl45d.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnEnter
        '
        Me.BtnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnEnter.BackgroundImage = My.Resources.Resources.Refresh
        Me.BtnEnter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEnter.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnEnter.Location = New System.Drawing.Point(914, 36)
        Me.BtnEnter.Name = "BtnEnter"
        Me.BtnEnter.Size = New System.Drawing.Size(70, 45)
        Me.BtnEnter.TabIndex = 154
        Me.BtnEnter.UseVisualStyleBackColor = False
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnSalir.BackgroundImage = My.Resources.Resources.HP_X11
        Me.BtnSalir.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(988, 36)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(70, 45)
        Me.BtnSalir.TabIndex = 155
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 36)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.Size = New System.Drawing.Size(430, 45)
        Me.LblTit.TabIndex = 157
        Me.LblTit.Text = "SELECCIONAR SOLICITUDES A ENVIAR"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DG45p
        '
        Me.DG45p.AllowUserToAddRows = False
        Me.DG45p.AllowUserToDeleteRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG45p.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DG45p.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DG45p.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG45p.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DG45p.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG45p.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PI45AgeS, Me.PI45AgeD, Me.PI45Doc, Me.PI45Feh, Me.PI45Itm, Me.PI45Sta, Me.PI45Doc1, Me.BtnEliP, Me.BtnAdd})
        Me.DG45p.Location = New System.Drawing.Point(22, 114)
        Me.DG45p.Name = "DG45p"
        Me.DG45p.ReadOnly = True
        Me.DG45p.RowHeadersWidth = 21
        Me.DG45p.Size = New System.Drawing.Size(430, 520)
        Me.DG45p.TabIndex = 160
        '
        'Lbl45hProd
        '
        Me.Lbl45hProd.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Lbl45hProd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl45hProd.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl45hProd.Location = New System.Drawing.Point(459, 89)
        Me.Lbl45hProd.Name = "Lbl45hProd"
        Me.Lbl45hProd.Size = New System.Drawing.Size(599, 22)
        Me.Lbl45hProd.TabIndex = 161
        Me.Lbl45hProd.Text = "Lista de Productos a Enviar"
        Me.Lbl45hProd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrinGuia
        '
        Me.BtnPrinGuia.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BtnPrinGuia.BackgroundImage = My.Resources.Resources.HP_Printer
        Me.BtnPrinGuia.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrinGuia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrinGuia.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnPrinGuia.Location = New System.Drawing.Point(717, 37)
        Me.BtnPrinGuia.Name = "BtnPrinGuia"
        Me.BtnPrinGuia.Size = New System.Drawing.Size(70, 45)
        Me.BtnPrinGuia.TabIndex = 162
        Me.BtnPrinGuia.UseVisualStyleBackColor = False
        '
        'CBSinGuia
        '
        Me.CBSinGuia.AutoSize = True
        Me.CBSinGuia.Location = New System.Drawing.Point(25, 14)
        Me.CBSinGuia.Name = "CBSinGuia"
        Me.CBSinGuia.Size = New System.Drawing.Size(251, 17)
        Me.CBSinGuia.TabIndex = 163
        Me.CBSinGuia.Text = "Ver solicitudes ENVIADAS sin GUIA de CARGA"
        Me.CBSinGuia.UseVisualStyleBackColor = True
        '
        'Lbl45h
        '
        Me.Lbl45h.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Lbl45h.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl45h.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Lbl45h.Location = New System.Drawing.Point(458, 35)
        Me.Lbl45h.Name = "Lbl45h"
        Me.Lbl45h.Size = New System.Drawing.Size(253, 45)
        Me.Lbl45h.TabIndex = 164
        Me.Lbl45h.Text = "GUIA DE CARGA"
        Me.Lbl45h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBConfirmada
        '
        Me.CBConfirmada.AutoSize = True
        Me.CBConfirmada.Location = New System.Drawing.Point(293, 12)
        Me.CBConfirmada.Name = "CBConfirmada"
        Me.CBConfirmada.Size = New System.Drawing.Size(240, 17)
        Me.CBConfirmada.TabIndex = 165
        Me.CBConfirmada.Text = "Ver solicitudes ENVIADAS y CONFIRMADAS"
        Me.CBConfirmada.UseVisualStyleBackColor = True
        '
        'PI45AgeS
        '
        Me.PI45AgeS.DataPropertyName = "PI45AgeS"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45AgeS.DefaultCellStyle = DataGridViewCellStyle12
        Me.PI45AgeS.HeaderText = "Age"
        Me.PI45AgeS.Name = "PI45AgeS"
        Me.PI45AgeS.ReadOnly = True
        Me.PI45AgeS.ToolTipText = "Agencia que Envia"
        Me.PI45AgeS.Width = 35
        '
        'PI45AgeD
        '
        Me.PI45AgeD.DataPropertyName = "PI45AgeD"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45AgeD.DefaultCellStyle = DataGridViewCellStyle13
        Me.PI45AgeD.HeaderText = "Dst"
        Me.PI45AgeD.Name = "PI45AgeD"
        Me.PI45AgeD.ReadOnly = True
        Me.PI45AgeD.ToolTipText = "Agencia de Destino"
        Me.PI45AgeD.Width = 35
        '
        'PI45Doc
        '
        Me.PI45Doc.DataPropertyName = "PI45Doc"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45Doc.DefaultCellStyle = DataGridViewCellStyle14
        Me.PI45Doc.HeaderText = "Documento"
        Me.PI45Doc.Name = "PI45Doc"
        Me.PI45Doc.ReadOnly = True
        Me.PI45Doc.ToolTipText = "Documento de Solicitud"
        Me.PI45Doc.Width = 70
        '
        'PI45Feh
        '
        Me.PI45Feh.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PI45Feh.DataPropertyName = "PI45Feh"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45Feh.DefaultCellStyle = DataGridViewCellStyle15
        Me.PI45Feh.HeaderText = "Fecha"
        Me.PI45Feh.Name = "PI45Feh"
        Me.PI45Feh.ReadOnly = True
        Me.PI45Feh.ToolTipText = "Fecha de Solicitud"
        '
        'PI45Itm
        '
        Me.PI45Itm.DataPropertyName = "PI45Itm"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45Itm.DefaultCellStyle = DataGridViewCellStyle16
        Me.PI45Itm.HeaderText = "Can."
        Me.PI45Itm.Name = "PI45Itm"
        Me.PI45Itm.ReadOnly = True
        Me.PI45Itm.ToolTipText = "Cantidad de Productos"
        Me.PI45Itm.Width = 30
        '
        'PI45Sta
        '
        Me.PI45Sta.DataPropertyName = "PI45Sta"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45Sta.DefaultCellStyle = DataGridViewCellStyle17
        Me.PI45Sta.HeaderText = "Sit"
        Me.PI45Sta.Name = "PI45Sta"
        Me.PI45Sta.ReadOnly = True
        Me.PI45Sta.ToolTipText = "C:Pendiente, D:Enviado"
        Me.PI45Sta.Width = 25
        '
        'PI45Doc1
        '
        Me.PI45Doc1.DataPropertyName = "PI45Doc1"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PI45Doc1.DefaultCellStyle = DataGridViewCellStyle18
        Me.PI45Doc1.HeaderText = "Doc"
        Me.PI45Doc1.Name = "PI45Doc1"
        Me.PI45Doc1.ReadOnly = True
        Me.PI45Doc1.ToolTipText = "Asociado"
        Me.PI45Doc1.Width = 25
        '
        'BtnEliP
        '
        Me.BtnEliP.HeaderText = ""
        Me.BtnEliP.Name = "BtnEliP"
        Me.BtnEliP.ReadOnly = True
        Me.BtnEliP.Text = "Eli"
        Me.BtnEliP.ToolTipText = "Quitar Solicitud de la Lista"
        Me.BtnEliP.UseColumnTextForButtonValue = True
        Me.BtnEliP.Width = 36
        '
        'BtnAdd
        '
        Me.BtnAdd.DataPropertyName = "BtnAdd"
        Me.BtnAdd.HeaderText = ""
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.ReadOnly = True
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.ToolTipText = "Agregar Mercancia"
        Me.BtnAdd.UseColumnTextForButtonValue = True
        Me.BtnAdd.Width = 36
        '
        'In4601e
        '
        Me.AcceptButton = Me.BtnEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(1084, 661)
        Me.Controls.Add(Me.CBConfirmada)
        Me.Controls.Add(Me.Lbl45h)
        Me.Controls.Add(Me.CBSinGuia)
        Me.Controls.Add(Me.BtnPrinGuia)
        Me.Controls.Add(Me.Lbl45hProd)
        Me.Controls.Add(Me.Lbl45d)
        Me.Controls.Add(Me.DG45p)
        Me.Controls.Add(Me.BtnDifinitivo)
        Me.Controls.Add(Me.DG45i)
        Me.Controls.Add(Me.BtnEnter)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblTit)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "In4601e"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In4601e"
        CType(Me.DG45i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG45p, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DG45i As DataGridView
    Friend WithEvents BtnDifinitivo As Button
    Friend WithEvents Lbl45d As Label
    Friend WithEvents BtnEnter As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblTit As Label
    Friend WithEvents DG45p As DataGridView
    Friend WithEvents Lbl45hProd As Label
    Friend WithEvents BtnPrinGuia As Button
    Friend WithEvents CBSinGuia As CheckBox
    Friend WithEvents Lbl45h As Label
    Friend WithEvents I45AgeD As DataGridViewTextBoxColumn
    Friend WithEvents I45Tip As DataGridViewTextBoxColumn
    Friend WithEvents I45Cod As DataGridViewTextBoxColumn
    Friend WithEvents I45Prv As DataGridViewTextBoxColumn
    Friend WithEvents I21Fab As DataGridViewTextBoxColumn
    Friend WithEvents I21Nam As DataGridViewTextBoxColumn
    Friend WithEvents I45Can As DataGridViewTextBoxColumn
    Friend WithEvents I22Ex1 As DataGridViewTextBoxColumn
    Friend WithEvents I45DocD As DataGridViewTextBoxColumn
    Friend WithEvents CBConfirmada As CheckBox
    Friend WithEvents PI45AgeS As DataGridViewTextBoxColumn
    Friend WithEvents PI45AgeD As DataGridViewTextBoxColumn
    Friend WithEvents PI45Doc As DataGridViewTextBoxColumn
    Friend WithEvents PI45Feh As DataGridViewTextBoxColumn
    Friend WithEvents PI45Itm As DataGridViewTextBoxColumn
    Friend WithEvents PI45Sta As DataGridViewTextBoxColumn
    Friend WithEvents PI45Doc1 As DataGridViewTextBoxColumn
    Friend WithEvents BtnEliP As DataGridViewButtonColumn
    Friend WithEvents BtnAdd As DataGridViewButtonColumn
End Class
