''' <summary>
''' Plain data holder with four integer and two decimal public fields, no behavior.
''' </summary>
Public Class RetornoIn2901m
    Public I29Cia As Integer
    Public I29Tip As Integer
    Public I29Cod As Integer
    Public I29Prv As Integer
    Public I29Cos As Decimal
    Public I29Cus As Decimal
End Class
