Imports System.Net
Imports System.Net.Mail
''' <summary>
''' Sends one plain-text mail through the SMTP server of the parameter file (keys 51-54: from,
''' password, port, host). The message's first line is its subject. With a password the sender
''' signs in over TLS; without one the server takes it as it comes.
''' </summary>
Public Class EMailF1

    Public Sub EMailF1a(ByVal pFrom As String, ByVal pTo As String, ByVal pNombre As String, ByVal pMensaje As String,
                        ByVal pPass As String, ByVal pPort As String, ByVal pHost As String)
        Try
            Using Correo As New MailMessage(New MailAddress(pFrom.Trim, pNombre.Trim), New MailAddress(pTo.Trim))
                Correo.Subject = pMensaje.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault
                Correo.Body = pMensaje
                Using Cliente As New SmtpClient(pHost.Trim, CInt(pPort))
                    If pPass.Trim <> "" Then
                        Cliente.EnableSsl = True
                        Cliente.Credentials = New NetworkCredential(pFrom.Trim, pPass.Trim)
                    End If
                    Cliente.Send(Correo)
                End Using
            End Using
        Catch ex As Exception
            MessageBox.Show("No se pudo enviar el correo a " & pTo & vbCrLf & ex.Message, "Correo",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
