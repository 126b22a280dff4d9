''' <summary>
''' Plain data holder with four public integer fields and one string field.
''' </summary>
Public Class RetornoCh0606b
    Public C06Ide As Integer
    Public C06Aux As Integer
    Public C06Nom As String
    Public C06Cia As Integer
    Public C06Cod As Integer

End Class
