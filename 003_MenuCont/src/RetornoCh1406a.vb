''' <summary>
''' Plain data holder with six public integer fields, one string field, and no behavior.
''' </summary>
Public Class RetornoCh1406a
    Public C14IdeCpb As Integer
    Public C14Cia As Integer
    Public C14Ejr As Integer
    Public C14Pdo As Integer
    Public C14Tip As Integer
    Public C14Cpb As Integer
    Public C14Feh As String
End Class
