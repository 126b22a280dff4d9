''' <summary>
''' Maintains division records on a modal form. MantDiv01 fills the grid, switches to key-entry mode
''' and shows the dialog. Validar runs a two-step cycle. In key mode it checks the division number
''' and looks it up, then unlocks the other fields. It shows Insert for a new number or
''' Modify/Delete for an existing one. The ReadOnly state of the number box and the flags
''' StatusValida, HayError and SiExiste carry the mode between handlers. Each insert, modify or
''' delete ends in Parte_Final, which reloads the grid and returns to key mode.
''' </summary>
Public Class Di0101
    Dim wwd01 As ClDiv01 = Nothing
    Dim PrgTitulo As String = " DI0101 - Mantenimiento División Para Facturas "
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    Dim StatusValida As Boolean = False
    Dim SiExiste As Boolean = False
    Dim QueItem As Int32 = 0
    Public Sub MantDiv01()
        Me.Text = Me.Name + ", Usuario: " + SaguFact.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        Cargar_Dg()
        MeteClave()
        Limpia_Datos()
        ShowDialog()
    End Sub
    Private Sub Cargar_Dg()
        ' A new ClDiv01 is created on every call, so after Parte_Final the grid is bound to the
        ' fresh object's Dt01 and earlier field values are gone.
        wwd01 = New ClDiv01(Nothing)
        wwd01.LeeDiv01()
        ' With column generation off, only the columns already defined on the grid are shown.
        DgD01.AutoGenerateColumns = False
        DgD01.DataSource = wwd01.Dt01
    End Sub
    Private Sub Valida_Todo()
        ' Existe is cleared first, so the found/not-found branch in Valida_DIV depends only on
        ' this lookup.
        wwd01.Existe = False
        HayError = False
        If HayError = False Then Valida_DIV()
        Mostrar_Error()
    End Sub
    Private Sub Mostrar_Error()
        If TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtError = ""
        End If
    End Sub
    Private Sub MeteClave()
        TxtD01NRO.ReadOnly = False
        TxtD01NAM.ReadOnly = True
        TxtD01St1.ReadOnly = True
        TxtD01St2.ReadOnly = True
        BtnModificar.Visible = False
        BtnEliminar.Visible = False
        BtnInsertar.Visible = False
        ' StatusValida set to True tells the next Validar click to validate the key rather than
        ' the remaining fields.
        StatusValida = True
        TxtD01NRO.Focus()
    End Sub
    Private Sub Mete_Valores()
        TxtD01NRO.ReadOnly = True
        TxtD01NAM.ReadOnly = False
        TxtD01St1.ReadOnly = False
        TxtD01St2.ReadOnly = False
        ' Both button groups were hidden by MeteClave, so only the group matching the lookup
        ' result becomes visible.
        If SiExiste = False Then
            BtnInsertar.Visible = True
        Else
            BtnModificar.Visible = True
            BtnEliminar.Visible = True
        End If
        StatusValida = False
        TxtD01NAM.Focus()
    End Sub
    Private Sub Valida_Resto()
        HayError = False
        If HayError = False Then Valida_NAM()
    End Sub
    Private Sub Valida_DIV()
        ' Values are cleared first, so non-numeric text leaves D01Nro at 0 and is rejected. For
        ' example "abc" and "0" both give the code error.
        wwd01.D01Nro = 0 : wwd01.D01Nam = "" : wwd01.D01St1 = "" : wwd01.D01St2 = ""
        If IsNumeric(TxtD01NRO.Text) Then wwd01.D01Nro = CInt(TxtD01NRO.Text)
        If wwd01.D01Nro = 0 Then
            TxtError = " Debe Colocar el Código de la  División "
            HayError = True
            TxtD01NRO.Focus()
            Exit Sub
        End If
        wwd01.Dame_Div(wwd01.D01Nro, TxtD01NAM.Text)
        If wwd01.Existe = False Then
            SiExiste = False
            Limpia_Datos()
        Else
            SiExiste = True
            ' On a match, the first lookup row is loaded into wwd01 and copied to the text boxes.
            wwd01.CargarRegistro_1(wwd01.wr(0))
            Mostrar_Datos()
        End If
    End Sub
    Private Sub Valida_NAM()
        TxtD01NAM.Text = TxtD01NAM.Text.Trim
        If TxtD01NAM.Text = "" Then
            TxtError = "Debe Escribir la Descripcion de la Division " : HayError = True : TxtD01NAM.Focus()
            Exit Sub
        End If
        ' Empty status fields are stored as a single space, never as an empty string.
        If TxtD01St1.Text.Length < 1 Then TxtD01St1.Text = " "
        If TxtD01St2.Text.Length < 1 Then TxtD01St2.Text = " "
        wwd01.D01Nam = TxtD01NAM.Text.Trim
        wwd01.D01St1 = TxtD01St1.Text
        wwd01.D01St2 = TxtD01St2.Text
    End Sub
    Private Sub Mostrar_Datos()
        TxtD01NRO.Text = wwd01.D01Nro
        TxtD01NAM.Text = wwd01.D01Nam
        TxtD01St1.Text = wwd01.D01St1
        TxtD01St2.Text = wwd01.D01St2
    End Sub
    Private Sub Limpia_Datos()
        TxtD01NAM.Text = ""
        TxtD01St1.Text = ""
        TxtD01St2.Text = ""
    End Sub
    Private Sub BtnInsertar_Click(sender As Object, e As EventArgs) Handles BtnInsertar.Click
        Valida_Resto()
        If HayError = False Then
            wwd01.GrabaReg()
            Parte_Final()
        End If
    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        Valida_Resto()
        If HayError = False Then
            wwd01.ModificarReg()
            Parte_Final()
        End If
    End Sub
    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        ' The confirmation text is built in TxtError and cleared straight after, so Mostrar_Error
        ' never shows it later.
        TxtError = "Esta seguro que quiere Eliminar la Division: " + wwd01.D01Nro.ToString + " ? "
        Dim rpta As DialogResult
        rpta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If rpta = DialogResult.No Then Exit Sub
        wwd01.EliminaReg()
        Parte_Final()
    End Sub
    Private Sub Parte_Final()
        TxtError = "" : TxtD01NRO.Text = "" : Limpia_Datos()
        Cargar_Dg() : MeteClave()
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtD01NRO.KeyPress
        Dim tecla As Char = e.KeyChar
        ' Only digits and Backspace are accepted from the keyboard. Other text reaching the box is
        ' still caught by the IsNumeric check in Valida_DIV.
        If (tecla >= "0"c AndAlso tecla <= "9"c) Or tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub BtnValidar_Click(sender As Object, e As EventArgs) Handles BtnValidar.Click
        HayError = False
        ' A read-only number box means the form is in field-entry mode, so Validar acts as a
        ' cancel and returns to key entry.
        If TxtD01NRO.ReadOnly = True Then Parte_Final() : Exit Sub
        If StatusValida = True Then
            If HayError = False Then Valida_Todo()
            If HayError = False Then Mete_Valores()
        Else
            StatusValida = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
