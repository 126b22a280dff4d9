Option Explicit On

Module SaguComun

    ''' <summary>
    ''' Used by Nu6106a, so these must be assigned before it opens.
    ''' </summary>
    Public SegSagu As MenuSegu.LanmedexSys = Nothing
    Public Conex As HsUtil.LanmedexConex = Nothing   'Instancia Comun de la Clase HsUtil.LanmedexConex()
    Public ConDTMem As LanmedexDt = Nothing

    ''' <summary>
    ''' The separator swap of the write methods, outside quoted text only: "," becomes "." (a
    ''' decimal comma) and then ";" becomes the "," separator. Text inside quotes is kept as typed.
    ''' </summary>
    Public Function Separadores(ByVal pTxt As String) As String
        Dim sb As New System.Text.StringBuilder(pTxt.Length)
        Dim enTexto As Boolean = False
        For Each ch As Char In pTxt
            If ch = "'"c Then enTexto = Not enTexto
            If Not enTexto AndAlso ch = ","c Then
                sb.Append("."c)
            ElseIf Not enTexto AndAlso ch = ";"c Then
                sb.Append(","c)
            Else
                sb.Append(ch)
            End If
        Next
        Return sb.ToString
    End Function

End Module
