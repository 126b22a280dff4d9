''' <summary>
''' Plain record of six public integer fields and one string field, with no logic.
''' </summary>
Public Class RetornoCh1606a

    Public C16IdeCpb As Integer
    Public C16Cia As Integer
    Public C16Ejr As Integer
    Public C16Pdo As Integer
    Public C16Tip As Integer
    Public C16Cpb As Integer
    Public C16Feh As String
End Class
