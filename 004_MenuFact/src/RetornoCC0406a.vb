''' <summary>
''' Holds three integer values and one string as public fields, without behavior.
''' </summary>
Public Class RetornoCC0406a
    Public C04Cia As Integer
    Public C04Age As Integer
    Public C04COD As Integer
    Public C01NAM As String

End Class
