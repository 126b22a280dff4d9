''' <summary>
''' Plain data holder with five public fields, three Integers and two Strings, and no behavior.
''' </summary>
Public Class RetornoIn2208a
    Public I21Tip As Integer
    Public I21COD As Integer
    Public I21PRV As Integer
    Public I21FAB As String
    Public I21NAM As String

End Class
