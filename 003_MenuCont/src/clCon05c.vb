' Reads, writes and searches cost-center rows of the Con05CDC table and their group titles in
' Con05TIT, and exposes each column as a public field. LeeReg and LeeReg_Tit fill Dt05c and Dt05t
' from the database and load the first row into the fields. UbicaTitInDt, UbicaCdCInDt and
' Ubicar_CdC_en_DT then search those cached tables in memory, and CrearDataView copies a filtered
' subset into Dw05c. GrabaReg, Modificar and EliminaReg take the key from the fields (company,
' code and four level numbers) and pass text built in shared private strings to Conex. Callers set
' the fields, call a method, then read Existe, IOerror, HayError or TxtError.
Imports LanmedexComun

Public Class clCon05c

   ''' <summary>
   ''' These five strings are scratch space shared by every method; each method reassigns the ones
   ''' it passes to Conex, so ModificarComun relies on the values its caller left behind.
   ''' </summary>
   Private strTabla, strCampos, strValores As String
   Private strFiltro, strOrden As String
   ''' <summary>
   ''' Dt05t holds the titles read by LeeReg_Tit. Dt05c holds the cost centers read by LeeReg and is
   ''' the cache the in-memory searches use. Dw05c is the subset built by CrearDataView.
   ''' </summary>
   Public Dt05t As DataTable = Nothing
   Public Dt05c As DataTable = Nothing
   Public Dw05c As DataTable = Nothing
   Private dr As DataRow()

   Public Existe As Boolean = False
   Public IOerror As Boolean = False
   Public HayError As Boolean = False
   Public TxtError As String = ""

   Public C05CiaT As Integer = 0
   Public C05CdCT As String = " "
   ''' <summary>
   ''' These captions keep their defaults until a title row is loaded by CargarRegistro_Tit.
   ''' </summary>
   Public C05Nv1T As String = "N1"
   Public C05Nv2T As String = "N2"
   Public C05Nv3T As String = "N3"
   Public C05Nv4T As String = "N4"
   Public C05NomT As String = " "
   Public C05FehT As String = " "
   '
   Public C05Cia As Integer = 0
   Public C05CdC As String = ""
   ''' <summary>
   ''' A level of 0 means "not set": reads and deletes drop it from the filter, PonNivel stops
   ''' counting at it, and Arma_CdC_E appends nothing for it.
   ''' </summary>
   Public C05Nv1 As Integer = 0
   Public C05Nv2 As Integer = 0
   Public C05Nv3 As Integer = 0
   Public C05Nv4 As Integer = 0
   '
   Public C05Flg As Integer = 0
   Public C05Top As String = ""
   Public C05Nom As String = ""
   Public C05Feh As String = ""
   Public C05CdCE As String = ""
   Public C05CdCw As String = " "
   Public C05Nv1w As Integer = 0
   Public C05Nom1 As String = " "
   Public C05Nom2 As String = " "
   Public C05Nom3 As String = " "

   Dim wFilt As String
   Dim wRow As DataRow()

   ''' <summary>
   ''' The trailing space lets an alias be appended directly, so tCon05t &amp; "b" yields "Con05TIT
   ''' b".
   ''' </summary>
   Dim tCon05t As String = "Con05TIT "
   Dim tCon05c As String = "Con05CDC "
   Public Sub New()
      ' With engine 3 both table names are prefixed by the trimmed P01LConD value and a dot.
      If SaguComun.Conex.parCualMotor = 3 Then
         tCon05t = SegSagu.Wp01a.P01LConD.Trim & "." & tCon05t
         tCon05c = SegSagu.Wp01a.P01LConD.Trim & "." & tCon05c
      End If
      strTabla = ""
      strCampos = "*"
      strFiltro = "*"

   End Sub


   ''' <summary>
   ''' Reads every title of company pCia into Dt05t and loads the first one, in C05CdCT order, into
   ''' the title fields; C05Cia is set as well.
   ''' </summary>
   Public Sub LeeReg_Tit(pCia As Integer)
      Me.Existe = False
      Me.C05Cia = pCia
      strTabla = tCon05t
      strCampos = "*"
      strFiltro = "C05CIAT = " & pCia
      strOrden = "Order by C05CiaT, C05CdCT"
      Dt05t = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
      If Dt05t.Rows.Count > 0 Then
         Me.Existe = True
         CargarRegistro_Tit(Dt05t.Rows(0))
      End If
   End Sub

   Public Sub LeeReg()
      Dim iox As DataRow

      Me.Existe = False

      ' The left join keeps cost centers that have no matching title; for those rows C05NOMT comes
      ' back null, and CargarRegistro replaces it.
      strTabla = tCon05c + " a left Join " & tCon05t & "b  on b.C05CIAT = a.C05CIA AND b.C05CDCT = a.C05CDC"
      strCampos = "a.*, trim(C05NOMT) as C05NOMT "
      ' Only the company is required. An empty code and zero levels widen the match, so code "A"
      ' with Nv1=5 and Nv2=0 returns every row of A under level 5.
      strFiltro = "C05CIA=" & Me.C05Cia
      If Me.C05CdC.Length > 0 Then
         strFiltro += " and C05CDC = '" & Replace(Me.C05CdC, "'", "''") & "' "
      End If
      If Me.C05Nv1 > 0 Then
         strFiltro += " and C05NV1 = " & Me.C05Nv1
      End If
      If Me.C05Nv2 > 0 Then
         strFiltro += " and C05NV2 = " & Me.C05Nv2
      End If
      If Me.C05Nv3 > 0 Then
         strFiltro += " and C05NV3 = " & Me.C05Nv3
      End If
      If Me.C05Nv4 > 0 Then
         strFiltro += " and C05NV4 = " & Me.C05Nv4
      End If
      strOrden = "Order by C05Cia, C05CdC, C05Nv1, C05Nv2, C05Nv3, C05Nv4"
      Dt05c = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
      If Dt05c.Rows.Count > 0 Then
         Existe = True
         iox = Dt05c.Rows(0)
         CargarRegistro(iox)
      End If
   End Sub

   ''' <summary>
   ''' Fills the caller's table and leaves Dt05c and Existe untouched. The filter keeps rows with a
   ''' first level and no third level, which are levels 1 and 2 in PonNivel's count, and adds a
   ''' constant C05Uso column of 'A'.
   ''' </summary>
   Public Sub Lee_Edo_Res(pCia As Integer, ByRef pDt As DataTable)
      ' Lee solo Totales de centro de costos de Resultados
      strTabla = tCon05c + " a "
      strCampos = "a.*, 'A' as C05Uso"
      strFiltro = "C05CIA = " & pCia & " and C05NV1 > 00 and C05Nv3 = 00"
      strOrden = "Order by C05Cdc DESC, C05Nv1"
      pDt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
   End Sub

   ''' <summary>
   ''' Only the company is replaced; any code or nonzero levels already in the fields still narrow
   ''' LeeReg's read.
   ''' </summary>
   Public Sub Lee_Todo()
      Me.C05Cia = ConDTMem.wCon01c.C01Cia
      LeeReg()
   End Sub


   Public Sub CargarRegistro_Tit(ByRef wr As DataRow)
      Me.C05CiaT = wr.Item("C05CIAt")
      Me.C05CdCT = wr.Item("C05CdCt")
      Me.C05Nv1T = wr.Item("C05Nv1t")
      Me.C05Nv2T = wr.Item("C05Nv2t")
      Me.C05Nv3T = wr.Item("C05Nv3t")
      Me.C05Nv4T = wr.Item("C05Nv4t")
      Me.C05NomT = wr.Item("C05NOMt")
      Me.C05FehT = wr.Item("C05FEHt")
   End Sub

   ''' <summary>
   ''' The row must carry the joined C05NOMt column, as rows from LeeReg do.
   ''' </summary>
   Public Sub CargarRegistro(ByRef wr As DataRow)
      Me.C05Cia = wr.Item("C05CIA")
      Me.C05CdC = wr.Item("C05CdC")
      Me.C05Nv1 = wr.Item("C05Nv1")
      Me.C05Nv2 = wr.Item("C05Nv2")
      Me.C05Nv3 = wr.Item("C05Nv3")
      Me.C05Nv4 = wr.Item("C05Nv4")
      '
      Me.C05Flg = wr.Item("C05Flg")
      Me.C05Top = wr.Item("C05Top")
      Me.C05Nom = wr.Item("C05NOM")
      Me.C05Feh = wr.Item("C05FEH")
      '
      Me.C05CdCE = wr.Item("C05CdCE")
      Me.C05CdCw = wr.Item("C05CdCw")
      Me.C05Nv1w = wr.Item("C05Nv1w")
      Me.C05Nom1 = wr.Item("C05NOM1")
      Me.C05Nom2 = wr.Item("C05NOM2")
      Me.C05Nom3 = wr.Item("C05NOM3")
      'No NULL resuelve el problema del error de null reference
      If IsDBNull(wr.Item("C05NOMt")) Then
         Me.C05NomT = "Single Titulo"
      Else
         Me.C05NomT = wr.Item("C05NOMt")
      End If

   End Sub

   Public Sub GrabaReg()
      ' These three calls fill C05Flg, C05Feh and C05CdCE, which must be set before the value list
      ' below is built.
      PonNivel()
      PonAuditoria()
      Arma_CdC_E()
      strTabla = tCon05c
      strCampos = "(C05CIA, C05CdC, C05Nv1, C05Nv2, C05Nv3, C05Nv4, C05Flg, " _
                 & "C05Top, C05NOM, C05FEH, C05CdCE, C05CdCw, C05Nv1w, C05NOM1, C05NOM2, C05NOM3 )"
      ' The sixteen values follow the order of the column list and are separated by ';'; single
      ' quotes in text values are doubled.
      strValores = "(" & Me.C05Cia & "; '" & Replace(Me.C05CdC, "'", "''") & "'; " & Me.C05Nv1 & "; " & Me.C05Nv2 & "; " & Me.C05Nv3 & "; " & Me.C05Nv4 & "; " & Me.C05Flg & "; " _
                 & "'" & Replace(Me.C05Top, "'", "''") & "'; '" & Replace(Me.C05Nom, "'", "''") & "'; '" & Replace(Me.C05Feh, "'", "''") & "'; '" & Replace(Me.C05CdCE, "'", "''") & "'; '" & Replace(Me.C05CdCw, "'", "''") & "'; " & Me.C05Nv1w & "; " _
                 & "'" & Replace(Me.C05Nom1, "'", "''") & "'; '" & Replace(Me.C05Nom2, "'", "''") & "'; '" & Replace(Me.C05Nom3, "'", "''") & "')"
      ' Outside quoted text commas become periods before the ';' separators become commas, so a
      ' text such as "Ventas, Norte" is stored as typed.
      strValores = Separadores(strValores)

      IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
   End Sub

   Public Sub Modificar()
      ' El resto de los datos son Fijos
      PonNivel()
      PonAuditoria()
      strTabla = tCon05c
      strValores = "C05Flg = " & Me.C05Flg & "; C05Top = '" & Replace(Me.C05Top, "'", "''") & "'; " _
                 & "C05Nom = '" & Replace(Me.C05Nom, "'", "''") & "'; C05Feh = '" & Replace(Me.C05Feh, "'", "''") & "'; " _
                 & "C05CdCE = '" & Replace(Me.C05CdCE, "'", "''") & "'; C05CdCw = '" & Replace(Me.C05CdCw, "'", "''") & "'; C05Nv1w = " & Me.C05Nv1w & "; " _
                 & "C05Nom1 = '" & Replace(Me.C05Nom1, "'", "''") & "'; C05Nom2 = '" & Replace(Me.C05Nom2, "'", "''") & "'; C05Nom3 = '" & Replace(Me.C05Nom3, "'", "''") & "'"
      ' Unlike LeeReg and EliminaReg, this filter matches every level exactly, zeros included.
      strFiltro = "C05Cia = " & Me.C05Cia & " and C05CdC = '" & Replace(Me.C05CdC, "'", "''") & "' and C05Nv1 = " & Me.C05Nv1 _
               & " and C05Nv2 = " & Me.C05Nv2 & " and C05Nv3 = " & Me.C05Nv3 & " and C05Nv4 = " & Me.C05Nv4
      IOerror = ModificarComun()
   End Sub

   ''' <summary>
   ''' Uses whatever strTabla, strValores and strFiltro were last set, and returns the negation of
   ''' UpdaDatos' result.
   ''' </summary>
   Public Function ModificarComun() As Boolean
      strValores = Separadores(strValores)
      Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
   End Function

   Public Sub EliminaReg()
      strTabla = tCon05c
      strFiltro = "C05CIA = " & Me.C05Cia & " and C05CdC = '" & Replace(Me.C05CdC, "'", "''") & "'"
      ' Zero levels are left out, so Nv1=5 with deeper levels of 0 deletes the level-5 row and
      ' every row beneath it for that code.
      If Me.C05Nv1 > 0 Then
         strFiltro += " and C05Nv1 = " & Me.C05Nv1
      End If
      If Me.C05Nv2 > 0 Then
         strFiltro += " and C05Nv2 = " & Me.C05Nv2
      End If
      If Me.C05Nv3 > 0 Then
         strFiltro += " and C05Nv3 = " & Me.C05Nv3
      End If
      If Me.C05Nv4 > 0 Then
         strFiltro += " and C05Nv4 = " & Me.C05Nv4
      End If
      IOerror = Conex.DeltDatos(strTabla, strFiltro)
   End Sub
   ''' <summary>
   ''' Searches the Dt05t already filled by LeeReg_Tit without reading the database. The error flags
   ''' start set and are cleared only on a match. The code is trimmed and uppercased, so " ab "
   ''' looks for "AB".
   ''' </summary>
   Public Sub UbicaTitInDt(pCdC As String)
      TxtError = "No Existe el Grupo de Centro de Costo: " & pCdC
      HayError = True
      Existe = False
      Me.C05CiaT = ConDTMem.wCon01c.C01Cia
      Me.C05CdCT = pCdC.Trim.ToUpper
      wFilt = "C05CiaT=" & C05CiaT _
            & " and C05CdCT = '" & Me.C05CdCT & "'"
      wRow = Dt05t.Select(wFilt)
      If wRow.Count > 0 Then
         TxtError = ""
         HayError = False
         Me.Existe = True
         CargarRegistro_Tit(wRow(0))
      End If
   End Sub

   ''' <summary>
   ''' If Dt05c is not loaded, LeeReg reads it using the current fields as filter, so the cache
   ''' holds only what that filter matched. The search then needs an exact match on company, code
   ''' and all four levels, and the result is TxtError, which is empty when the row is found.
   ''' </summary>
   Public Function UbicaCdCInDt()

      If Dt05c Is Nothing Then
         Me.LeeReg()
      End If
      TxtError = ""
      HayError = False
      wFilt = "C05Cia=" & Me.C05Cia _
            & " and C05CdC = '" & Me.C05CdC & "'" _
            & " and C05NV1=" & Me.C05Nv1 _
            & " and C05NV2=" & Me.C05Nv2 _
            & " and C05NV3=" & Me.C05Nv3 _
            & " and C05NV4=" & Me.C05Nv4
      Dt05c.Select(wFilt)
      wRow = Dt05c.Select(wFilt)
      If wRow.Count > 0 Then
         Me.C05Flg = wRow(0).Item("C05FLG")
         Me.C05Top = wRow(0).Item("C05TOP")
         Me.C05Nom = wRow(0).Item("C05NOM")
      Else
         Me.C05Nom = " "
         TxtError = "No Existe el Centro de Costo Solicitado"
         HayError = True
      End If
      Return TxtError
   End Function

   ''' <summary>
   ''' Reports through Existe and C05Nom and leaves HayError and TxtError alone; on a miss C05Nom is
   ''' left empty.
   ''' </summary>
   Public Sub Ubicar_CdC_en_DT(pCDC As String, pNv1 As Integer, pNv2 As Integer, pNv3 As Integer, pNv4 As Integer)
      If Dt05c Is Nothing Then
         Me.Lee_Todo()
      End If
      Existe = False
      C05Nom = ""

      wFilt = "C05Cia=" & Me.C05Cia _
            & " and C05CdC = '" & pCDC & "'" _
            & " and C05NV1=" & pNv1 _
            & " and C05NV2=" & pNv2 _
            & " and C05NV3=" & pNv3 _
            & " and C05NV4=" & pNv4
      Dt05c.Select(wFilt)
      wRow = Dt05c.Select(wFilt)
      If wRow.Count > 0 Then
         Me.Existe = True
         Me.C05Flg = wRow(0).Item("C05FLG")
         Me.C05Top = wRow(0).Item("C05TOP")
         Me.C05Nom = wRow(0).Item("C05NOM")
      End If
   End Sub

   ''' <summary>
   ''' An empty filter copies all of Dt05c. A filter that matches nothing gives an empty clone with
   ''' the same columns, because CopyToDataTable throws on an empty row set.
   ''' </summary>
   Public Sub CrearDataView()
      Dim wFil As String = ""
      ArmaFiltrox1(wFil)
      Me.Existe = False
      If wFil.Length < 1 Then
         Dw05c = Dt05c.Copy
      Else
         dr = Dt05c.Select(wFil)
         If dr.Count > 0 Then
            Dw05c = dr.CopyToDataTable()

         Else
            Dw05c = Dt05c.Clone
         End If
      End If
      If Dw05c.Rows.Count > 0 Then
         Me.Existe = True
      End If
   End Sub
   ''' <summary>
   ''' Builds a prefix filter that stops at the first empty part, so code "A" with Nv1=5, Nv2=0 and
   ''' Nv3=7 yields "C05CdC = 'A' and C05Nv1 = 5" and Nv3 is ignored. It also trims C05CdC in the
   ''' fields.
   ''' </summary>
   Private Sub ArmaFiltrox1(ByRef wFil As String)
      wFil = ""
      Me.C05CdC = Me.C05CdC.Trim
      If Me.C05CdC.Length < 1 Then
         Exit Sub
      End If
      wFil = "C05CdC = '" & Me.C05CdC & "'"
      If Me.C05Nv1 = 0 Then
         Exit Sub
      End If
      wFil += " and C05Nv1 = " & Me.C05Nv1
      If Me.C05Nv2 = 0 Then
         Exit Sub
      End If
      wFil += " and C05Nv2 = " & Me.C05Nv2
      If Me.C05Nv3 = 0 Then
         Exit Sub
      End If
      wFil += " and C05Nv3 = " & Me.C05Nv3
      If Me.C05Nv4 = 0 Then
         Exit Sub
      End If
      wFil += " and C05Nv4 = " & Me.C05Nv4

   End Sub

   ''' <summary>
   ''' C05Flg becomes the count of leading nonzero levels: Nv1=5, Nv2=3, Nv3=0 gives 2, and Nv1=0
   ''' gives 0 whatever follows.
   ''' </summary>
   Private Sub PonNivel()
      Me.C05Flg = 0
      If Me.C05Nv1 = 0 Then
         Exit Sub
      End If
      Me.C05Flg = 1
      If Me.C05Nv2 = 0 Then
         Exit Sub
      End If
      Me.C05Flg = 2
      If Me.C05Nv3 = 0 Then
         Exit Sub
      End If
      Me.C05Flg = 3
      If Me.C05Nv4 = 0 Then
         Exit Sub
      End If
      Me.C05Flg = 4
   End Sub
   ''' <summary>
   ''' The code is padded to two characters and followed by "-" and the first level. Only when Nv2
   ''' is nonzero are "." and levels 2 to 4 added as two-digit pieces, so code "A" with levels 5, 3,
   ''' 0, 0 becomes "A -05.03".
   ''' </summary>
   Private Sub Arma_CdC_E()
      Dim wNv2 As String = " "
      Me.C05CdCE = Me.C05CdC.Trim

      If Me.C05CdCE.Length < 2 Then
         Me.C05CdCE += " "
      End If
      Me.C05CdCE += "-"

      Arma_CdC_Er(Me.C05Nv1, wNv2)
      If Me.C05Nv2 = 0 Then
         Exit Sub
      End If
      Me.C05CdCE += "."
      Arma_CdC_Er(Me.C05Nv2, wNv2)
      Arma_CdC_Er(Me.C05Nv3, wNv2)
      Arma_CdC_Er(Me.C05Nv4, wNv2)

   End Sub
   ''' <summary>
   ''' A zero level appends nothing; otherwise its text is left-padded to two digits, so 5 becomes
   ''' "05" while 123 stays "123". pNva is scratch space reused by each call.
   ''' </summary>
   Private Sub Arma_CdC_Er(ByRef pNvn As Integer, ByRef pNva As String)
      pNva = "  "
      If pNvn = 0 Then
         Exit Sub
      End If
      pNva = pNvn
      If pNva.Length < 2 Then
         pNva = "0" & pNva
      End If
      Me.C05CdCE += pNva

   End Sub

   ''' <summary>
   ''' The stored date is whatever ConDTMem.wCon00a.C00Hoy holds at save time.
   ''' </summary>
   Private Sub PonAuditoria()
      Me.C05Feh = ConDTMem.wCon00a.C00Hoy
   End Sub

End Class
