Option Strict Off
Option Explicit On

''' <summary>
''' Print of a sale document of the day (Inv43 header, Inv44 lines). The layout is the sale
''' document report of RptIn4309b (preview, print, PDF, Excel), so both entry points hand the
''' document to it.
''' </summary>
Public Class RpIn4309a

    ''' <summary>
    ''' Entry point from IN4305a.
    ''' </summary>
    Public Sub PrgIn4309a(ByRef pww43 As clInv43)
        Dim wRpt As New RptIn4309b
        wRpt.Imprimir(pww43)
        wRpt.Dispose()
    End Sub

    ''' <summary>
    ''' Entry point from IN4305b. Returns False when the document could not be shown.
    ''' </summary>
    Public Function iniciar(ByRef pww43 As clInv43) As Boolean
        Try
            PrgIn4309a(pww43)
            Return True
        Catch ex As Exception
            MessageBox.Show("Error al imprimir: " & ex.Message, "RpIn4309a", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

End Class
