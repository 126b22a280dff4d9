Option Explicit On

Module SaguComun

    ''' <summary>
    ''' Used by Nu6106a, so these must be assigned before it opens.
    ''' </summary>
    Public SegSagu As MenuSegu.SaguSys = Nothing
    Public Conex As HsUtil.SaguConex = Nothing   'Instancia Comun de la Clase HsUtil.SaguConex()
    Public ConDTMem As SaguDt = Nothing

End Module
