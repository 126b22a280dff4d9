''' <summary>
''' Shows a dialog with the user, old password and new password filled in, trimmed, uppercased and
''' read-only, and on the button click changes the password on the IBM i system named by
''' parRutaMotor through cwbx. ChgIbmPassw blocks on ShowDialog and returns CambioOk, which is set
''' only after ChangePassword succeeds. A failure shows the exception text and keeps the dialog open
''' for another try.
''' </summary>
Public Class Pa0302c

    Public CambioOk As Boolean = False

    Public Function ChgIbmPassw(pUser As String, pOldPass As String, pNewPass As String) As Boolean

        TxtParUsuario.Text = pUser.Trim.ToUpper
        TxtParOldPass.Text = pOldPass.Trim.ToUpper
        TxtParNewPass.Text = pNewPass.Trim.ToUpper
        TxtParUsuario.ReadOnly = True
        TxtParOldPass.ReadOnly = True
        TxtParNewPass.ReadOnly = True

        Me.ShowDialog()

        Return CambioOk

    End Function
    Private Sub CambiarClave()
        Dim ibmSys As New cwbx.AS400System
        Try
            Dim RutaMotor As String = LanmedexComun.Conex.parRutaMotor
            ibmSys.Define(RutaMotor)
            ibmSys.UserID = TxtParUsuario.Text
            ibmSys.Password = TxtParOldPass.Text
            ibmSys.Connect(cwbx.cwbcoServiceEnum.cwbcoServiceDataQueues)
            ibmSys.ChangePassword(TxtParUsuario.Text, TxtParOldPass.Text, TxtParNewPass.Text)
            CambioOk = True
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on both success and failure, so each attempt disconnects before the next
            ' click.
            ibmSys.Disconnect(cwbx.cwbcoServiceEnum.cwbcoServiceAll)
        End Try
    End Sub

    Private Sub btnCambiarClave_Click(sender As Object, e As EventArgs) Handles btnCambiarClave.Click
        CambiarClave()
    End Sub
End Class
