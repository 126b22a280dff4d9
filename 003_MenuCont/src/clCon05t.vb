' Maintains the cost-center group titles of the Con05TIT table, each holding four level captions,
' a name and a date taken from ConDTMem.wCon00a.C00Hoy. LeeReg reads the titles of company
' C05CiaT, for one code or for all, into Dt05t and loads the first into the public fields.
' UbicaCdCInDt searches that cached table and reloads it unless it already holds the full list.
' GrabaReg, ModificaReg and EliminaReg write from the fields through Conex, and deleting a title
' also deletes its cost centers in Con05CDC.
Imports LanmedexComun

Public Class clCon05t

   Private strTabla, strCampos, strValores As String
   Private strFiltro, strOrden As String
   Public Dt05t As DataTable = Nothing
   ''' <summary>
   ''' True only when the last LeeReg read all titles of the company because C05CdCT was blank;
   ''' UbicaCdCInDt relies on it to decide whether Dt05t can be searched as it is.
   ''' </summary>
   Private bDt05tTodos As Boolean = False

   Public Existe As Boolean = False
   Public IOerror As Boolean = False
   Public HayError As Boolean = False
   Public TxtError As String = ""

   Public C05CiaT As Integer = 0
   Public C05CdCT As String = " "
   Public C05Nv1T As String = "N1"
   Public C05Nv2T As String = "N2"
   Public C05Nv3T As String = "N3"
   Public C05Nv4T As String = "N4"

   Public C05NomT As String = " "
   Public C05FehT As String = " "

   Dim wFilt As String
   Dim wRow As DataRow()

   Dim tCon05t As String = "Con05TIT "
   Dim tCon05c As String = "Con05CDC "

   Public Sub New()
      ' Unlike clCon05c, this constructor uses the P01LConD prefix untrimmed.
      If SaguComun.Conex.parCualMotor = 3 Then
         tCon05t = SegSagu.Wp01a.P01LConD & "." & tCon05t
         tCon05c = SegSagu.Wp01a.P01LConD & "." & tCon05c
      End If
      strTabla = tCon05t
      strCampos = "*"
      strFiltro = ""
      strOrden = ""

   End Sub


   Public Sub LeeReg()
      Me.Existe = False
      strTabla = tCon05t
      strCampos = "*"
      strFiltro = "C05CIAt = " & Me.C05CiaT
      ' A blank code reads every title of the company; a code such as "VT" narrows the read to
      ' that one group.
      bDt05tTodos = (Me.C05CdCT.Trim.Length = 0)
      If Me.C05CdCT.Trim.Length > 0 Then
         strFiltro += " and C05CdCt = '" & Replace(Me.C05CdCT, "'", "''") & "'"
      End If
      strOrden = "Order By C05CiaT, C05CdCT"
      Dt05t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
      If Dt05t.Rows.Count > 0 Then
         Me.Existe = True
         CargarRegistro(Dt05t.Rows(0))
      End If
   End Sub


   Public Sub CargarRegistro(ByRef wr As DataRow)
      Me.C05CiaT = wr.Item("C05CIAt")
      Me.C05CdCT = wr.Item("C05CdCt")
      Me.C05Nv1T = wr.Item("C05Nv1t")
      Me.C05Nv2T = wr.Item("C05Nv2t")
      Me.C05Nv3T = wr.Item("C05Nv3t")
      Me.C05Nv4T = wr.Item("C05Nv4t")
      Me.C05NomT = wr.Item("C05NOMt")
      Me.C05FehT = wr.Item("C05FEHt")
   End Sub

   Public Sub GrabaReg()
      ' The date is refreshed on every save. The eight values follow the order of the column list
      ' and are separated by ';'.
      Me.C05FehT = ConDTMem.wCon00a.C00Hoy
      strTabla = tCon05t
      strCampos = "(C05CIAt, C05CdCt, C05Nv1t, C05Nv2t, C05Nv3t, C05Nv4t, C05NOMt, C05FEHt)"
      strValores = "(" & Me.C05CiaT & "; " _
                   & "'" & Replace(Me.C05CdCT, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05Nv1T, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05Nv2T, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05Nv3T, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05Nv4T, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05NomT, "'", "''") & "'; " _
                   & "'" & Replace(Me.C05FehT, "'", "''") & "')"
      ' Commas outside the texts become periods before the ';' separators turn into commas.
      strValores = Separadores(strValores)
      IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
   End Sub

   Public Sub ModificaReg()
      Me.C05FehT = ConDTMem.wCon00a.C00Hoy
      strTabla = tCon05t
      ' Company and code form the key and are only matched, so this update never changes them.
      strFiltro = "C05CIAT = " & Me.C05CiaT & " and C05CDCT = '" & Replace(Me.C05CdCT, "'", "''") & "'"
      strValores = "C05NV1T = '" & Replace(Me.C05Nv1T, "'", "''") & "'; " _
                   & "C05NV2T = '" & Replace(Me.C05Nv2T, "'", "''") & "'; " _
                   & "C05NV3T = '" & Replace(Me.C05Nv3T, "'", "''") & "'; " _
                   & "C05NV4T = '" & Replace(Me.C05Nv4T, "'", "''") & "'; " _
                   & "C05NOMT = '" & Replace(Me.C05NomT, "'", "''") & "'; " _
                   & "C05FEHT = '" & Replace(Me.C05FehT, "'", "''") & "'"
      strValores = Separadores(strValores)
      IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
   End Sub

   Public Sub EliminaReg()
      strTabla = tCon05t
      strFiltro = "C05CIAt=" & Me.C05CiaT & " and C05CdCt='" & Replace(Me.C05CdCT, "'", "''") & "'"
      IOerror = Conex.DeltDatos(strTabla, strFiltro)

      ' The detail delete runs only when the title delete left IOerror False. It removes every
      ' cost center of that group, whatever its levels.
      If IOerror = False Then
         'Borro el Detalle del Titulo
         Existe = False
         strTabla = tCon05c
         strFiltro = "C05CIA = " & Me.C05CiaT & " and C05CdC = '" & Replace(Me.C05CdCT, "'", "''") & "'"
         IOerror = Conex.DeltDatos(strTabla, strFiltro)
      End If
   End Sub
   ''' <summary>
   ''' The full list of titles is read once per instance, for the current company. LeeReg's first-row load
   ''' is then overwritten by the search below.
   ''' </summary>
   Public Sub UbicaCdCInDt(pCdC As String)
      ' Si no lee los titulos los lee
      If Dt05t Is Nothing OrElse Not bDt05tTodos Then
         Me.C05CiaT = ConDTMem.wCon01c.C01Cia
         Me.C05CdCT = ""
         LeeReg()
      End If
      TxtError = "No Existe el Grupo de Centro de Costo: " & pCdC
      HayError = True
      Existe = False
      Me.C05CiaT = ConDTMem.wCon01c.C01Cia
      ' The search uses the trimmed, uppercased code, so " vt " finds "VT". The flags start as not
      ' found and are cleared only on a match.
      Me.C05CdCT = pCdC.Trim.ToUpper
      wFilt = "C05CiaT=" & C05CiaT _
            & " and C05CdCT = '" & Replace(Me.C05CdCT, "'", "''") & "'"
      wRow = Dt05t.Select(wFilt)
      If wRow.Count > 0 Then
         TxtError = ""
         HayError = False
         Me.Existe = True
         CargarRegistro(wRow(0))
      End If
   End Sub

End Class
