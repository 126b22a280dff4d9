''' <summary>
''' Shared across the app; each starts as Nothing until assigned.
''' </summary>
Module SaguComun
   Public SegSagu As MenuSegu.LanmedexSys = Nothing
   Public Conex As HsUtil.LanmedexConex = Nothing
   Public ClinDTMem As SaguDt = Nothing
   Public ConDtMem As MenuCont.LanmedexDt = Nothing
   ''' <summary>The same sign-in object under the name the Lanmedex-style files use.</summary>
   Public Property SegLanmedex As MenuSegu.LanmedexSys
      Get
         Return SegSagu
      End Get
      Set(value As MenuSegu.LanmedexSys)
         SegSagu = value
      End Set
   End Property
End Module
