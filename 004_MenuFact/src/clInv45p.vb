' Keeps one row of the tInv45p table in public fields and reads, updates and deletes rows in it
' and in related tables through Conex. CargarRegistro fills the fields from a DataRow that comes
' from LeeReg, Ubicar_En_Dt or Pedido_Enviado. The last result set stays in Dt45p, and
' Ubicar_En_Dt searches it in memory before going back to the database. The update methods build
' SQL from the current field values, so callers load a row, or set I45Cia, I45Age and I45Doc,
' before calling Confirmar_Documento or Modificar_Status. Every write stores Conex's result in
' IOerror.
Option Strict Off
Option Explicit On

Imports LanmedexFact

Public Class clInv45p
    '-----------------------------------------
    '-->     INV45PED   Pedidos Internos
    '-----------------------------------------
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    ''' <summary>
    ''' Full SQL text for LeerLibre and UpdaDatos. Lee_Separar, Pedido_Enviado, Pedido_Enviado_Upd
    ''' and Confirmar_Documento each rebuild it before use.
    ''' </summary>
    Public strLibre As String = ""

    Private ww04p As clInv04p
    Private ww42 As clInv42

    Private wrc As DataRow
    Private wra() As DataRow

	''' <summary>
	''' The last result set. Ubicar_En_Dt reads from the database when this is Nothing and searches
	''' it in memory otherwise.
	''' </summary>
	Public Dt45p As DataTable = Nothing
	''' <summary>
	''' Set True only when the last read or lookup returned at least one row.
	''' </summary>
	Public Existe As Boolean = False
	Public IOerror As Boolean = False
	Public HayError As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' Picks the extra status condition added by FiltroQueVer. A value of 0 adds nothing.
    ''' </summary>
    Public wQueVer As Integer = 0
    Public PrgTitulo As String = " ClInv45 - Pedido Interno de Productos "

    Public I45Ci3 As Integer = 0
    Public I45Ag3 As Integer = 0
    Public I45Doc As Integer = 0
    Public I45Div As Integer = 0
    Public I45Feh As String = " "
    Public I45Trn As Integer = 0

    Public I45Clt As Integer = 0
    Public I45Vi3 As String = " "
    Public I45Tx3a As String = " "
    Public I45Tx3b As String = " "
    Public I45Tx3c As String = " "

    Public I45Cia As Integer = 0
    Public I45Age As Integer = 0
    Public I45Doc1 As Integer = 0
    Public I45Via As String = " "
    Public I45Txta As String = " "
    Public I45Txtb As String = " "
    Public I45Txtc As String = " "
    Public I45Cla2 As String = " "

    Public I45Que1 As Integer = 0
    Public I45Aut1 As Integer = 0
    Public I45Dat1 As String = " "
    Public I45Que2 As Integer = 0
    Public I45Aut2 As Integer = 0
    Public I45Dat2 As String = "A"

    Public I45Itm As Integer = 0
    Public I45Sta As String = "N"
    Public I45Sty As String = " "
    Public I45Cla As String = " "

    Public C01Nam As String = " "

    Public I02NamS1 As String = " "
    Public I02NamS2 As String = " "

    ''' <summary>
    ''' Each name ends in a space so it can be joined straight to an alias or keyword. For example,
    ''' tInv45p + "a " gives "INV45PED a ", and "Update " + tInv45p + "Set" depends on that space.
    ''' </summary>
    Private tInv02a As String = "INV02AGE "
    Private tInv45p As String = "INV45PED "
    Private tInv45h As String = "INV45H "
    Private tInv45i As String = "INV45I "
    Private tInv46p As String = "INV46PED "
    Private tClt01a As String = "CLT01 "

	Public Sub New()

		' When parCualMotor is 3, every table name gets the trimmed P01LInvD value and a dot in
		' front. The trailing space is kept.
		If parCualMotor = 3 Then
            tInv02a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv02a
            tInv45p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv45p
            tInv45h = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv45h
            tInv45i = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv45i
            tInv46p = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv46p
            tClt01a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt01a
		End If

        ' LeeReg always filters on I45Cia, so the company from FacDTMem.ww01a is the default.
        I45Cia = FacDTMem.ww01a.I01Cia

	End Sub

    ''' <summary>
    ''' Doubles single quotes so the text can sit inside a quoted SQL literal. For example, it's
    ''' becomes it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal pTxt As String) As String
        Return Replace(pTxt, "'", "''")
    End Function

    ''' <summary>
    ''' A value of 0 in a key field means "no filter". If I45Doc &gt; 0, only company and document
    ''' are used. Otherwise the client, destination and origin filters plus FiltroQueVer apply. For
    ''' example, I45Cia=1, I45Doc=0, I45Clt=5 and wQueVer=2 give "I45CIA = 1 and I45Clt=5 and I45Sta
    ''' = 'C' ". The first row of the result is loaded.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
		' The joins are left joins so a row with no matching client or agency is still returned.
		' In that case its name columns come back null.
		strTabla = tInv45p + "a " _
                + "Left Join " + tClt01a + "b on b.C01Cod = a.I45Clt " _
                + "Left Join " + tInv02a + "d on d.I02Cia = a.I45Cia and d.I02Age = a.I45Ag3 " _
                + "Left Join " + tInv02a + "e on e.I02Cia = a.I45Cia and e.I02Age = a.I45Age "
        ' Each agency label is the agency number as digits, a dash and the first three characters
        ' of that agency's name.
        strCampos = "a.*, Trim(b.C01Nam) as C01Nam, " _
                  + "Concat(Digits(I45Ag3), Concat('-', SubStr(d.I02Nam, 1, 3))) as I02NamS1, " _
                  + "Concat(Digits(I45Age), Concat('-', SubStr(e.I02Nam, 1, 3))) as I02NamS2 "
        strFiltro = "I45CIA = " & CStr(I45Cia)
		If I45Doc > 0 Then
            strFiltro += " and I45DOC=" & CStr(I45Doc)
        Else
            If I45Clt > 0 Then strFiltro += " and I45Clt=" & CStr(I45Clt)
            If I45Ag3 > 0 Then strFiltro += " and I45AG3=" & CStr(I45Ag3)
            If I45Age > 0 Then strFiltro += " and I45AGE=" & CStr(I45Age)

            FiltroQueVer(strFiltro)

        End If
        ' CargarRegistro loads Rows(0), so this ordering decides which row the fields hold.
        strOrden = "Order By I45Cia, I45Feh, I45Age, I45Doc "
        Dt45p = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt45p.Rows.Count > 0 Then
            Existe = True

            CargarRegistro(Dt45p.Rows(0))

        End If
    End Sub

	''' <summary>
	''' Lists rows for company I45Ci3 going from agency pSal to pDst that have I45Doc1 = 0. pEnv
	''' selects the statuses: 1 means C or D with I45Sty &lt; 'C', 2 means C or D, and any other
	''' value means C only. Rows stay in Dt45p and are not loaded into the fields.
	''' </summary>
	Public Sub Lee_Separar(pSal As Integer, pDst As Integer, pEnv As Integer)
        If I45Ci3 = 0 Then I45Ci3 = FacDTMem.ww01a.I01Cia
        Dim pWhere_Sta As String = " And p.I45Sta = 'C'"
        If pEnv = 1 Then pWhere_Sta = " And p.I45Sta IN ('C', 'D') And p.I45Sty < 'C' "
        If pEnv = 2 Then pWhere_Sta = " And p.I45Sta IN ('C', 'D') "
        Existe = False
        ' The subquery numbers tInv45i rows per company and I45DocD and keeps only rn = 1, so each
        ' row joins at most once. I45DocD returns the document number when some item points to it
        ' and 0 through Coalesce when none does.
        strLibre = "Select p.I45Ci3 as Pi45Cia, p.I45Age as Pi45AgeS, p.I45Ag3 as Pi45AgeD, p.I45Doc as Pi45Doc, p.I45Feh as Pi45Feh, p.I45Itm as Pi45Itm, p.I45Sta as Pi45Sta, p.I45Doc1 as Pi45Doc1, " _
                 + " Coalesce(i.I45DocD, 0) as I45DocD " _
                 + "From " + tInv45p + "p " _
                 + "Left JOIN (Select I45Cia, I45DocS, I45DocD, " _
                 + "ROW_NUMBER() OVER (PARTITION BY I45Cia, I45DocD Order by I45DocS) as rn " _
                 + "From " + tInv45i + ") i ON i.I45Cia = p.I45Ci3 And i.I45DocD = p.I45Doc And i.rn = 1 " _
                 + "Where p.I45CIA = " + CStr(I45Ci3) + " And p.I45Age = " + CStr(pSal) + " And p.I45Ag3 = " + CStr(pDst) + " And p.I45Doc1 = 0" + pWhere_Sta _
                 + " Order By p.I45Ci3, p.I45Ag3, p.I45Doc "
        Dt45p = Conex.LeerLibre(strLibre)
        If Dt45p.Rows.Count > 0 Then Existe = True
    End Sub

	''' <summary>
	''' Adds to the caller's filter by reference. Values 4 and above 7 add nothing. For example, 3
	''' adds I45Sta = 'D' and I45Sty &lt; 'C'.
	''' </summary>
	Private Sub FiltroQueVer(ByRef pFit As String)

        If wQueVer = 0 Then Exit Sub
        If wQueVer = 1 Then
            pFit += " and I45Sta <= 'A' "
        ElseIf wQueVer = 2 Then
            pFit += " and I45Sta = 'C' "
        ElseIf wQueVer = 3 Then
            pFit += " and I45Sta = 'D' and I45Sty < 'C' "
        ElseIf wQueVer = 5 Then
            pFit += " and I45Sty < 'C' "
        ElseIf wQueVer = 6 Then
            pFit += " and I45Sta = 'D' and I45Sty > 'C' "
        ElseIf wQueVer = 7 Then
            pFit += " and I45Sta = 'D' and I45Sty = 'C' "
        Else
        End If

    End Sub

    ''' <summary>
    ''' Every column read here must exist in the row. Text columns are trimmed.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I45Ci3 = wr("I45Ci3")
        I45Ag3 = wr("I45Ag3")
        I45Doc = wr("I45Doc")
        I45Div = wr("I45Div")
        I45Feh = wr("I45Feh")
        I45Trn = wr("I45Trn")

        I45Clt = wr("I45Clt")
        I45Vi3 = wr("I45Vi3").trim
        I45Tx3a = wr("I45Tx3a").trim
        I45Tx3b = wr("I45Tx3b").trim
        I45Tx3c = wr("I45Tx3c").trim

        I45Cia = wr("I45Cia")
        I45Age = wr("I45Age")
        I45Doc1 = wr("I45Doc1")
        I45Via = wr("I45Via").trim
        I45Txta = wr("I45Txta").trim
        I45Txtb = wr("I45Txtb").trim
        I45Txtc = wr("I45Txtc").trim
        I45Cla2 = wr("I45Cla2")

        I45Que1 = wr("I45Que1")
        I45Aut1 = wr("I45Aut1")
        I45Dat1 = wr("I45Dat1")
        I45Que2 = wr("I45Que2")
        I45Aut2 = wr("I45Aut2")
        I45Dat2 = wr("I45Dat2")

        I45Itm = wr("I45Itm")
        I45Sta = wr("I45Sta")
        I45Sty = wr("I45Sty")
        I45Cla = wr("I45Cla")

        ' A client of 0 leaves the name blank without reading it. A missing C01Nam column or a
        ' null name ends in the Catch and also leaves it blank.
        If I45Clt = 0 Then
            C01Nam = " "
		Else
            Try
                C01Nam = wr("C01Nam")
			Catch ex As Exception
                'No tiene... no existe... le pongo blanco
                C01Nam = " "
            End Try
        End If

        ' If either label fails, the Catch blanks both of them, even one that was already read.
        Try
            I02NamS1 = wr("I02NamS1")
            I02NamS2 = wr("I02NamS2")
        Catch ex As Exception
            I02NamS1 = " "
            I02NamS2 = " "
        End Try

    End Sub

    Public Sub GrabaReg()
    End Sub

    ''' <summary>
    ''' Starts from header pCia/pDoc in tInv45h and finds each distinct destination document in
    ''' tInv45i. It brings in the matching tInv45p row through p.*, which gives CargarRegistro its
    ''' columns. The header columns are renamed with a G prefix so they don't clash with p's columns
    ''' of the same names.
    ''' </summary>
    Public Sub Pedido_Enviado(pCia As Integer, pDoc As Integer)
        strLibre = "Select h.I45Cia  as GI45Cia,  h.I45DocS as GI45DocS, h.I45ClaS as GI45ClaS, h.I45Sta as GI45Sta," _
                 + " h.I45Que1 as GI45Que1, h.I45Aut1 as GI45Aut1, h.I45Que2 as GI45Que2, h.I45Aut2 as GI45Aut2, h.I45Via  as GI45Via,  h.I45TxtA as GI45TxtA, h.I45TxtB as GI45TxtB," _
                 + " i.I45DocD, p.* " _
                 + "From " + tInv45h + "h " _
                 + " Inner Join (Select DISTINCT I45Cia, I45DocS, I45DocD From " + tInv45i + ") i On i.I45Cia = h.I45Cia and i.I45DocS = h.I45Docs " _
                 + " Left Join " + tInv45p + "p On p.I45Ci3 = h.I45Cia and p.I45Doc = i.I45DocD " _
                 + " Where h.I45Cia = " + CStr(pCia) + " And h.I45DocS = " + CStr(pDoc) _
                 + " Order By h.I45Cia, h.I45DocS, I.I45DocD "
        Dt45p = Conex.LeerLibre(strLibre)
        If Dt45p.Rows.Count < 1 Then
            Exit Sub
        End If

        For Each wrc In Dt45p.Rows
            ' A null I45Ci3 means the left join found no tInv45p row for that destination.
            If IsDBNull(wrc("I45Ci3")) Then
				'DocSale NO tiene Documento de Destino.
				'NO hay nada que actualizar
            Else
                CargarRegistro(wrc)
                'Cargo los nuevos datos del DOCUMENTO completo
                I45Doc1 = wrc("GI45DocS")
                I45Cla2 = wrc("GI45ClaS")
                I45Via = wrc("GI45Via")
                I45Txta = wrc("GI45TxtA")
                I45Txtb = wrc("GI45TxtB")
                ' Overwrites whatever text was loaded with the header document number.
                I45Txtc = "Guia de Carga Nro.: " & I45Doc1.ToString
                ' Compares as strings, so statuses below "D" move to D and take the header's
                ' approvals with today's date. Rows already at D or later keep their approval
                ' fields but still get the link and text updates.
                If I45Sta < "D" Then
                    I45Sta = "D"
                    I45Que1 = wrc("GI45Que1")
                    I45Aut1 = wrc("GI45Aut1")
                    I45Dat1 = FacDTMem.ww00a.I00Hoy
                    I45Que2 = wrc("GI45Que2")
                    I45Aut2 = wrc("GI45Aut2")
                    I45Dat2 = FacDTMem.ww00a.I00Hoy
                End If

                Pedido_Enviado_Upd()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each text field goes through FacDTMem.Ver_Largo_Max with its length limit before being
    ''' written. The Where clause uses I45Ci3, I45Ag3 and I45Doc as loaded, which are the same keys
    ''' the join matched on.
    ''' </summary>
    Private Sub Pedido_Enviado_Upd()
        Call FacDTMem.Ver_Largo_Max(I45Cla2, 20)
        Call FacDTMem.Ver_Largo_Max(I45Via, 50)
        Call FacDTMem.Ver_Largo_Max(I45Txta, 50)
        Call FacDTMem.Ver_Largo_Max(I45Txtb, 50)
        Call FacDTMem.Ver_Largo_Max(I45Txtc, 50)

        strLibre = "Update " + tInv45p + "Set I45Doc1 = " + CStr(I45Doc1) _
                 + ", I45Cla2 = '" + SqlTexto(I45Cla2) + "', I45Via = '" + SqlTexto(I45Via) + "', I45Txta = '" + SqlTexto(I45Txta) + "', I45Txtb = '" + SqlTexto(I45Txtb) + "', I45Txtc = '" + SqlTexto(I45Txtc) + "'" _
                 + ", I45Sta = '" + SqlTexto(I45Sta) + "', I45Que1 = " + CStr(I45Que1) + ", I45Aut1 = " + CStr(I45Aut1) + ", I45Dat1 = '" + SqlTexto(I45Dat1) + "', I45Que2 = " + CStr(I45Que2) + ", I45Aut2 = " + CStr(I45Aut2) + ", I45Dat2 = '" + SqlTexto(I45Dat2) + "'" _
                 + " Where I45Ci3 = " + CStr(I45Ci3) + " And I45Ag3 = " + CStr(I45Ag3) + " And I45Doc = " + CStr(I45Doc)
        IOerror = Conex.UpdaDatos(strLibre, "", "")
    End Sub

    ''' <summary>
    ''' Uses the I45Sty the caller has already set. The Exists guard on the tInv46p updates means
    ''' lines change only when the tInv45p row is in status D. Lines with I46CanF = 0 become C. When
    ''' I45Sty is R, lines with I46CanF &gt; 0 become R. IOerror keeps only the last call's result.
    ''' </summary>
    Public Sub Confirmar_Documento()
        I45Txtc = "Confirmado por: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", El Dia: " + FacDTMem.ww00a.I00Hoy

        strLibre = "Update " + tInv45p + "Set I45Sty = '" + SqlTexto(I45Sty) + "', I45TxtC = '" + SqlTexto(I45Txtc) + "'" _
                 + " Where I45Cia = " + CStr(I45Cia) + " And I45Age = " + CStr(I45Age) + " And I45Doc = " + CStr(I45Doc) _
                 + " And I45Sta = 'D' "
        IOerror = Conex.UpdaDatos(strLibre, "", "")

        Dim wSoloD As String = " And Exists (Select 1 From " + tInv45p + "Where I45Cia = " + CStr(I45Cia) + " And I45Age = " + CStr(I45Age) + " And I45Doc = " + CStr(I45Doc) + " And I45Sta = 'D') "
		strLibre = "Update " + tInv46p + "Set I46St1 = 'C' Where I46Cia = " + CStr(I45Cia) + " And I46Age = " + CStr(I45Age) + " And I46Doc = " + CStr(I45Doc) + " And I46CanF = 0 " + wSoloD
        IOerror = Conex.UpdaDatos(strLibre, "", "")
        If I45Sty = "R" Then
            strLibre = "Update " + tInv46p + "Set I46St1 = 'R' Where I46Cia = " + CStr(I45Cia) + " And I46Age = " + CStr(I45Age) + " And I46Doc = " + CStr(I45Doc) + " And I46CanF > 0 " + wSoloD
            IOerror = Conex.UpdaDatos(strLibre, "", "")
        End If
    End Sub

    Public Sub Modificar_Status()
        strTabla = tInv45p
        ' The assignments are separated by ';', which is the format Modificar passes through
        ' Separadores.
        strValores = "I45Sta = '" + SqlTexto(I45Sta) + "'; I45Sty = '" + SqlTexto(I45Sty) + "'; I45TXTC = '" + SqlTexto(I45Txtc) + "'; I45DAT2 = '" + SqlTexto(I45Dat2) + "'"
        strFiltro = "I45CIA = " + CStr(I45Cia) + " and I45AGE=" + CStr(I45Age) + " and I45DOC=" + CStr(I45Doc)

        Modificar()

    End Sub

	''' <summary>
	''' strValores uses ';' between assignments. Commas outside quoted text are turned into periods first;
	''' "Recibido, ok" is stored as typed. Swapping the two Replace calls would turn every separator
	''' into a period.
	''' </summary>
	Public Sub Modificar()
		IOerror = False
		strValores = Separadores(strValores)
		' This call passes table, values and filter separately. The other callers pass a complete
		' statement and two empty strings.
		IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
	End Sub

    ''' <summary>
    ''' Deletes the tInv46p lines first and then the tInv45p rows for that company and document,
    ''' across all agencies. IOerror is reset between the two, so it reflects only the second
    ''' delete.
    ''' </summary>
    Public Sub Elimina_Reg45p(pCia As Integer, pDoc As Integer)
        strTabla = tInv46p
        strFiltro = "I46CIA = " + CStr(pCia) + " And I46Doc = " + CStr(pDoc)
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

        IOerror = False
        strTabla = tInv45p
        strFiltro = "I45CIA = " + CStr(pCia) + " And I45Doc = " + CStr(pDoc)
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    ''' <summary>
    ''' Keys equal to 0 are ignored, and pCia 0 means the current company. For example, pCia=0,
    ''' pAge=2, pDoc=0 searches "I45CIA = &lt;company&gt; And I45AGE=2" and loads the first match.
    ''' The lookup overwrites strFiltro.
    ''' </summary>
    Public Sub Ubicar_En_Dt(pCia As Integer, pAge As Integer, pDoc As Integer)
        '-----------------------------------------
        Existe = False
        If Dt45p Is Nothing Then
            I45Cia = pCia
            I45Age = pAge
            I45Doc = pDoc
            LeeReg()
        Else
            If Dt45p.Rows.Count < 1 Then Exit Sub
            If pCia = 0 Then pCia = FacDTMem.ww01a.I01Cia
            strFiltro = "I45CIA = " + CStr(pCia)
            If pAge > 0 Then strFiltro += " And I45AGE=" + CStr(pAge)
            If pDoc > 0 Then strFiltro += " And I45DOC=" + CStr(pDoc)

            wra = Dt45p.Select(strFiltro)
            If wra.Count < 1 Then Exit Sub
            Existe = True
            CargarRegistro(wra(0))
        End If
    End Sub

	''' <summary>
	''' Puts the user's trimmed name, cut to 20 characters, in both I45Cla and I45Cla2.
	''' Pedido_Enviado_Upd uses the same length for I45Cla2.
	''' </summary>
	Public Sub PonAuditoria()
		I45Cla = SegLanmedex.Wp03a.P03aNombre.Trim
		If I45Cla.Length > 20 Then I45Cla = I45Cla.Substring(0, 20)
		I45Cla2 = I45Cla

	End Sub

End Class
