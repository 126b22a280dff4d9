''' <summary>
''' Salesperson picked in VE0106a; numbers default to 0, the name to Nothing.
''' </summary>
Public Class RetornoVE0106a
    Public V01Cia As Integer
    Public V01Cod As Integer
    Public V01Age As Integer
    Public V01Nom As String
End Class
