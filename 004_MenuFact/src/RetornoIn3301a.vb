''' <summary>
''' Plain mutable container of five integer fields and one string field, with no logic of its own.
''' </summary>
Public Class RetornoIn3301a
    Public SavCia As Integer
    Public SavAge As Integer
    Public SavDoc As Integer
    Public SavQue As Integer
    Public SavAut As Integer
    Public TxtError As String
End Class
