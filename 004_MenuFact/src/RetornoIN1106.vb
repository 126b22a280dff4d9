''' <summary>
''' Line / sub-line picked in IN1106a; numbers default to 0, strings to Nothing.
''' </summary>
Public Class RetornoIN1106
    Public I11Lin As Integer
    Public I11Nam As String
    Public I12Sub As Integer
    Public I12Nam As String
End Class
