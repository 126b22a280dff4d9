''' <summary>
''' Holds three integer and two string public fields, with no behavior or validation.
''' </summary>
Public Class RetornoIN2106a
    Public I21Tip As Integer
    Public I21Cod As Integer
    Public I21Prv As Integer
    Public I21Fab As String
    Public I21Nam As String
End Class
