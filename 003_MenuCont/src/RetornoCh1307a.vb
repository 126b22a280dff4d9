''' <summary>
''' Holds two public Integer fields as a plain data holder, without any behavior.
''' </summary>
Public Class RetornoCh1307a
    Public C13IdeCpb As Integer
    Public C13IdeMov As Integer
End Class
