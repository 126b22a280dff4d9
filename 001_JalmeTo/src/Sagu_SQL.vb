Friend Module Sagu_SQL
    ''' <summary>
    ''' Both fields start as Nothing; assign them before first use.
    ''' </summary>
    Public Conex As HsUtil.SaguConex = Nothing
    Public SegSagu As MenuSegu.SaguSys = Nothing

End Module
