''' <summary>
''' Holds one record in nine public fields (six Integer, three String) with no logic; unset integers
''' stay 0 and unset strings Nothing.
''' </summary>
Public Class RetornoCh0506b
    Public C05Cia As Integer
    Public C05CdC As String
    Public C05Nv1 As Integer
    Public C05Nv2 As Integer
    Public C05Nv3 As Integer
    Public C05Nv4 As Integer
    Public C05Flg As Integer
    Public C05Top As String
    Public C05Nom As String
End Class
