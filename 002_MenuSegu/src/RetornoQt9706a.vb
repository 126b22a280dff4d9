''' <summary>
''' Carries a system code back to its caller in the field U97Sys.
''' </summary>
Public Class RetornoQt9706a
    Public U97Sys As String
End Class
