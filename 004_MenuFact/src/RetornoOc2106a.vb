''' <summary>
''' Product picked in Oc2106a; numbers default to 0, the factory code to Nothing.
''' </summary>
Public Class RetornoOc2106a
    Public O21Tip As Integer
    Public O21Cod As Integer
    Public O21Prv As Integer
    Public O21Fab As String
End Class
