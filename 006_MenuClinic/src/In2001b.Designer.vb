<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class In2001b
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtI20Prd = New System.Windows.Forms.TextBox()
        Me.TxtI20Nam = New System.Windows.Forms.TextBox()
        Me.TxtI20Cla = New System.Windows.Forms.TextBox()
        Me.TxtI20Pvp = New System.Windows.Forms.TextBox()
        Me.TxtI20Cia = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtMsg = New System.Windows.Forms.TextBox()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.ComboI20Cla = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 33)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "PRODUCTS and SERVICES"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(55, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 25)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "1. Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(55, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 25)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "3. Description"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(55, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 25)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "4. Class"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(55, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 25)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "5. Price"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtI20Prd
        '
        Me.TxtI20Prd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Prd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Prd.Location = New System.Drawing.Point(175, 77)
        Me.TxtI20Prd.MaxLength = 9
        Me.TxtI20Prd.Name = "TxtI20Prd"
        Me.TxtI20Prd.ReadOnly = True
        Me.TxtI20Prd.Size = New System.Drawing.Size(401, 21)
        Me.TxtI20Prd.TabIndex = 99
        Me.TxtI20Prd.TabStop = False
        '
        'TxtI20Nam
        '
        Me.TxtI20Nam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Nam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Nam.Location = New System.Drawing.Point(175, 127)
        Me.TxtI20Nam.MaxLength = 60
        Me.TxtI20Nam.Name = "TxtI20Nam"
        Me.TxtI20Nam.Size = New System.Drawing.Size(401, 21)
        Me.TxtI20Nam.TabIndex = 1
        '
        'TxtI20Cla
        '
        Me.TxtI20Cla.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Cla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cla.Location = New System.Drawing.Point(175, 152)
        Me.TxtI20Cla.MaxLength = 1
        Me.TxtI20Cla.Name = "TxtI20Cla"
        Me.TxtI20Cla.ReadOnly = True
        Me.TxtI20Cla.Size = New System.Drawing.Size(33, 21)
        Me.TxtI20Cla.TabIndex = 2
        Me.TxtI20Cla.TabStop = False
        '
        'TxtI20Pvp
        '
        Me.TxtI20Pvp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Pvp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Pvp.Location = New System.Drawing.Point(175, 177)
        Me.TxtI20Pvp.MaxLength = 12
        Me.TxtI20Pvp.Name = "TxtI20Pvp"
        Me.TxtI20Pvp.Size = New System.Drawing.Size(185, 21)
        Me.TxtI20Pvp.TabIndex = 3
        '
        'TxtI20Cia
        '
        Me.TxtI20Cia.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtI20Cia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtI20Cia.Location = New System.Drawing.Point(175, 102)
        Me.TxtI20Cia.MaxLength = 9
        Me.TxtI20Cia.Name = "TxtI20Cia"
        Me.TxtI20Cia.ReadOnly = True
        Me.TxtI20Cia.Size = New System.Drawing.Size(401, 21)
        Me.TxtI20Cia.TabIndex = 101
        Me.TxtI20Cia.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(55, 100)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 25)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "2. Bussines"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMsg
        '
        Me.TxtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TxtMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMsg.Location = New System.Drawing.Point(55, 204)
        Me.TxtMsg.MaxLength = 60
        Me.TxtMsg.Name = "TxtMsg"
        Me.TxtMsg.ReadOnly = True
        Me.TxtMsg.Size = New System.Drawing.Size(521, 21)
        Me.TxtMsg.TabIndex = 102
        Me.TxtMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnMod
        '
        Me.BtnMod.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnMod.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnMod.BackgroundImage = My.Resources.Resources.Folder_Download_icon
        Me.BtnMod.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMod.Location = New System.Drawing.Point(378, 154)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(96, 44)
        Me.BtnMod.TabIndex = 104
        Me.BtnMod.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BtnExit.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BtnExit.BackgroundImage = My.Resources.Resources.Back
        Me.BtnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Location = New System.Drawing.Point(480, 154)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(96, 44)
        Me.BtnExit.TabIndex = 103
        Me.BtnExit.Text = "Exit - Return"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'ComboI20Cla
        '
        Me.ComboI20Cla.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboI20Cla.FormattingEnabled = True
        Me.ComboI20Cla.Items.AddRange(New Object() {"P: Product", "S: Service", "C: Combo "})
        Me.ComboI20Cla.Location = New System.Drawing.Point(212, 152)
        Me.ComboI20Cla.Name = "ComboI20Cla"
        Me.ComboI20Cla.Size = New System.Drawing.Size(149, 21)
        Me.ComboI20Cla.TabIndex = 2
        '
        'In2001b
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(635, 258)
        Me.Controls.Add(Me.ComboI20Cla)
        Me.Controls.Add(Me.BtnMod)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.TxtMsg)
        Me.Controls.Add(Me.TxtI20Cia)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtI20Pvp)
        Me.Controls.Add(Me.TxtI20Cla)
        Me.Controls.Add(Me.TxtI20Nam)
        Me.Controls.Add(Me.TxtI20Prd)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "In2001b"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "In2001b"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtI20Prd As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Nam As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Cla As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Pvp As System.Windows.Forms.TextBox
    Friend WithEvents TxtI20Cia As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtMsg As System.Windows.Forms.TextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnMod As System.Windows.Forms.Button
    Friend WithEvents ComboI20Cla As System.Windows.Forms.ComboBox
End Class
