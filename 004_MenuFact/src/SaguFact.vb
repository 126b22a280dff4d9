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

  ''' <summary>
  ''' The separator swap of the write methods, outside quoted text only: "," becomes "." (a
  ''' decimal comma) and ";" becomes the "," separator. Text inside quotes is kept as typed.
  ''' </summary>
  Public Function Separadores(ByVal pValores As String) As String
    Dim sb As New System.Text.StringBuilder(pValores.Length)
    Dim enTexto As Boolean = False
    For Each c As Char In pValores
      Dim ch As Char = c
      If ch = "'"c Then
        enTexto = Not enTexto
      ElseIf Not enTexto Then
        If ch = ","c Then
          ch = "."c
        ElseIf ch = ";"c Then
          ch = ","c
        End If
      End If
      sb.Append(ch)
    Next
    Return sb.ToString
  End Function

End Module
