''' <summary>
''' Row taken from the person directory (Ge1106a); stays Nothing on the form when no row was taken.
''' </summary>
Public Class RetornoGe1106a
    Public G10Cod As Integer
    Public G11Nam As String
    Public G11Ape As String
    Public G14MailDoma As String
End Class
