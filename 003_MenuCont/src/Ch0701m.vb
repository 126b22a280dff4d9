''' <summary>
''' Edits the name of one concept (Con07Cpt), opened from Ch0701c with the concept already read.
''' </summary>
Public Class Ch0701m
    Dim wC07 As clCon07 = Nothing
    Dim TxtError As String = ""
    Dim HayError As Boolean

    ''' <summary>
    ''' wC07 refers to the concept passed in, and ModificaReg saves the name set on it.
    ''' </summary>
    Public Sub MantCh0701m(ByRef pC07 As clCon07)
        Me.Text = Me.Text & " Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        wC07 = pC07
        LblC07Cod.Text = wC07.C07Cod
        LblC07Feh.Text = wC07.C07Feh
        TxtC07Nom.Text = wC07.C07Nom.Trim
        Me.ShowDialog()
    End Sub

    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    Private Sub BtnModificar_Click(sender As Object, e As EventArgs) Handles BtnModificar.Click
        HayError = False
        Dim wNom As String = TxtC07Nom.Text
        ' The check below uses wNom as it stands after this call.
        wC07.LargoDeNom(wNom)
        If wNom.Length < 1 Then
            HayError = True
            TxtError = "Coloque la Descripcion del CONCEPTO"
            MostrarError()
            TxtC07Nom.Focus()
            Exit Sub
        End If
        wC07.C07Nom = wNom
        wC07.ModificaReg()
        ' If the write fails the form stays open with the message; on success it closes.
        If wC07.IOerror Then
            HayError = True
            TxtError = "No se pudo MODIFICAR el CONCEPTO: " & wC07.C07Cod
            MostrarError()
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
