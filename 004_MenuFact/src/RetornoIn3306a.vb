''' <summary>
''' Holds one public integer field, I33IDER, which the constructor sets to zero.
''' </summary>
Public Class RetornoIn3306a
    Sub New()
        I33IDER = 0
    End Sub
    Public I33IDER As Integer
End Class
