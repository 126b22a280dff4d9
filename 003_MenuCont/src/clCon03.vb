' Reads, filters, inserts, updates and deletes rows of the Con03 table, each row identified by
' C03Cia plus a seven-part numeric key C03Ct1..C03Ct7, and converts that key to and from a
' 13-digit form (C03CtaL) and a dotted form (C03CtaE). A read fills Dt03 with rows from the
' database; Buscar_Cta_Lineal, CrearDataView, Ubicar_Cta_Lineal, Ubicar_EnDt and
' Crea_Cta_AutoCompletar then work on that in-memory table, so one of the Lee methods must run
' first. Writes go through the public C03 fields: CargarRegistro fills them from a row, and
' GrabaReg or Modificar turns them into SQL text for Conex. strTabla, strFiltro, strValores and
' Dw03 are shared scratch state that each method overwrites. Option Strict Off matters here,
' because many lines rely on implicit String-to-Integer conversions.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Data.DataView
Imports System.Math
Imports System.Windows.Forms

Public Class clCon03
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    ''' <summary>
    ''' Dt03 holds the rows read from the database; Dw03 holds the latest filtered copy or query
    ''' result, and ContarCon11Sal also overwrites it.
    ''' </summary>
    Public Dt03 As DataTable = Nothing
    Public Dw03 As DataTable = Nothing
    Public CtaAC As AutoCompleteStringCollection = Nothing

    ''' <summary>
    ''' Scratch result of DataTable.Select that several methods share; it is overwritten on each
    ''' use.
    ''' </summary>
    Private dr() As DataRow
    ''' <summary>
    ''' Existe and HayError/TxtError report the outcome of the last lookup; IOerror holds what the
    ''' last Conex write, update or delete call returned.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean
    Public TxtError As String

    ''' <summary>
    ''' These defaults are what an instance holds before any CargarRegistro call.
    ''' </summary>
    Public C03Cia As Integer = 0
    Public C03Ct1 As Integer = 0
    Public C03Ct2 As Integer = 0
    Public C03Ct3 As Integer = 0
    Public C03Ct4 As Integer = 0
    Public C03Ct5 As Integer = 0
    Public C03Ct6 As Integer = 0
    Public C03Ct7 As Integer = 0
    Public C03Nom As String = ""
    Public C03CtaL As String = ""
    Public C03CtaE As String = ""
    Public C03Flg As Integer = 0
    Public C03Top As String = "T"
    Public C03Sal As String = "S"
    Public C03Prp As String = "S"
    Public C03Sig As String = "P"
    Public C03Sub As Integer = 0
    Public C03Ordt As String = "0"
    Public C03Cdc As String = " "
    Public C03CdcN As Integer = 4
    Public C03Aux As Integer = 0
    Public C03Nip As String = "S"
    Public C03Niv As Integer = 9
    Public C03Ban As Integer = 0
    Public C03DoH As String = " "
    Public C03Doc As String = "N"
    Public C03Tip As Integer = 0
    Public C03Nom1 As String = " "
    Public C03CtaE1 As String = " "
    Public C03Nom2 As String = " "
    Public C03CtaE2 As String = " "
    Public C03FMod As String = " "
    Public C03Clan As String = " "

    ''' <summary>
    ''' Each table name ends in a space because it is concatenated directly before "Inner join",
    ''' "on" or "Where" in ContarCon11Sal.
    ''' </summary>
    Private tCon03 As String = "Con03 "
    Private tCon01Cia As String = "Con01Cia "
    Private tCon11Sal As String = "Con11Sal "

    ''' <summary>
    ''' Count produced by ContarCon11Sal; it stays 0 when that query returns no row.
    ''' </summary>
    Public wCan11 As Integer = 0

    ''' <summary>
    ''' ConDTMem is only assigned when it is still Nothing, so the first instance given a non-null
    ''' pDtMem sets it and later arguments are ignored.
    ''' </summary>
    Sub New(Optional ByRef pDtMem As LanmedexDt = Nothing)
        If ConDTMem Is Nothing Then
            ConDTMem = pDtMem
        End If

        ' With engine 3, every table name is prefixed with SegSagu.Wp01a.P01LConD and a dot, and
        ' all SQL built below then uses the qualified names.
        If Conex.parCualMotor = 3 Then
            tCon03 = SegSagu.Wp01a.P01LConD & "." & tCon03
            tCon01Cia = SegSagu.Wp01a.P01LConD & "." & tCon01Cia
            tCon11Sal = SegSagu.Wp01a.P01LConD & "." & tCon11Sal
        End If

        strTabla = ""
        strCampos = ""
        strValores = ""
        strFiltro = ""
    End Sub

    Sub LeeRegxCia()
        Existe = False
        ' A zero company falls back to ConDTMem.wCon01c.C01Cta before filtering.
        If C03Cia = 0 Then C03Cia = ConDTMem.wCon01c.C01Cta
        strTabla = tCon03
        strCampos = "*"
        strFiltro = "C03CIA=" & C03Cia
        strOrden = "Order By c03Ct1, c03Ct2, c03Ct3, c03Ct4, c03Ct5, c03Ct6, c03Ct7"
        Dt03 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Only the first row, the lowest key in the Order By, is loaded into the fields; the whole
        ' set stays in Dt03.
        If Dt03.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt03.Rows(0))
        End If
    End Sub

    Sub LeeRegxCtx()
        Existe = False
        strTabla = tCon03
        strCampos = "*"
        ' Every one of the eight columns must match, so at most the single row with this exact key
        ' is returned.
        strFiltro = "C03CIA=" & C03Cia & " and c03Ct1=" & C03Ct1 & " and c03Ct2=" & C03Ct2 & " and c03Ct3=" & C03Ct3 & " and c03Ct4=" & C03Ct4 & " and c03Ct5=" & C03Ct5 & " and c03Ct6=" & C03Ct6 & " and c03Ct7=" & C03Ct7
        strOrden = "Order By c03Ct1, c03Ct2, c03Ct3, c03Ct4, c03Ct5, c03Ct6, c03Ct7"
        Dt03 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt03.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt03.Rows(0))
        End If
    End Sub

    Sub Buscar_Cta_Lineal(ByRef pCtaLin As String, Optional pToM As String = " ")
        Dim wStr As String = pCtaLin.Trim
        If wStr.Length > 0 Then wStr = wStr.Replace(".", "")
        ' Parts are consumed from the left in widths 1,1,2,2,3,2,2, which add up to 13 digits:
        ' "110203" gives 1, 1, 2, 3, then 0 for the rest.
        Buscar_Cta_Lineal_Comun(wStr, C03Ct1, 1)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct2, 1)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct3, 2)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct4, 2)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct5, 3)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct6, 2)
        Buscar_Cta_Lineal_Comun(wStr, C03Ct7, 2)
        CrearDataView("C", pToM)
    End Sub

    Sub Buscar_Cta_Lineal_Comun(ByRef pStr As String, ByRef pCta As Integer, pLar As Integer)
        ' Each part is reset first, so a part left over from an earlier search can never survive.
        pCta = 0
        If pStr.Length < 1 Then
            Exit Sub
        ElseIf pStr.Length < pLar Then
            ' Fewer digits than the width remain, so the rest is taken as the part; the implicit
            ' conversion throws if it is not numeric.
            pCta = pStr
            pStr = ""
        Else
            Dim wParte As String = pStr.Substring(0, pLar)
            pCta = wParte
            pStr = pStr.Remove(0, pLar)
        End If
        ' A zero part clears the remaining text, so every later part is also 0: "1005" gives
        ' Ct1=1, Ct2=0 and all others 0.
        If pCta = 0 Then
            pStr = ""
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Needs Dt03 already loaded; pQue "C" filters by the key prefix and "N" by C03Nom, and pToM
    ''' "T" or "M" adds a C03Top condition.
    ''' </summary>
    Sub CrearDataView(ByRef pQue As String, Optional pToM As String = " ")
        strOrden = "C03CtaL"
        Dim wFil As String = ""
        If pQue = "C" Then ArmaFiltroPorCuenta(wFil)
        If pQue = "N" Then ArmaFiltroPorNombre(wFil)
        If pToM = "T" Or pToM = "M" Then
            If wFil.Length > 0 Then wFil &= " and "
            wFil &= "C03Top = '" & pToM & "'"
        End If
        ' With no condition the whole table is copied as is, without the C03CtaL sort used in the
        ' filtered branch.
        If wFil.Length < 1 Then
            Dw03 = Dt03.Copy
        Else
            dr = Dt03.Select(wFil, strOrden)
            If dr.Count > 0 Then
                Dw03 = dr.CopyToDataTable
            Else
                ' No match gives an empty table with Dt03's columns, so Dw03 is never Nothing
                ' after this call.
                Dw03 = Dt03.Clone
            End If
        End If
    End Sub

    ''' <summary>
    ''' The filter stops at the first zero part, so it matches the key and all keys under it: Ct1=1,
    ''' Ct2=1, Ct3=0 gives "C03Ct1 = 1 and C03Ct2 = 1".
    ''' </summary>
    Private Sub ArmaFiltroPorCuenta(ByRef wFil As String)
        wFil = ""
        ' With Ct1 = 0 the filter stays empty and CrearDataView keeps every row.
        If C03Ct1 = 0 Then Exit Sub
        wFil = "C03Ct1 = " & C03Ct1
        If C03Ct2 = 0 Then Exit Sub
        wFil &= " and C03Ct2 = " & C03Ct2
        If C03Ct3 = 0 Then Exit Sub
        wFil &= " and C03Ct3 = " & C03Ct3
        If C03Ct4 = 0 Then Exit Sub
        wFil &= " and C03Ct4 = " & C03Ct4
        If C03Ct5 = 0 Then Exit Sub
        wFil &= " and C03Ct5 = " & C03Ct5
        If C03Ct6 = 0 Then Exit Sub
        wFil &= " and C03Ct6 = " & C03Ct6
        If C03Ct7 = 0 Then Exit Sub
        wFil &= " and C03Ct7 = " & C03Ct7
    End Sub

    ''' <summary>
    ''' Rewrites C03Nom itself to its trimmed upper-case form before building the filter.
    ''' </summary>
    Private Sub ArmaFiltroPorNombre(ByRef wFil As String)
        wFil = ""
        C03Nom = C03Nom.Trim.ToUpper
        If C03Nom.Length > 0 Then
            ' Up to three characters match from the start of the name; four or more match anywhere
            ' in it.
            If C03Nom.Length < 4 Then
                wFil = "C03Nom Like '" & C03Nom.Replace("'", "''") & "%'"
            Else
                wFil = "C03Nom Like '%" & C03Nom.Replace("'", "''") & "%'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies every column of the row into the matching field by implicit conversion; the row must
    ''' carry all these columns, as a "*" read from Con03 does.
    ''' </summary>
    Sub CargarRegistro(ByRef wr As DataRow)
        C03Cia = wr("C03Cia")
        C03Ct1 = wr("C03CT1")
        C03Ct2 = wr("C03CT2")
        C03Ct3 = wr("C03CT3")
        C03Ct4 = wr("C03CT4")
        C03Ct5 = wr("C03CT5")
        C03Ct6 = wr("C03CT6")
        C03Ct7 = wr("C03CT7")
        C03Nom = wr("C03NOM").trim
        C03CtaL = wr("C03CTAL")
        C03CtaE = wr("C03CTAE")
        C03Flg = wr("C03FLG")
        C03Top = wr("C03TOP")
        C03Sal = wr("C03SAL")
        C03Prp = wr("C03PRP")
        C03Sig = wr("C03SIG")
        C03Sub = wr("C03SUB")
        C03Ordt = wr("C03ORDT")
        C03Cdc = wr("C03CDC")
        C03CdcN = wr("C03CDCN")
        C03Aux = wr("C03AUX")
        C03Nip = wr("C03NIP")
        C03Niv = wr("C03NIV")
        C03Ban = wr("C03BAN")
        C03DoH = wr("C03DOH")
        C03Doc = wr("C03DOc")
        C03Tip = wr("C03TIP")
        C03Nom1 = wr("C03NOM1").trim
        C03CtaE1 = wr("C03CTAE1")
        C03Nom2 = wr("C03NOM2").trim
        C03CtaE2 = wr("C03CTAE2")
        C03FMod = wr("C03FMOD")
        C03Clan = wr("C03CLAN")
    End Sub

    ''' <summary>
    ''' Inserts the current fields as a new row with all 33 columns; the value list must stay in the
    ''' same order as strCampos.
    ''' </summary>
    Sub GrabaReg()
        PonAuditoria()
        ' The audit fields and both derived codes are refreshed first, so the stored C03CtaL and
        ' C03CtaE always match the seven parts being written.
        CreaCta_Lineal_Editada()
        strTabla = tCon03
        strCampos = "(C03Cia, "
        strCampos &= "C03Ct1, "
        strCampos &= "C03Ct2, "
        strCampos &= "C03Ct3, "
        strCampos &= "C03Ct4, "
        strCampos &= "C03Ct5, "
        strCampos &= "C03Ct6, "
        strCampos &= "C03Ct7, "
        strCampos &= "C03Nom, "
        strCampos &= "C03CtaL, "
        strCampos &= "C03CtaE, "
        strCampos &= "C03Flg, "
        strCampos &= "C03Top, "
        strCampos &= "C03Sal, "
        strCampos &= "C03Prp, "
        strCampos &= "C03Sig, "
        strCampos &= "C03Sub, "
        strCampos &= "C03Ordt, "
        strCampos &= "C03Cdc, "
        strCampos &= "C03CdcN, "
        strCampos &= "C03Aux, "
        strCampos &= "C03Nip, "
        strCampos &= "C03Niv, "
        strCampos &= "C03Ban, "
        strCampos &= "C03DoH, "
        strCampos &= "C03Doc, "
        strCampos &= "C03Tip, "
        strCampos &= "C03Nom1, "
        strCampos &= "C03CtaE1, "
        strCampos &= "C03Nom2, "
        strCampos &= "C03CtaE2, "
        strCampos &= "C03FMod, "
        strCampos &= "C03Clan)"

        ' Each value ends with ";" instead of "," so the existing comment below applies; text
        ' columns are wrapped in quotes with inner quotes doubled.
        strValores = "(" & C03Cia & "; "
        strValores &= C03Ct1 & "; "
        strValores &= C03Ct2 & "; "
        strValores &= C03Ct3 & "; "
        strValores &= C03Ct4 & "; "
        strValores &= C03Ct5 & "; "
        strValores &= C03Ct6 & "; "
        strValores &= C03Ct7 & "; '"
        strValores &= C03Nom.Replace("'", "''") & "'; '"
        strValores &= Comillas(C03CtaL) & "'; '"
        strValores &= Comillas(C03CtaE) & "'; "
        strValores &= C03Flg & "; '"
        strValores &= Comillas(C03Top) & "'; '"
        strValores &= Comillas(C03Sal) & "'; '"
        strValores &= Comillas(C03Prp) & "'; '"
        strValores &= Comillas(C03Sig) & "'; '"
        strValores &= C03Sub & "'; '"
        strValores &= Comillas(C03Ordt) & "'; '"
        strValores &= Comillas(C03Cdc) & "'; "
        strValores &= C03CdcN & "; "
        strValores &= C03Aux & "; '"
        strValores &= Comillas(C03Nip) & "'; "
        strValores &= C03Niv & "; "
        strValores &= C03Ban & "; '"
        strValores &= Comillas(C03DoH) & "'; '"
        strValores &= Comillas(C03Doc) & "'; "
        strValores &= C03Tip & "; '"
        strValores &= C03Nom1.Replace("'", "''") & "'; '"
        strValores &= Comillas(C03CtaE1) & "'; '"
        strValores &= C03Nom2.Replace("'", "''") & "'; '"
        strValores &= Comillas(C03CtaE2) & "'; '"
        strValores &= Comillas(C03FMod) & "'; '"
        strValores &= Comillas(C03Clan) & "')"

        ' Values are joined with ";" so that, outside quoted text, every "," can first become "."
        ' and then each ";" the real "," separator. Text typed in a field is stored as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Updates the descriptive columns only; C03Cia and the seven parts are never in the SET list,
    ''' so the key of a row is not changed here.
    ''' </summary>
    Sub Modificar()
        PonAuditoria()
        ' C03CtaL and C03CtaE are recomputed from the parts before being written.
        CreaCta_Lineal_Editada()
        strTabla = tCon03
        strValores = "C03Nom = '" & C03Nom.Replace("'", "''") & "'; "
        strValores &= "C03CtaL = '" & Comillas(C03CtaL) & "'; "
        strValores &= "C03CtaE = '" & Comillas(C03CtaE) & "'; "
        strValores &= "C03Top = '" & Comillas(C03Top) & "'; "
        strValores &= "C03Sal = '" & Comillas(C03Sal) & "'; "
        strValores &= "C03Prp = '" & Comillas(C03Prp) & "'; "
        strValores &= "C03Sig = '" & Comillas(C03Sig) & "'; "
        strValores &= "C03Sub = " & C03Sub & "; "
        strValores &= "C03Ordt = '" & Comillas(C03Ordt) & "'; "
        strValores &= "C03Cdc = '" & Comillas(C03Cdc) & "'; "
        strValores &= "C03CdcN = " & C03CdcN & "; "
        strValores &= "C03Aux = " & C03Aux & "; "
        strValores &= "C03Nip = '" & Comillas(C03Nip) & "'; "
        strValores &= "C03Niv = " & C03Niv & "; "
        strValores &= "C03Ban = " & C03Ban & "; "
        strValores &= "C03DoH = '" & Comillas(C03DoH) & "'; "
        strValores &= "C03Doc = '" & Comillas(C03Doc) & "'; "
        strValores &= "C03Tip = '" & C03Tip & "'; "
        strValores &= "C03Nom1 = '" & C03Nom1.Replace("'", "''") & "'; "
        strValores &= "C03CtaE1 = '" & Comillas(C03CtaE1) & "'; "
        strValores &= "C03Nom2 = '" & C03Nom2.Replace("'", "''") & "'; "
        strValores &= "C03CtaE2 = '" & Comillas(C03CtaE2) & "'; "
        strValores &= "C03FMod = '" & Comillas(C03FMod) & "'; "
        strValores &= "C03Clan = '" & Comillas(C03Clan) & "'"

        ' A filter the caller has already set is kept; otherwise the exact eight-column key is
        ' used. strFiltro keeps its value after the call, so clear it before reusing Modificar for
        ' another key.
        If strFiltro.Length < 1 Then
            strFiltro = "C03CIA=" & C03Cia & " and c03Ct1=" & C03Ct1 & " and c03Ct2=" & C03Ct2 & " and c03Ct3=" & C03Ct3 & " and c03Ct4=" & C03Ct4 & " and c03Ct5=" & C03Ct5 & " and c03Ct6=" & C03Ct6 & " and c03Ct7=" & C03Ct7
        End If
        IOerror = ModificarComun()
    End Sub

    ''' <summary>
    ''' Updates the row itself, then copies C03Sal, C03Prp, C03Sig and C03Ordt to every row under
    ''' the same key prefix, then writes the row once more.
    ''' </summary>
    Sub ModificarTit()
        PonAuditoria()
        ' Cleared so that Modificar builds the exact-key filter.
        strFiltro = ""
        Modificar()

        strTabla = tCon03
        strValores = "C03Sal = '" & Comillas(C03Sal) & "'; "
        strValores &= "C03Prp = '" & Comillas(C03Prp) & "'; "
        strValores &= "C03Sig = '" & Comillas(C03Sig) & "'; "
        strValores &= "C03Ordt = '" & Comillas(C03Ordt) & "'"

        ' Only non-zero parts go into the filter, so the update reaches the row and all rows below
        ' it: Ct1=1, Ct2=1 and the rest zero updates every key starting 1.1.
        strFiltro = "C03Cia = " & C03Cia
        If C03Ct1 > 0 Then strFiltro &= " and C03Ct1 = " & C03Ct1
        If C03Ct2 > 0 Then strFiltro &= " and C03Ct2 = " & C03Ct2
        If C03Ct3 > 0 Then strFiltro &= " and C03Ct3 = " & C03Ct3
        If C03Ct4 > 0 Then strFiltro &= " and C03Ct4 = " & C03Ct4
        If C03Ct5 > 0 Then strFiltro &= " and C03Ct5 = " & C03Ct5
        If C03Ct6 > 0 Then strFiltro &= " and C03Ct6 = " & C03Ct6
        If C03Ct7 > 0 Then strFiltro &= " and C03Ct7 = " & C03Ct7
        ' IOerror is overwritten by the second Modificar, so only that call's result remains.
        IOerror = ModificarComun()
        strFiltro = ""
        Modificar()
    End Sub

    ''' <summary>
    ''' Runs the shared separator conversion and then the update; the result is the negation of what
    ''' Conex.UpdaDatos returns.
    ''' </summary>
    Function ModificarComun() As Boolean
        strValores = Separadores(strValores)
        Return Not Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Function

    ''' <summary>
    ''' Sets C03Flg to the position of the last non-zero part: Ct1=1, Ct2=1, Ct3=2, Ct4=0 matches
    ''' wC=3 and gets flag 3.
    ''' </summary>
    Sub Calcular_C03Flg()
        Dim wC As Integer = 0
        strTabla = tCon03

        ' Rows with all seven parts non-zero, or with Ct1 = 0, are not matched by any pass.
        For wC = 1 To 6
            strValores = "C03Flg = " & wC
            ' The filter has no C03Cia term, so each pass covers every row of the table, and rows
            ' already holding the right flag are skipped by the "<>" condition.
            strFiltro = "C03Ct" & wC.ToString & " > 0 And C03Ct" & (wC + 1).ToString & " = 0 And C03Flg <> " & wC
            IOerror = ModificarComun()
        Next
    End Sub

    ''' <summary>
    ''' Deletes the key and every row under it, because only non-zero parts are added to the filter.
    ''' </summary>
    Sub EliminaReg()
        strTabla = tCon03
        ' The company comes from ConDTMem.wCon01c.C01Cia, not from C03Cia; with all parts zero the
        ' filter keeps only this company term.
        strFiltro = "C03Cia = " & ConDTMem.wCon01c.C01Cia
        If C03Ct1 > 0 Then strFiltro &= " and C03Ct1 = " & C03Ct1
        If C03Ct2 > 0 Then strFiltro &= " and C03Ct2 = " & C03Ct2
        If C03Ct3 > 0 Then strFiltro &= " and C03Ct3 = " & C03Ct3
        If C03Ct4 > 0 Then strFiltro &= " and C03Ct4 = " & C03Ct4
        If C03Ct5 > 0 Then strFiltro &= " and C03Ct5 = " & C03Ct5
        If C03Ct6 > 0 Then strFiltro &= " and C03Ct6 = " & C03Ct6
        If C03Ct7 > 0 Then strFiltro &= " and C03Ct7 = " & C03Ct7
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Finds the first row of Dt03 whose C03CtaL starts with pCta; on success the fields hold that
    ''' row and HayError is False.
    ''' </summary>
    Sub Ubicar_Cta_Lineal(pCta As String, pTit As String)
        ' The error state is set first and cleared only when a row is found, so every early exit
        ' reports "not found".
        TxtError = "No existe la Cuenta Solicitada: " & pCta
        HayError = True
        Existe = False
        ' Dt03 is loaded on demand; LeeRegxCia also loads the first row into the fields, which the
        ' lines below then overwrite.
        If Dt03 Is Nothing Then LeeRegxCia()
        C03CtaL = pCta.Trim
        If C03CtaL.Length < 1 Then Exit Sub
        C03Top = pTit.Trim
        ' A blank pTit defaults to "M"; only "M" or "T" add the C03Top condition.
        If pTit.Length < 1 Then C03Top = "M"
        ' Prefix match on the 13-digit code, so "11" finds the first row whose code starts with
        ' 11.
        strFiltro = "C03CTAL Like '" & Comillas(C03CtaL) & "%'"
        If C03Top = "M" Or C03Top = "T" Then
            strFiltro &= " and C03Top ='" & C03Top & "'"
        End If
        dr = Dt03.Select(strFiltro)
        If dr.Count > 0 Then
            CargarRegistro(dr(0))
            Existe = True
            HayError = False
            TxtError = ""
        End If
    End Sub

    ''' <summary>
    ''' Exact lookup of the seven parts in Dt03 without a database read once Dt03 is loaded.
    ''' </summary>
    Sub Ubicar_EnDt()
        If Dt03 Is Nothing Then LeeRegxCia()
        ' Name and codes are blanked first, so on a miss the caller sees empty values instead of
        ' those from an earlier row.
        C03Nom = ""
        C03CtaE = ""
        C03CtaL = ""
        Existe = False
        ' Ct1 = 0 is taken as no key and returns with Existe False.
        If C03Ct1 = 0 Then Exit Sub
        Dim wFil As String = "C03Ct1 = " & C03Ct1
        wFil &= " and C03Ct2 = " & C03Ct2
        wFil &= " and C03Ct3 = " & C03Ct3
        wFil &= " and C03Ct4 = " & C03Ct4
        wFil &= " and C03Ct5 = " & C03Ct5
        wFil &= " and C03Ct6 = " & C03Ct6
        wFil &= " and C03Ct7 = " & C03Ct7

        Dim wDr() As DataRow = Dt03.Select(wFil)

        If wDr.Count > 0 Then
            Existe = True
            CargarRegistro(wDr(0))
        End If
    End Sub

    Sub CreaCta_Lineal_Editada()
        Dim wC1 As String = C03Ct1
        Dim wC2 As String = C03Ct2
        Dim wC3 As String = C03Ct3
        Dim wC4 As String = C03Ct4
        Dim wC5 As String = C03Ct5
        Dim wC6 As String = C03Ct6
        Dim wC7 As String = C03Ct7
        C03CtaL = ""
        C03CtaE = ""

        ' Each part is padded or cut to its width, 1,1,2,2,3,2,2; a value wider than its width
        ' loses its leading digits.
        AgregaCerosLeft(wC1, 1)
        AgregaCerosLeft(wC2, 1)
        AgregaCerosLeft(wC3, 2)
        AgregaCerosLeft(wC4, 2)
        AgregaCerosLeft(wC5, 3)
        AgregaCerosLeft(wC6, 2)
        AgregaCerosLeft(wC7, 2)
        ' The 13-digit code always includes every part, zeros included.
        C03CtaL = wC1 & wC2 & wC3 & wC4 & wC5 & wC6 & wC7
        C03CtaE = wC1
        ' The dotted form stops at the first zero part, so trailing zero groups never appear.
        If C03Ct2 = 0 Then Exit Sub
        C03CtaE &= "." & wC2
        If C03Ct3 = 0 Then Exit Sub
        C03CtaE &= "." & wC3
        If C03Ct4 = 0 Then Exit Sub
        C03CtaE &= "." & wC4
        If C03Ct5 = 0 Then Exit Sub
        C03CtaE &= "." & wC5
        If C03Ct6 = 0 Then Exit Sub
        C03CtaE &= "." & wC6
        If C03Ct7 = 0 Then Exit Sub
        C03CtaE &= "." & wC7
    End Sub

    ''' <summary>
    ''' Same conversion as CreaCta_Lineal_Editada, but on the given parts, returning through pCtaL
    ''' and pCtaE without touching the fields.
    ''' </summary>
    Sub CreaCta_Lin_Edt(ByRef pCtaL As String, ByRef pCtaE As String, pCt1 As Integer, pCt2 As Integer, pCt3 As Integer, pCt4 As Integer, pCt5 As Integer, pCt6 As Integer, pCt7 As Integer)
        Dim wC1 As String = pCt1
        Dim wC2 As String = pCt2
        Dim wC3 As String = pCt3
        Dim wC4 As String = pCt4
        Dim wC5 As String = pCt5
        Dim wC6 As String = pCt6
        Dim wC7 As String = pCt7

        pCtaL = ""
        pCtaE = ""
        AgregaCerosLeft(wC1, 1)
        AgregaCerosLeft(wC2, 1)
        AgregaCerosLeft(wC3, 2)
        AgregaCerosLeft(wC4, 2)
        AgregaCerosLeft(wC5, 3)
        AgregaCerosLeft(wC6, 2)
        AgregaCerosLeft(wC7, 2)
        pCtaL = wC1 & wC2 & wC3 & wC4 & wC5 & wC6 & wC7
        pCtaE = wC1
        ' The padded string is compared numerically, so "00" counts as zero.
        If wC2 = 0 Then Exit Sub
        pCtaE &= "." & wC2
        If wC3 = 0 Then Exit Sub
        pCtaE &= "." & wC3
        If wC4 = 0 Then Exit Sub
        pCtaE &= "." & wC4
        If wC5 = 0 Then Exit Sub
        pCtaE &= "." & wC5
        If wC6 = 0 Then Exit Sub
        pCtaE &= "." & wC6
        If wC7 = 0 Then Exit Sub
        pCtaE &= "." & wC7
    End Sub

    ''' <summary>
    ''' Leaves exactly pLargo characters, keeping the rightmost ones: "5" at width 3 becomes "005",
    ''' "123" at width 2 becomes "23".
    ''' </summary>
    Sub AgregaCerosLeft(ByRef pDatos As String, pLargo As Integer)
        If pDatos.Length = pLargo Then Exit Sub
        If pDatos.Length < pLargo Then
            ' Three zeros are enough because every caller passes a width of at most 3.
            pDatos = "000" & pDatos
        End If
        pDatos = pDatos.Remove(0, pDatos.Length - pLargo)
    End Sub

    ''' <summary>
    ''' Splits a 13-digit code back into the seven parts and also returns the trimmed, padded code
    ''' through pCtaL.
    ''' </summary>
    Sub CreaCta_Separada(ByRef pCtaL As String, ByRef pCt1 As Integer, ByRef pCt2 As Integer, ByRef pCt3 As Integer, ByRef pCt4 As Integer, ByRef pCt5 As Integer, ByRef pCt6 As Integer, ByRef pCt7 As Integer)
        Dim wC1 As String = ""
        Dim wC2 As String = ""
        Dim wC3 As String = ""
        Dim wC4 As String = ""
        Dim wC5 As String = ""
        Dim wC6 As String = ""
        Dim wC7 As String = ""

        pCtaL = pCtaL.Trim
        ' Short codes are padded on the right: "1102" becomes "1102000000000", which gives 1, 1,
        ' 2, 0, 0, 0, 0.
        If pCtaL.Length < 13 Then
            pCtaL = pCtaL & "0000000000000"
            pCtaL = pCtaL.Substring(0, 13)
        End If
        ' Offsets 0,1,2,4,6,9,11 match the widths used when building the code; characters past the
        ' 13th are ignored, and each slice must be digits only for the Integer conversion.
        wC1 = pCtaL.Substring(0, 1)
        wC2 = pCtaL.Substring(1, 1)
        wC3 = pCtaL.Substring(2, 2)
        wC4 = pCtaL.Substring(4, 2)
        wC5 = pCtaL.Substring(6, 3)
        wC6 = pCtaL.Substring(9, 2)
        wC7 = pCtaL.Substring(11, 2)

        pCt1 = wC1
        pCt2 = wC2
        pCt3 = wC3
        pCt4 = wC4
        pCt5 = wC5
        pCt6 = wC6
        pCt7 = wC7
    End Sub

    ''' <summary>
    ''' Returns a 9-character code: a group of 0 gives nine zeros, otherwise 2 group digits and 7
    ''' aux digits, so group 3 and aux 45 give "030000045".
    ''' </summary>
    Sub Arma_AuxL(ByRef pLin As String, ByRef pGru As Integer, ByRef pAux As Integer)
        If pGru = 0 Then
            pLin = "000000000"
        Else
            ' Zeros are prepended, then only the rightmost 2 and 7 digits are kept.
            Dim wG As String = "00" & pGru
            Dim wA As String = "0000000" & pAux
            If wG.Length > 2 Then wG = wG.Substring(wG.Length - 2, 2)
            If wA.Length > 7 Then wA = wA.Substring(wA.Length - 7, 7)
            pLin = wG & wA

        End If
    End Sub

    ''' <summary>
    ''' Returns the code padded to 2 characters followed by each level as 2 digits: "A", 1, 2, 10, 0
    ''' gives "A 01021000".
    ''' </summary>
    Sub Arma_CdCL(ByRef pLin As String, ByRef pCdC As String, ByRef pNv1 As Integer, ByRef pNv2 As Integer, ByRef pNv3 As Integer, ByRef pNv4 As Integer)
        Dim wCdC As String = pCdC.Trim
        Dim wN1 As String = pNv1
        Dim wN2 As String = pNv2
        Dim wN3 As String = pNv3
        Dim wN4 As String = pNv4

        ' A blank code ignores the levels and gives two spaces and eight zeros.
        If wCdC = "" Then
            pLin = "  00000000"
        Else
            ' Nothing is cut here, so a code over 2 characters or a level over 99 makes the result
            ' longer than 10.
            If wCdC.Length < 2 Then wCdC = wCdC & " "
            If wN1.Length < 2 Then wN1 = "0" & wN1
            If wN2.Length < 2 Then wN2 = "0" & wN2
            If wN3.Length < 2 Then wN3 = "0" & wN3
            If wN4.Length < 2 Then wN4 = "0" & wN4
            pLin = wCdC & wN1 & wN2 & wN3 & wN4
        End If
    End Sub

    ''' <summary>
    ''' Counts the joined Con11Sal rows under the current key prefix, leaving the count in wCan11
    ''' and Existe True when the query returns a row.
    ''' </summary>
    Sub ContarCon11Sal()
        strFiltro = "C11Cia = " & ConDTMem.wCon01c.C01Cia
        If C03Ct1 > 0 Then strFiltro &= " and C11Ct1 = " & C03Ct1
        If C03Ct2 > 0 Then strFiltro &= " and C11Ct2 = " & C03Ct2
        If C03Ct3 > 0 Then strFiltro &= " and C11Ct3 = " & C03Ct3
        If C03Ct4 > 0 Then strFiltro &= " and C11Ct4 = " & C03Ct4
        If C03Ct5 > 0 Then strFiltro &= " and C11Ct5 = " & C03Ct5
        If C03Ct6 > 0 Then strFiltro &= " and C11Ct6 = " & C03Ct6
        If C03Ct7 > 0 Then strFiltro &= " and C11Ct7 = " & C03Ct7

        ' strTabla carries a complete SELECT, using the C11 filter above inside a Count subquery
        ' grouped by C01Cta.
        strTabla = "Select C01Cta, " &
                  "(Select Count(*) From " & tCon01Cia &
                  "Inner join " & tCon11Sal & "on C11Cia=C01Cia where " & strFiltro & ") as C11Canti " &
                  "From " & tCon01Cia & "Where C01Cta = " & ConDTMem.wCon01c.C01Cia &
                  " Group By C01Cta "
        Existe = False
        wCan11 = 0
        ' Dw03 is replaced by this query's result, so an earlier filtered view is lost.
        Dw03 = Conex.LeerLibre(strTabla)
        If Dw03.Rows.Count > 0 Then
            Existe = True
            ' The bang operator reads column C11Canti of the first row.
            wCan11 = Dw03.Rows(0)!C11Canti
        End If
    End Sub

    Sub Crea_Cta_AutoCompletar()
        CtaAC = New AutoCompleteStringCollection()
        ' Only rows with C03Top = 'M' become entries.
        Dim wFil As String = "C03Top = 'M'"
        dr = Dt03.Select(wFil)

        For A = 0 To dr.Count - 1
            CtaAC.Add(dr(A)!C03CtaE & ": " & dr(A)!C03Nom.trim)
        Next
    End Sub

    ''' <summary>
    ''' Splits a "code: name" entry; without a ":" the second element is missing and HayError
    ''' becomes True.
    ''' </summary>
    Sub Separa_Cta_AutoCompletar(ByRef wJunto As String, ByRef wCtaE As String, ByRef wName As String)
        wCtaE = ""
        wName = ""
        Try
            ' Only the text between the first and second ":" is kept as the name.
            Dim wStr() As String = Split(wJunto, ":")
            wCtaE = wStr(0).Trim
            wName = wStr(1).Trim
            HayError = False
        Catch
            HayError = True
        End Try
    End Sub

    ''' <summary>
    ''' Doubles single quotes for SQL text; Nothing gives "".
    ''' </summary>
    Private Function Comillas(pTexto As String) As String
        If pTexto Is Nothing Then Return ""
        Return pTexto.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Called before every insert or update, so C03FMod and C03Clan are always written with current
    ''' values.
    ''' </summary>
    Private Sub PonAuditoria()
        C03FMod = ConDTMem.wCon00a.C00Hoy
        C03Clan = SegSagu.Wp03a.P03aNombre
        ' C03Clan is cut to 20 characters before being written.
        If C03Clan.Length > 20 Then C03Clan = C03Clan.Substring(0, 20)
    End Sub

End Class
