Imports LanmedexComun

Public Class Pa0302b
    ''' <summary>
    ''' Record shared with the caller by reference; NuevaClave writes the new key and dates into it
    ''' and then rereads it.
    ''' </summary>
    Private wPar03a As clPar03a = Nothing
    Dim CambioOk As Boolean = False
    Dim TxtError As String
    Dim HayError As Boolean
    Dim FechaCal As Date = Date.Now
    Dim wIBMa As String = ""
    ''' <summary>
    ''' Key as it stood when the form opened, captured before NuevaClave overwrites P03aClave, and
    ''' passed to the IBM dialog as the old password.
    ''' </summary>
    Dim wIBMp As String = ""
    Dim wIBMn As String = ""
    ''' <summary>
    ''' Shows this form modally and returns CambioOk, which becomes True only after NuevaClave
    ''' completes a change; closing the form any other way returns False.
    ''' </summary>
    Public Function PrgPa0302b(ByRef pwPar03a As clPar03a) As Boolean
        wPar03a = pwPar03a
        wIBMp = wPar03a.P03aClave
        Me.ShowDialog()
        Return CambioOk
    End Function

    Private Sub BtnModificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnModificar.Click
        NuevaClave()
    End Sub
    ''' <summary>
    ''' Checks run in order and the first failure sets TxtError and HayError, focuses the offending
    ''' box and shows the message once at the end.
    ''' </summary>
    Private Sub NuevaClave()
        ' Both boxes are trimmed and uppercased before any check, so "  abc " becomes "ABC", fails
        ' the four-character minimum and counts as equal to "abc".
        TxtAClave4.Text = TxtAClave4.Text.Trim.ToUpper
        If TxtAClave4.Text = "" Then
            TxtError = "Debe Colocar el nuevo PASSWORD o CLAVE" & vbNewLine
            HayError = True
            TxtAClave4.Focus()
        Else
            If TxtAClave4.Text.Length < 4 Then
                TxtError = "La CLAVE nueva no puede tener menos de Cuatro(4) Caracteres"
                HayError = True
                TxtAClave4.Focus()
            Else
                TxtAClave5.Text = TxtAClave5.Text.Trim.ToUpper
                If TxtAClave5.Text = "" Then
                    TxtError = "Debe REPETIR el nuevo PASSWORD o CLAVE"
                    HayError = True
                    TxtAClave5.Focus()
                Else
                    If TxtAClave4.Text <> TxtAClave5.Text Then
                        TxtError = "La CLAVE de la pregunta 1 debe ser igual a la clave de la pregunta 2." & vbNewLine & _
                                    "Intentelo de nuevo. "
                        HayError = True
                        TxtAClave4.Focus()
                    Else
                        If TxtAClave4.Text = wPar03a.P03aClave Then
                            TxtError = "La CLAVE NUEVA debe ser diferente a la Clave ANTIGUA " & vbNewLine &
                                        "Intentelo de nuevo. Coloque una clave diferente"
                            HayError = True
                            TxtAClave4.Focus()
                        Else
                            ' On engine 3 the IBM dialog runs first, while wIBMp still holds the
                            ' old key.
                            If parCualMotor = 3 Then  'IBMoS400
                                ChangePasswIBM()
                            End If
                            wPar03a.P03aClave = TxtAClave4.Text  'Actualiza la clave en el Maestro 03a
                            wPar03a.P03aFEHChg = wPar03a.wFechaHoy
                            ' Expiry is wFechaRef plus P03aDias, stored as yyyy-MM-dd text; for
                            ' example, P03aDias = 30 gives the date 30 days after wFechaRef.
                            FechaCal = wPar03a.wFechaRef
                            FechaCal = FechaCal.AddDays(wPar03a.P03aDias)
                            wPar03a.P03aFEHExp = String.Format("{0:yyyy-MM-dd}", FechaCal)
                            wPar03a.UpdateRegTodo()
                            ' Rereading after the write leaves the caller's object holding the
                            ' stored values.
                            wPar03a.LeeReg()    'Lectura para Refresca Modificada

                            CambioOk = True
                            HayError = False
                            TxtError = "Su Clave de Seguridad Se ha Modificado "
                            MessageBox.Show(TxtError, "Cambio Ok", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Me.Close()
                        End If
                    End If
                End If
            End If
        End If
        If HayError Then
            MessageBox.Show(TxtError, "Cambio Errado", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Sends the trimmed user, the key captured on entry and the new key to Pa0302c.
    ''' </summary>
    Private Sub ChangePasswIBM()
        wIBMa = wPar03a.P03aUser.Trim
        wIBMn = TxtAClave4.Text

        Dim Ibm As New Pa0302c
        Ibm.ChgIbmPassw(wIBMa, wIBMp, wIBMn)
    End Sub


End Class
