''' <summary>
''' Holds one public integer field; the empty constructor leaves it at zero.
''' </summary>
Public Class RetornoIn4502c1
	Public I45aClt As Integer
	Public Sub New()
	End Sub
End Class
