' Plain data holder exposing six public Integer fields and one String field, with no methods.
Imports MenuCont.Cias
Imports Hs_Util
Public Class RetornoCh1206a
    Public C12IdeCpb As Integer
    Public C12Cia As Integer
    Public C12Ejr As Integer
    Public C12Pdo As Integer
    Public C12Tip As Integer
    Public C12Cpb As Integer
    Public C12Feh As String
End Class
