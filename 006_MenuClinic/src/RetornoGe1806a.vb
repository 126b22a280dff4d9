''' <summary>
''' Holds two groups of public integer and text fields, with no behavior of its own.
''' </summary>
Public Class RetornoGe1806a

    Public G181Ct1 As Integer
    Public G181Ct2 As Integer
    Public G181Tex As String

    Public G182Ct3 As Integer
    Public G182Tex As String

End Class
