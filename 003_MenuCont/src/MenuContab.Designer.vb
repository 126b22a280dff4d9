<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MenuContab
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
        Me.LblTit = New System.Windows.Forms.Label()
        Me.LblCia = New System.Windows.Forms.Label()
        Me.LblPeriodo = New System.Windows.Forms.Label()
        Me.BtnParametros = New System.Windows.Forms.Button()
        Me.BtnBuscar = New System.Windows.Forms.Button()
        Me.BtnProcesos = New System.Windows.Forms.Button()
        Me.BtnInformes = New System.Windows.Forms.Button()
        Me.BtnData = New System.Windows.Forms.Button()
        Me.BtnSalir = New System.Windows.Forms.Button()
        Me.LblSistema = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblTit
        '
        Me.LblTit.BackColor = System.Drawing.Color.Teal
        Me.LblTit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTit.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblTit.Location = New System.Drawing.Point(22, 16)
        Me.LblTit.Name = "LblTit"
        Me.LblTit.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblTit.Size = New System.Drawing.Size(596, 30)
        Me.LblTit.TabIndex = 100
        Me.LblTit.Text = "CONTABILIDAD: Menu Principal"
        Me.LblTit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCia
        '
        Me.LblCia.AutoSize = False
        Me.LblCia.Location = New System.Drawing.Point(22, 54)
        Me.LblCia.Name = "LblCia"
        Me.LblCia.Size = New System.Drawing.Size(596, 20)
        Me.LblCia.TabIndex = 101
        Me.LblCia.Text = ""
        '
        'LblPeriodo
        '
        Me.LblPeriodo.AutoSize = False
        Me.LblPeriodo.Location = New System.Drawing.Point(22, 76)
        Me.LblPeriodo.Name = "LblPeriodo"
        Me.LblPeriodo.Size = New System.Drawing.Size(596, 20)
        Me.LblPeriodo.TabIndex = 102
        Me.LblPeriodo.Text = ""
        '
        'BtnParametros
        '
        Me.BtnParametros.BackColor = System.Drawing.Color.Teal
        Me.BtnParametros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnParametros.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnParametros.Location = New System.Drawing.Point(60, 110)
        Me.BtnParametros.Name = "BtnParametros"
        Me.BtnParametros.Size = New System.Drawing.Size(520, 34)
        Me.BtnParametros.TabIndex = 103
        Me.BtnParametros.Text = "&1. Parametros del Sistema"
        Me.BtnParametros.UseVisualStyleBackColor = False
        Me.BtnParametros.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnParametros.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnBuscar
        '
        Me.BtnBuscar.BackColor = System.Drawing.Color.Teal
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnBuscar.Location = New System.Drawing.Point(60, 152)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(520, 34)
        Me.BtnBuscar.TabIndex = 104
        Me.BtnBuscar.Text = "&2. Buscar o Mostrar datos varios"
        Me.BtnBuscar.UseVisualStyleBackColor = False
        Me.BtnBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnProcesos
        '
        Me.BtnProcesos.BackColor = System.Drawing.Color.Teal
        Me.BtnProcesos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcesos.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnProcesos.Location = New System.Drawing.Point(60, 194)
        Me.BtnProcesos.Name = "BtnProcesos"
        Me.BtnProcesos.Size = New System.Drawing.Size(520, 34)
        Me.BtnProcesos.TabIndex = 105
        Me.BtnProcesos.Text = "&3. Trabajar con Comprobantes"
        Me.BtnProcesos.UseVisualStyleBackColor = False
        Me.BtnProcesos.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnProcesos.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnInformes
        '
        Me.BtnInformes.BackColor = System.Drawing.Color.Teal
        Me.BtnInformes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInformes.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnInformes.Location = New System.Drawing.Point(60, 236)
        Me.BtnInformes.Name = "BtnInformes"
        Me.BtnInformes.Size = New System.Drawing.Size(520, 34)
        Me.BtnInformes.TabIndex = 106
        Me.BtnInformes.Text = "&4. Balances, Informes y Listados"
        Me.BtnInformes.UseVisualStyleBackColor = False
        Me.BtnInformes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnInformes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnData
        '
        Me.BtnData.BackColor = System.Drawing.Color.Teal
        Me.BtnData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnData.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnData.Location = New System.Drawing.Point(60, 278)
        Me.BtnData.Name = "BtnData"
        Me.BtnData.Size = New System.Drawing.Size(520, 34)
        Me.BtnData.TabIndex = 107
        Me.BtnData.Text = "&5. Auditorias y Procesos Especiales"
        Me.BtnData.UseVisualStyleBackColor = False
        Me.BtnData.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnData.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.Color.Teal
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BtnSalir.Location = New System.Drawing.Point(520, 330)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(60, 30)
        Me.BtnSalir.TabIndex = 108
        Me.BtnSalir.Text = "Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'LblSistema
        '
        Me.LblSistema.AutoSize = False
        Me.LblSistema.Location = New System.Drawing.Point(22, 372)
        Me.LblSistema.Name = "LblSistema"
        Me.LblSistema.Size = New System.Drawing.Size(596, 36)
        Me.LblSistema.TabIndex = 109
        Me.LblSistema.Text = ""
        '
        'LblMsg
        '
        Me.LblMsg.BackColor = System.Drawing.Color.Teal
        Me.LblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMsg.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.LblMsg.Location = New System.Drawing.Point(20, 420)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LblMsg.Size = New System.Drawing.Size(600, 22)
        Me.LblMsg.TabIndex = 110
        Me.LblMsg.Text = ""
        Me.LblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuContab
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(640, 470)
        Me.Controls.Add(Me.LblTit)
        Me.Controls.Add(Me.LblCia)
        Me.Controls.Add(Me.LblPeriodo)
        Me.Controls.Add(Me.BtnParametros)
        Me.Controls.Add(Me.BtnBuscar)
        Me.Controls.Add(Me.BtnProcesos)
        Me.Controls.Add(Me.BtnInformes)
        Me.Controls.Add(Me.BtnData)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.LblSistema)
        Me.Controls.Add(Me.LblMsg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 100)
        Me.Name = "MenuContab"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MenuContab - Contabilidad "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblTit As Label
    Friend WithEvents LblCia As Label
    Friend WithEvents LblPeriodo As Label
    Friend WithEvents BtnParametros As Button
    Friend WithEvents BtnBuscar As Button
    Friend WithEvents BtnProcesos As Button
    Friend WithEvents BtnInformes As Button
    Friend WithEvents BtnData As Button
    Friend WithEvents BtnSalir As Button
    Friend WithEvents LblSistema As Label
    Friend WithEvents LblMsg As Label
End Class
