<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cc1105a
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
        Me.LblTitulo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtC11Fac = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtC11Feh = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtC11Trn = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtC11Doc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtC11Clt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtC11Cus = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtC11Bru = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtC11Iva = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtC11Net = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtC11Mov = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtC11Sal = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtC11UPag = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtC11Tex = New System.Windows.Forms.TextBox()
        Me.DgC12 = New System.Windows.Forms.DataGridView()
        Me.C12Ide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Feh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Trn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.I05Nom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Doc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12Mon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C12User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LblCanReg = New System.Windows.Forms.Label()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        CType(Me.DgC12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblTitulo
        '
        Me.LblTitulo.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Location = New System.Drawing.Point(12, 10)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(836, 44)
        Me.LblTitulo.TabIndex = 0
        Me.LblTitulo.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Factura:"
        '
        'TxtC11Fac
        '
        Me.TxtC11Fac.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Fac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Fac.ReadOnly = True
        Me.TxtC11Fac.Location = New System.Drawing.Point(126, 62)
        Me.TxtC11Fac.Name = "TxtC11Fac"
        Me.TxtC11Fac.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Fac.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(432, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Fecha:"
        '
        'TxtC11Feh
        '
        Me.TxtC11Feh.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Feh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Feh.ReadOnly = True
        Me.TxtC11Feh.Location = New System.Drawing.Point(546, 62)
        Me.TxtC11Feh.Name = "TxtC11Feh"
        Me.TxtC11Feh.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Feh.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Transaccion:"
        '
        'TxtC11Trn
        '
        Me.TxtC11Trn.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Trn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Trn.ReadOnly = True
        Me.TxtC11Trn.Location = New System.Drawing.Point(126, 92)
        Me.TxtC11Trn.Name = "TxtC11Trn"
        Me.TxtC11Trn.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Trn.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(432, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Documento:"
        '
        'TxtC11Doc
        '
        Me.TxtC11Doc.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Doc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Doc.ReadOnly = True
        Me.TxtC11Doc.Location = New System.Drawing.Point(546, 92)
        Me.TxtC11Doc.Name = "TxtC11Doc"
        Me.TxtC11Doc.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Doc.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 24)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Pagador:"
        '
        'TxtC11Clt
        '
        Me.TxtC11Clt.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Clt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Clt.ReadOnly = True
        Me.TxtC11Clt.Location = New System.Drawing.Point(126, 122)
        Me.TxtC11Clt.Name = "TxtC11Clt"
        Me.TxtC11Clt.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Clt.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(432, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Cliente:"
        '
        'TxtC11Cus
        '
        Me.TxtC11Cus.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Cus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Cus.ReadOnly = True
        Me.TxtC11Cus.Location = New System.Drawing.Point(546, 122)
        Me.TxtC11Cus.Name = "TxtC11Cus"
        Me.TxtC11Cus.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Cus.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(12, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 24)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Bruto:"
        '
        'TxtC11Bru
        '
        Me.TxtC11Bru.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Bru.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Bru.ReadOnly = True
        Me.TxtC11Bru.Location = New System.Drawing.Point(126, 152)
        Me.TxtC11Bru.Name = "TxtC11Bru"
        Me.TxtC11Bru.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Bru.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(432, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 24)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Impuesto:"
        '
        'TxtC11Iva
        '
        Me.TxtC11Iva.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Iva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Iva.ReadOnly = True
        Me.TxtC11Iva.Location = New System.Drawing.Point(546, 152)
        Me.TxtC11Iva.Name = "TxtC11Iva"
        Me.TxtC11Iva.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Iva.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Location = New System.Drawing.Point(12, 182)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 24)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Neto:"
        '
        'TxtC11Net
        '
        Me.TxtC11Net.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Net.ReadOnly = True
        Me.TxtC11Net.Location = New System.Drawing.Point(126, 182)
        Me.TxtC11Net.Name = "TxtC11Net"
        Me.TxtC11Net.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Net.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Location = New System.Drawing.Point(432, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 24)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Pagos:"
        '
        'TxtC11Mov
        '
        Me.TxtC11Mov.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Mov.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Mov.ReadOnly = True
        Me.TxtC11Mov.Location = New System.Drawing.Point(546, 182)
        Me.TxtC11Mov.Name = "TxtC11Mov"
        Me.TxtC11Mov.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Mov.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(12, 212)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 24)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Saldo:"
        '
        'TxtC11Sal
        '
        Me.TxtC11Sal.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Sal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Sal.ReadOnly = True
        Me.TxtC11Sal.Location = New System.Drawing.Point(126, 212)
        Me.TxtC11Sal.Name = "TxtC11Sal"
        Me.TxtC11Sal.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11Sal.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(432, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 24)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Ultimo Pago:"
        '
        'TxtC11UPag
        '
        Me.TxtC11UPag.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11UPag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11UPag.ReadOnly = True
        Me.TxtC11UPag.Location = New System.Drawing.Point(546, 212)
        Me.TxtC11UPag.Name = "TxtC11UPag"
        Me.TxtC11UPag.Size = New System.Drawing.Size(290, 24)
        Me.TxtC11UPag.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(12, 242)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 24)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Notas:"
        '
        'TxtC11Tex
        '
        Me.TxtC11Tex.BackColor = System.Drawing.SystemColors.Info
        Me.TxtC11Tex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtC11Tex.Multiline = True
        Me.TxtC11Tex.ReadOnly = True
        Me.TxtC11Tex.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtC11Tex.Location = New System.Drawing.Point(126, 242)
        Me.TxtC11Tex.Name = "TxtC11Tex"
        Me.TxtC11Tex.Size = New System.Drawing.Size(710, 60)
        Me.TxtC11Tex.TabIndex = 26
        '
        'DgC12
        '
        Me.DgC12.AllowUserToAddRows = False
        Me.DgC12.AllowUserToDeleteRows = False
        Me.DgC12.AlternatingRowsDefaultCellStyle.BackColor = System.Drawing.Color.Lavender
        Me.DgC12.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DgC12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgC12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C12Ide, Me.C12Feh, Me.C12Trn, Me.I05Nom, Me.C12Doc, Me.C12Mon, Me.C12User})
        Me.DgC12.ReadOnly = True
        Me.DgC12.RowHeadersVisible = False
        Me.DgC12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DgC12.Location = New System.Drawing.Point(12, 312)
        Me.DgC12.Name = "DgC12"
        Me.DgC12.Size = New System.Drawing.Size(836, 170)
        Me.DgC12.TabIndex = 27
        '
        'C12Ide
        '
        Me.C12Ide.DataPropertyName = "C12Ide"
        Me.C12Ide.HeaderText = "Id"
        Me.C12Ide.Name = "C12Ide"
        Me.C12Ide.Width = 70
        '
        'C12Feh
        '
        Me.C12Feh.DataPropertyName = "C12Feh"
        Me.C12Feh.HeaderText = "Fecha"
        Me.C12Feh.Name = "C12Feh"
        Me.C12Feh.Width = 90
        '
        'C12Trn
        '
        Me.C12Trn.DataPropertyName = "C12Trn"
        Me.C12Trn.HeaderText = "Trn"
        Me.C12Trn.Name = "C12Trn"
        Me.C12Trn.Width = 50
        '
        'I05Nom
        '
        Me.I05Nom.DataPropertyName = "I05Nom"
        Me.I05Nom.HeaderText = "Transaccion"
        Me.I05Nom.Name = "I05Nom"
        Me.I05Nom.Width = 200
        '
        'C12Doc
        '
        Me.C12Doc.DataPropertyName = "C12Doc"
        Me.C12Doc.HeaderText = "Documento"
        Me.C12Doc.Name = "C12Doc"
        Me.C12Doc.Width = 90
        '
        'C12Mon
        '
        Me.C12Mon.DataPropertyName = "C12Mon"
        Me.C12Mon.DefaultCellStyle.Format = "N2"
        Me.C12Mon.HeaderText = "Monto"
        Me.C12Mon.Name = "C12Mon"
        Me.C12Mon.Width = 100
        '
        'C12User
        '
        Me.C12User.DataPropertyName = "C12User"
        Me.C12User.HeaderText = "Usuario"
        Me.C12User.Name = "C12User"
        Me.C12User.Width = 120
        '
        'LblCanReg
        '
        Me.LblCanReg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.LblCanReg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCanReg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblCanReg.Location = New System.Drawing.Point(12, 490)
        Me.LblCanReg.Name = "LblCanReg"
        Me.LblCanReg.Size = New System.Drawing.Size(200, 24)
        Me.LblCanReg.TabIndex = 28
        Me.LblCanReg.Text = ""
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.Location = New System.Drawing.Point(698, 490)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(150, 30)
        Me.BtnSalir.TabIndex = 29
        Me.BtnSalir.Text = "EXIT"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'TxtMsg
        '
        Me.TxtMsg.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TxtMsg.Location = New System.Drawing.Point(12, 532)
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.Size = New System.Drawing.Size(836, 24)
        Me.TxtMsg.TabIndex = 30
        '
        'Cc1105a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(860, 600)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblCanReg)
        Me.Controls.Add(Me.DgC12)
        Me.Controls.Add(Me.TxtC11Tex)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtC11UPag)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TxtC11Sal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtC11Mov)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtC11Net)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TxtC11Iva)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TxtC11Bru)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TxtC11Cus)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtC11Clt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtC11Doc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtC11Trn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtC11Feh)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtC11Fac)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LblTitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Cc1105a"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cc1105a"
        CType(Me.DgC12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Fac As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Feh As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Trn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Doc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Clt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Cus As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Bru As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Iva As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Net As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Mov As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Sal As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtC11UPag As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtC11Tex As System.Windows.Forms.TextBox
    Friend WithEvents DgC12 As System.Windows.Forms.DataGridView
    Friend WithEvents C12Ide As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Feh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Trn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents I05Nom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Doc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12Mon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C12User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LblCanReg As System.Windows.Forms.Label
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
End Class
