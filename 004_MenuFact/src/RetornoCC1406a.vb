''' <summary>
''' Customer picked in CC1406a; unset numbers stay 0 and the name Nothing.
''' </summary>
Public Class RetornoCC1406a
    Public C14Age, C14Clt As Integer
    Public C01NAM As String
End Class
