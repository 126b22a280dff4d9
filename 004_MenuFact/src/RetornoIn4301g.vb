''' <summary>
''' Holds six public integer fields and one error text field, with no logic of its own.
''' </summary>
Public Class RetornoIn4301g
    Public I43Cia As Integer
    Public I43Age As Integer
    Public I43Clt As Integer
    Public I43Doc As Integer
    Public I43Que As Integer
    Public I43Aut As Integer
    Public TxtError As String
End Class
