''' <summary>
''' Daily internal-movement document picked in In4106a; stays 0 until assigned.
''' </summary>
Public Class RetornoIn4106a
    Public I41IDER As Integer
End Class
