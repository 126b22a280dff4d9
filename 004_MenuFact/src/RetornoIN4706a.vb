''' <summary>
''' Quotation picked in IN4706a; unset fields stay 0.
''' </summary>
Public Class RetornoIN4706a
    Public I47Cia As Integer
    Public I47Age As Integer
    Public I47Doc As Integer
    Public I47Clt As Integer
End Class
