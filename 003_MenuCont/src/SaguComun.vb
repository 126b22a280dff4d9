Option Explicit On

Module SaguComun

    ''' <summary>
    ''' Used by Nu6106a, so these must be assigned before it opens.
    ''' </summary>
    Public SegSagu As MenuSegu.LanmedexSys = Nothing
    Public Conex As HsUtil.LanmedexConex = Nothing   'Instancia Comun de la Clase HsUtil.LanmedexConex()
    Public ConDTMem As LanmedexDt = Nothing

End Module
