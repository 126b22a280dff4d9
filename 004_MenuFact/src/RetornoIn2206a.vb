''' <summary>
''' Holds three integer and two string public fields, with no validation or behavior.
''' </summary>
Public Class RetornoIn2206a
    Public I21Tip As Integer
    Public I21COD As Integer
    Public I21PRV As Integer
    Public I21FAB As String
    Public I21NAM As String
End Class
