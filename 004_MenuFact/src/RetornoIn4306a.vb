''' <summary>
''' Holds seven public Integer fields and no logic, so callers read and set them directly.
''' </summary>
Public Class RetornoIn4306a
    Public I43IdeR As Integer
    Public I43Cia As Integer
    Public I43Age As Integer
    Public I43Doc As Integer
    Public I43Clt As Integer
    Public I43Que As Integer
    Public I43Aut As Integer
End Class
