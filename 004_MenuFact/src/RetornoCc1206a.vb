''' <summary>
''' Holds two public integer fields, C12IdeR and C12IdeR1, with no behavior of its own.
''' </summary>
Public Class RetornoCc1206a
    Public C12IdeR As Integer
    Public C12IdeR1 As Integer
End Class
