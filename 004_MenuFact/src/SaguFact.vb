Module SaguFact

  ''' <summary>
  ''' Must be set before NU5406a opens, because that form uses it without a check.
  ''' </summary>
  Public SegSagu As MenuSegu.SaguSys = Nothing    'Para validacion de seguridad, Direcoorios, Niveles, etc
  Public Conex As HsUtil.SaguConex = Nothing      'Para Datos de Conexion a Bases de Datos
  Public FacDTMem As SaguDt = Nothing             'Para Enlace a Base de Datos

End Module
