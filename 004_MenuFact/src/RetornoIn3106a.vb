''' <summary>
''' Internal-movement document picked in In3106a; stays 0 until assigned.
''' </summary>
Public Class RetornoIn3106a
    Public I31IDER As Integer
End Class
