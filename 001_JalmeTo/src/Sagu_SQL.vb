''' <summary>
''' Holds two shared module-wide objects, each Nothing until some code assigns it.
''' </summary>
Friend Module Lanmedex_SQL
    Public Conex As HsUtil.LanmedexConex = Nothing
    Public SegLanmedex As MenuSegu.LanmedexSys = Nothing

End Module
