''' <summary>
''' Holds four public integer fields, each starting at zero; the constructor sets nothing else.
''' </summary>
Public Class RetornoCC1106b
    Public C11Ider As Integer = 0
    Public C11Seq As Integer = 0
    Public C11Que As Integer = 0
    Public C11Fac As Integer = 0

    Sub New()
    End Sub
End Class
