''' <summary>
''' Plain data holder with only public fields and no logic; integers start at zero and strings at
''' Nothing until a caller sets them.
''' </summary>
Public Class RetornoCh0306a
    Public C03CIA As Integer
    Public C03Ct1 As Integer
    Public C03Ct2 As Integer
    Public C03Ct3 As Integer
    Public C03Ct4 As Integer
    Public C03Ct5 As Integer
    Public C03Ct6 As Integer
    Public C03Ct7 As Integer
    Public C03Nom As String
    Public C03CtaL As String
    Public C03CtaE As String
    Public C03Flg As Integer
    Public C03Top As String
End Class
