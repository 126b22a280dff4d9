''' <summary>
''' Result holder of Oc1101a; the form declares it and never fills it.
''' </summary>
Public Class RetornoOc1101a
End Class
