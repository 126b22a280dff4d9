''' <summary>
''' Result holder of CC0401a; the form declares it and never fills it.
''' </summary>
Public Class RetornoCC0401a
End Class
