Module SaguFact

  ''' <summary>
  ''' Must be set before NU5406a opens, because that form uses it without a check.
  ''' </summary>
  Public SegSagu As MenuSegu.LanmedexSys = Nothing    'Para validacion de seguridad, Direcoorios, Niveles, etc
  Public Conex As HsUtil.LanmedexConex = Nothing      'Para Datos de Conexion a Bases de Datos
  Public FacDTMem As SaguDt = Nothing             'Para Enlace a Base de Datos
  ''' <summary>SegLanmedex (LanmedexFact) is the other name of SegSagu: one session.</summary>
  Public Property SegLanmedex As MenuSegu.LanmedexSys
    Get
      Return SegSagu
    End Get
    Set(value As MenuSegu.LanmedexSys)
      SegSagu = value
    End Set
  End Property

End Module
