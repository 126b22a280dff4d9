''' <summary>
''' Plain data container with two groups of public fields and no behavior.
''' </summary>
Public Class RetornoIN1008a
    Public I10CTIP As Integer
    Public I10COMM As Integer
    Public I10CNAM As String

    Public I11LIN As Integer
    Public I11NAM As String
End Class
