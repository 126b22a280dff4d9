''' <summary>
''' Holds two public Integer fields, which the constructor sets to zero.
''' </summary>
Public Class RetornoIn3206c2

    Public I32IDER As Integer
    Public I32IDER1 As Integer

    Public Sub New()
        I32IDER = 0
        I32IDER1 = 0
    End Sub

End Class
