' Plain data holder with two public integer fields and one string field, and no behavior.
Imports System
Imports System.Data.SqlClient

public class RetornoCC1106a
    ''' <summary>
    ''' Both integers start at zero and the string at Nothing until a caller assigns them.
    ''' </summary>
    Public C11Age, C11Clt As Integer
    Public C01NAM As String
End Class
