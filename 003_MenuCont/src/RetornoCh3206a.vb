''' <summary>
''' Groups three public integer fields without methods or validation; each starts at zero.
''' </summary>
Public Class RetornoCh3206a
    Public C32Cia As Integer
    Public C32Bco As Integer
    Public C32Cta As Integer
End Class
