''' <summary>
''' Plain data holder with four public integer fields and one string field, and no behavior.
''' </summary>
Public Class RetornoIN2206b
    Public I21Tip As Integer
    Public I21COD As Integer
    Public I21PRV As Integer
    Public I21FAB As Integer
    Public I21NAM As String
End Class
