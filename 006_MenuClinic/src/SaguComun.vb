''' <summary>
''' Shared across the app; each starts as Nothing until assigned.
''' </summary>
Module SaguComun
   Public SegSagu As MenuSegu.SaguSys = Nothing
   Public Conex As HsUtil.SaguConex = Nothing
   Public ClinDTMem As SaguDt = Nothing
   Public ConDtMem As MenuCont.SaguDt = Nothing
End Module
