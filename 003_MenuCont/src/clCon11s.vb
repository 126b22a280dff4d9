' Reads, writes and aggregates rows of the Con11Sal balance table. Each row is keyed by company,
' seven account segments, an auxiliary (Ide, Aux), a cost center (CdC, Nv1 to Nv4), a year and a
' period, with text forms CtaL, AuxL and CdcL. LeeReg_G and CargarRegistro fill the public C11
' fields, and GrabaReg and EliminaReg write or delete by them. The Armar_Balance_* methods build
' SQL joining Con11Sal to the chart (Con03) and the auxiliary, cost-center, concept and detail
' tables, run it through Conex.LeerLibre and leave the result in Dt11s. Actualiza_Mayor and the
' Ejecuta_Update_* methods add or subtract Con13Det amounts into the balances, and
' Crea_Saldos_Nuevo_Ejercicio carries prior-year totals into period 0 of a new year.
Imports SaguComun

Public Class clCon11s
    ''' <summary>
    ''' Pieces of the last single-table statement. ModificarComun reuses whatever strTabla,
    ''' strValores and strFiltro earlier calls left here, so the order of calls decides what it
    ''' updates.
    ''' </summary>
    Private strTabla As String
    Private strCampos As String
    Private strValores As String
    Private strFiltro As String
    Private strOrden As String

    ''' <summary>
    ''' StrLibre holds the full text of free-form queries and updates. StrComando holds one fragment
    ''' that a private Armar_Balance_* helper builds and its caller appends to StrLibre.
    ''' </summary>
    Private StrLibre As String = ""
    Private StrComando As String = ""
    ''' <summary>
    ''' Join condition written by Arma_Filtro_Nivel and read right after by the balance queries that
    ''' call it.
    ''' </summary>
    Private FiltroNivel As String

    Public ww13 As clCon13

    ''' <summary>
    ''' Holds the result of the most recent read. Every query method replaces it, so callers must
    ''' copy what they need before the next call.
    ''' </summary>
    Public Dt11s As DataTable = Nothing
    Public Dr As DataRow
    ''' <summary>
    ''' Set only by LeeReg_G, which clears it before the lookup and sets it on a hit.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public HayError As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' Voucher id received by Actualiza_Mayor, kept for the detail lookup.
    ''' </summary>
    Private SavIdeCpb As Integer = 0

    ''' <summary>
    ''' Company taken from ConDTMem when the instance is created. Armar_Balance_Cta_Aux_CdC reloads
    ''' it before building its query, so a company change after construction is picked up there.
    ''' </summary>
    Private wCia_n As Integer = ConDTMem.wCon01c.C01Cia
    ''' <summary>
    ''' Constant emitted as C13EyP in the summary branches of Armar_Balance_Cta_Aux_CdC: year times
    ''' 100 plus the final period.
    ''' </summary>
    Private wEyP_j As Integer
    ''' <summary>
    ''' Total number of union levels (9, or 10 with detail) and the level currently being built.
    ''' </summary>
    Private wNiv_T As Integer
    Private wNiv_n As Integer
    ''' <summary>
    ''' Level as text and the alias "a" plus that level. Armar_Balance_Wrk sets them and
    ''' Armar_Balance_Chg reads them, so Wrk must run first for each level.
    ''' </summary>
    Private wNiv_a As String
    Private wNiv_2 As String
    ''' <summary>
    ''' Join fragments for the chart, prior-balance and period-movement tables, rebuilt per level by
    ''' Armar_Balance_Wrk with @-placeholders still in them.
    ''' </summary>
    Private WcCon03a As String
    Private WcSalAnt As String
    Private WcDebHab As String
    ''' <summary>
    ''' Field image of one Con11Sal row: numeric key parts, their text forms, year, period, debit
    ''' and credit amounts, a second amount pair suffixed D, and a count.
    ''' </summary>
    Public C11Cia As Integer = 0
    Public C11Ct1 As Integer = 0
    Public C11Ct2 As Integer = 0
    Public C11Ct3 As Integer = 0
    Public C11Ct4 As Integer = 0
    Public C11Ct5 As Integer = 0
    Public C11Ct6 As Integer = 0
    Public C11Ct7 As Integer = 0
    Public C11CtaL As String = " "
    Public C11Ide As Integer = 0
    Public C11Aux As Integer = 0
    Public C11AuxL As String = " "
    Public C11CdC As String = " "
    Public C11Nv1 As Integer = 0
    Public C11Nv2 As Integer = 0
    Public C11Nv3 As Integer = 0
    Public C11Nv4 As Integer = 0
    Public C11CdcL As String = " "
    Public C11Ejr As Integer = 0
    Public C11Pdo As Integer = 0
    Public C11Deb As Decimal = 0
    Public C11Hab As Decimal = 0
    Public C11DebD As Decimal = 0
    Public C11HabD As Decimal = 0
    Public C11Can As Integer = 0

    ''' <summary>
    ''' Receives the second output of CreaCta_Lin_Edt in Crea_Saldos_Nuevo_Ejercicio; it is not part
    ''' of the stored row.
    ''' </summary>
    Public C11CtaE As String = " "

    ''' <summary>
    ''' Each table name ends in a space because statements append an alias or keyword right after
    ''' it. For example, tCon11s &amp; "b" gives "Con11Sal b" and "Update " &amp; tCon11s &amp; "Set
    ''' " gives "Update Con11Sal Set". Dropping the space would fuse the words.
    ''' </summary>
    Private tCon01c As String = "Con01Cia "
    Private tCon03a As String = "Con03 "
    Private tCon05c As String = "Con05CdC "
    Private tCon06a As String = "Con06Aux "
    Private tCon07c As String = "Con07Cpt "
    Private tCon12c As String = "Con12Cpb "
    Private tCon13d As String = "Con13Det "
    Private tCon11s As String = "Con11Sal "

    Public Sub New()
        ' With engine 3, every table name gets the value of SegSagu.Wp01a.P01LConD and a dot in
        ' front, so every later statement built from these names is qualified. The trailing space
        ' stays at the end.
        If Conex.parCualMotor = 3 Then
            tCon01c = SegSagu.Wp01a.P01LConD & "." & tCon01c
            tCon03a = SegSagu.Wp01a.P01LConD & "." & tCon03a
            tCon05c = SegSagu.Wp01a.P01LConD & "." & tCon05c
            tCon06a = SegSagu.Wp01a.P01LConD & "." & tCon06a
            tCon07c = SegSagu.Wp01a.P01LConD & "." & tCon07c
            tCon12c = SegSagu.Wp01a.P01LConD & "." & tCon12c
            tCon13d = SegSagu.Wp01a.P01LConD & "." & tCon13d
            tCon11s = SegSagu.Wp01a.P01LConD & "." & tCon11s
        End If
        strTabla = ""
        strCampos = ""
        strFiltro = ""
    End Sub

    ''' <summary>
    ''' Looks up one row by company, the three text keys, year and period, with single quotes in
    ''' text doubled. On a hit, Existe becomes True and the first row loads into the fields. On a
    ''' miss, the fields keep whatever they held before.
    ''' </summary>
    Public Sub LeeReg_G()
        Existe = False
        strTabla = tCon11s
        strCampos = "*"
        strFiltro = "C11Cia=" & C11Cia &
                    " and C11CtaL='" & Replace(C11CtaL, "'", "''") & "'" &
                    " and C11AuxL='" & Replace(C11AuxL, "'", "''") & "'" &
                    " and C11CdCL='" & Replace(C11CdcL, "'", "''") & "'" &
                    " and C11Ejr=" & C11Ejr &
                    " and C11Pdo=" & C11Pdo
        strOrden = " Order by C11Cia, C11CtaL, C11AuxL, C11CdcL, C11Ejr, C11pdo"

        Dt11s = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt11s.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt11s.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Builds the join between Con11Sal b and Con03 a on the first pNiv segments. For example, pNiv
    ''' 3 matches Ct1 to Ct3, so balance rows of every sub-account under a level-3 chart entry add
    ''' into that entry. Zero or less leaves the string empty, and values above 7 behave like 7.
    ''' </summary>
    Private Sub Arma_Filtro_Nivel(ByVal pNiv As Integer)
        FiltroNivel = ""
        If pNiv >= 1 Then FiltroNivel &= " and b.C11CT1 = a.C03CT1 "
        If pNiv >= 2 Then FiltroNivel &= " and b.C11CT2 = a.C03CT2"
        If pNiv >= 3 Then FiltroNivel &= " and b.C11CT3 = a.C03CT3"
        If pNiv >= 4 Then FiltroNivel &= " and b.C11CT4 = a.C03CT4"
        If pNiv >= 5 Then FiltroNivel &= " and b.C11CT5 = a.C03CT5"
        If pNiv >= 6 Then FiltroNivel &= " and b.C11CT6 = a.C03CT6"
        If pNiv >= 7 Then FiltroNivel &= " and b.C11CT7 = a.C03CT7"
    End Sub

    ''' <summary>
    ''' Three-part union for a four-column balance. The '0' rows carry zero amounts for each T or M
    ''' chart entry with C03flg below pNiv. The '1' rows hold the net of period pPdo - 1 and the '3'
    ''' rows hold the debits and credits of pPdo, both for each chart entry with C03flg up to pNiv.
    ''' Sorting by C03CtaE then wTot keeps an account's rows together, header first.
    ''' </summary>
    Public Sub Armar_Balance_Cta_4c(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdo As Integer)
        ' Must run before the text is built, since FiltroNivel is spliced into both joined
        ' branches.
        Arma_Filtro_Nivel(pNiv)
        StrLibre = ""
        ' The chart is filtered on C01Cta while the balance join uses C01Cia, so the two company
        ' values are read separately from ConDTMem.
        StrLibre &= "select C03CtaE, c03flg, C03Top, C03NOM, '0' as wTot,   
                         0.0 as C11PdoAnt, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct, 0.0 as c11MonDeb, 0.0 as c11MonHab from " & tCon03a & " a where " &
                                          "C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                          " And C03Top In ('T', 'M') And C03flg < " & pNiv &
                                          " group by C03CTAE, c03flg, C03Top, C03NOM "
        ' pPdo - 1 is computed before concatenation because & binds looser than -. For example,
        ' pPdo 5 reads period 4 and pPdo 1 reads period 0.
        StrLibre &= " union select C03CTAE, c03flg, C03Top, C03NOM, '1' as wTot,   
                         sum(C11Deb-C11Hab) as c11PdoAnt, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct, 0.0 as c11MonDeb, 0.0 as c11MonHab from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b " &
                                                  "On b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " And b.C11Ejr = " & pEjr &
                                                  " And b.C11PDO = " & pPdo - 1 &
                                                  " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv &
                                                  " group by C03CTAE, c03flg, C03Top, C03NOM "
        StrLibre &= " union select C03CTAE, c03flg, C03Top, C03NOM, '3' as wTot, 
                         0.0 as C11PdoAnt, sum(C11deb) as C11DebPdo, sum(C11Hab) as C11HabPdo, 0.0 as C11SalAct, 0.0 as c11MonDeb, 0.0 as c11MonHab from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " and b.C11Ejr = " & pEjr & " And b.C11PDO = " & pPdo & " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv & " group by C03CTAE, c03flg, C03Top, C03NOM Order by C03CTAE, wTot"

        Dt11s = Conex.LeerLibre(StrLibre)
        ' IndicadorRuptura is added as an empty Int32 column; nothing here fills it.
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub
    ''' <summary>
    ''' Six-column variant. The '1' rows hold the net of period 0, the '2' rows the debits and
    ''' credits of periods 1 to pPdo, and the '3' rows those of pPdo alone, with the same header
    ''' rows as the four-column version. The ByRef parameters are not changed here.
    ''' </summary>
    Public Sub Armar_Balance_Cta_6c(ByRef pNiv As Integer, ByRef pEjr As Integer, ByRef pPdo As Integer)
        Arma_Filtro_Nivel(pNiv)
        StrLibre = ""
        StrLibre &= "select C03CtaE, c03flg, C03Top, C03NOM, '0' as wTot,   
                     0.0 as C11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr, 0.0 as C11PdoAnt, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct from " & tCon03a & " a where " &
                                          "C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                          " And C03Top In ('T', 'M') And C03flg < " & pNiv &
                                          " group by C03CTAE, c03flg, C03Top, C03NOM "
        StrLibre &= " union select C03CTAE, c03flg, C03Top, C03NOM, '1' as wTot,   
                                sum(C11Deb-C11Hab) as c11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr, 0.0 as C11PdoAnt, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b " &
                                                  "On b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " And b.C11Ejr = " & pEjr &
                                                  " And b.C11PDO = 0 " &
                                                  " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv &
                                                  " group by C03CTAE, c03flg, C03Top, C03NOM "
        ' Period range 1 to pPdo. For example, pPdo 3 sums periods 1, 2 and 3, so period pPdo is
        ' counted both here and in the '3' branch.
        StrLibre &= " union select C03CTAE, c03flg, C03Top, C03NOM, '2' as wTot,
                                0.0 as C11SalAnt, sum(c11Deb) as c11DebEjr, sum(c11Hab) as c11HabEjr, 0.0 as C11PdoAnt, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b " &
                                                  "On b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " And b.C11Ejr = " & pEjr &
                                                  " And b.C11PDO > 0 And b.C11PDO <= " & pPdo &
                                                  " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv &
                                                  " group by C03CTAE, c03flg, C03Top, C03NOM "
        StrLibre &= " union select C03CTAE, c03flg, C03Top, C03NOM, '3' as wTot, 
                                0.0 as C11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr,  0.0 as C11PdoAnt, sum(C11deb) as C11DebPdo, sum(C11Hab) as C11HabPdo, 0.0 as C11SalAct from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " and b.C11Ejr = " & pEjr & " And b.C11PDO = " & pPdo & " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv & " group by C03CTAE, c03flg, C03Top, C03NOM Order by C03CTAE, wTot"
        Dt11s = Conex.LeerLibre(StrLibre)
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub

    ''' <summary>
    ''' Union of every chart entry with per account-line and auxiliary rows. Chart rows have
    ''' C03TotReg 0 and zero amounts. Balance rows have C03TotReg 1 and C03Flg 11 for the opening
    ''' balance, 12 for year-to-date debits and credits, and 13 for the single period pPdo with its
    ''' net.
    ''' </summary>
    Public Sub Armar_Balance_Cta_Aux(ByVal pEjr As Integer, ByVal pPdo As Integer)
        StrLibre = ""
        StrLibre &= "Select     C03Cia, C03CtaL, C03CtaE, C03Flg, C03NOM, 0 as C03TotReg, 0 As C11Ide, 0 As C11AUX, " &
                                "' ' as C06NOM, 0.0 as C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, 0.0 as C11SalAct, " &
                                "0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo From " & tCon03a & "a " &
                                "where C03Cia = " & ConDTMem.wCon01c.C01Cta

        StrLibre &= " Union "
        ' C11Aux is returned as a composite: Ide 2 and Aux 345 become 20000345, so one column
        ' orders and identifies the auxiliary. Periods below 1 feed the opening balance.
        StrLibre &= "Select     C11Cia As C03Cia, C11CtaL As C03CtaL, ' ' as C03CtaE,  11 As C03Flg, ' ' As C03Nom, 1 As C03TotReg, C11Ide, (C11Ide*10000000)+C11Aux as C11Aux, " &
                            "Trim(C06Nom) As C06Nom, Sum(C11Deb-C11Hab) as C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, 0.0 as C11SalAct, 0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo " &
                            "From " & tCon11s & "b Left Join " & tCon06a & "c on c.C06Cia=b.C11Cia And c.C06Ide=b.C11Ide And c.C06Aux=b.C11Aux " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO < 1 Group by C11Cia, C11CtaL, C11Ide, C11Aux, C06Nom  "

        StrLibre &= " Union "
        ' The vbTab after Select is only whitespace in the SQL text. Periods 1 to pPdo feed these
        ' totals.
        StrLibre &= "Select " & vbTab & "C11Cia As C03Cia, C11CtaL As C03CtaL, ' ' as C03CtaE,  12 As C03Flg, ' ' As C03Nom, 1 As C03TotReg, C11Ide, (C11Ide*10000000)+C11Aux as C11Aux, " &
                            "Trim(C06Nom) As C06Nom, 0.0 As C11SalAnt, Sum(C11Deb) As C11DebEjr, Sum(C11Hab) As C11HabEjr, 0.0 as C11SalAct, 0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo " &
                            "From " & tCon11s & "b Left Join " & tCon06a & "c on c.C06Cia=b.C11Cia and c.C06Ide=b.C11Ide and c.C06Aux=b.C11Aux " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO > 0  And C11Pdo <= " & pPdo & " Group by C11Cia, C11CtaL, C11Ide, C11Aux, C06Nom "

        StrLibre &= " Union "
        ' Only period pPdo, with its own net in C11SalPdo.
        StrLibre &= "Select " & vbTab & "C11Cia as C03Cia, C11CtaL as C03CtaL, ' ' as C03CtaE,  13 As C03Flg, ' ' As C03Nom, 1 As C03TotReg, C11Ide, (C11Ide*10000000)+C11Aux as C11Aux, " &
                            "Trim(C06Nom) As C06Nom, 0.0 As C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, 0.0 as C11SalAct, 0.0 as C11PdoAnt, Sum(C11Deb) As C11DebPdo, Sum(C11Hab) As C11HabPdo, Sum(C11Deb-C11Hab) as C11SalPdo " &
                            "From " & tCon11s & "b Left Join " & tCon06a & "c on c.C06Cia=b.C11Cia And c.C06Ide=b.C11Ide And c.C06Aux=b.C11Aux " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO = " & pPdo & " Group by C11Cia, C11CtaL, C11Ide, C11Aux, C06Nom "

        ' Within one C03Cia and C03CtaL, chart rows carry C11Ide 0 and C11Aux 0, so they sort
        ' ahead of balance rows with a positive composite. Each auxiliary's rows then follow in
        ' flag order 11, 12, 13.
        StrLibre &= " Order by C03Cia, C03CTAL, C11Ide, C11aux, C03Flg "
        Dt11s = Conex.LeerLibre(StrLibre)
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub

    ''' <summary>
    ''' Builds one WITH query. For each level it adds a prior-balance CTE and a period-movement CTE,
    ''' then a UNION of one summary branch per level: 1 to 7 for account levels, 8 for auxiliaries,
    ''' 9 for cost centers, and with VerDetalle "S" a level 10 that lists Con13Det debit and credit
    ''' lines. The final sort interleaves all levels per account.
    ''' </summary>
    Public Sub Armar_Balance_Cta_Aux_CdC(ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal VerDetalle As String, ByVal pFechaHas As String)
        wCia_n = ConDTMem.wCon01c.C01Cia
        ' For example, pEjr 7 and pPdoH 12 give 712, stamped on every summary row as C13EyP.
        wEyP_j = pEjr * 100 + pPdoH
        wNiv_T = 9
        If VerDetalle = "S" Then wNiv_T = 10

        ' First loop builds the CTE list. Levels 1 to 9 get SaldoAnt and MonDbHab, and level 10
        ' only MonDbHab10.
        StrLibre = "With "
        wNiv_n = 0
        Do While wNiv_n < wNiv_T
            wNiv_n += 1
            If wNiv_n < 10 Then
                Armar_Balance_SaldoAnt(wNiv_n, pEjr, pPdoD)
                StrLibre &= StrComando & ", "
                Armar_Balance_SalDbHab(wNiv_n, pEjr, pPdoD, pPdoH)
                StrLibre &= StrComando
                ' A comma follows each CTE except the last. With wNiv_T 9 the list ends after
                ' MonDbHab9, and with 10 it ends after MonDbHab10, so no trailing comma reaches
                ' the SELECT.
                If wNiv_n < wNiv_T Then
                    StrLibre &= ", "
                Else
                    StrLibre &= " "
                End If
            End If
            ' MonDbHab10 groups by the same columns as level 9, because the column loop in
            ' Armar_Balance_SalDbHab adds nothing for index 10. Armar_Balance_Det joins it on that
            ' full key.
            If wNiv_n = 10 Then
                wNiv_n = 10
                Armar_Balance_SalDbHab(wNiv_n, pEjr, pPdoD, pPdoH)
                StrLibre &= StrComando & " "
            End If
        Loop
        ' Second loop builds the union branches in level order, placing "UNION " before every
        ' branch except the first.
        wNiv_n = 0
        Do While wNiv_n < wNiv_T
            If wNiv_n > 0 Then StrLibre &= "UNION "
            wNiv_n += 1
            ' Cleared so that at level 10, where none of the three builders runs, no stale
            ' fragment from level 9 is appended again.
            StrComando = ""
            ' Must precede the branch builders, because they splice in WcCon03a, WcSalAnt and
            ' WcDebHab and Armar_Balance_Chg reads wNiv_a and wNiv_2 set here.
            Armar_Balance_Wrk(wNiv_n, pEjr, pPdoD, pPdoH, pFechaHas)
            If wNiv_n < 8 Then Armar_Balance_1a7(wNiv_n, pEjr, pPdoD, pPdoH, pFechaHas)
            If wNiv_n = 8 Then Armar_Balance_Aux(wNiv_n, pEjr, pPdoD, pPdoH, pFechaHas)
            If wNiv_n = 9 Then Armar_Balance_CdC(wNiv_n, pEjr, pPdoD, pPdoH, pFechaHas)
            If StrComando.Length > 0 Then StrLibre &= StrComando
            If wNiv_n = 10 Then
                ' The debit and credit detail branches are joined by their own UNION, since the
                ' loop's separator only goes before each level.
                Armar_Balance_Det(pEjr, pPdoD, pPdoH, "D")
                StrLibre &= StrComando
                StrLibre &= "UNION "
                Armar_Balance_Det(pEjr, pPdoD, pPdoH, "H")
                StrLibre &= StrComando
            End If
        Loop
        ' Sorting by account code, then auxiliary and cost-center codes, then TotNiv, places each
        ' account's summary, auxiliary, cost-center and detail rows together. Detail lines follow
        ' by year-period and date.
        StrLibre &= " Order By C11Cia, C03CtaE, C06AuxE, C05CdCE, TotNiv, C13EyP, C13Feh, C11MonDeb, C11MonHab "

        Dt11s = Conex.LeerLibre(StrLibre)
    End Sub

    ''' <summary>
    ''' Prepares the per-level join fragments. The chart join matches exactly level pNivN. The
    ''' SaldoAnt and MonDbHab joins match company plus the same key columns the CTEs of that level
    ''' group by, so each balance row meets at most one CTE row.
    ''' </summary>
    Private Sub Armar_Balance_Wrk(ByVal pNivN As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal pFechaHas As String)
        wNiv_a = pNivN.ToString
        wNiv_2 = "a" & wNiv_a
        WcCon03a = "Inner Join " & tCon03a & "@2 " &
                       "On @2.C03Cia = " & ConDTMem.wCon01c.C01Cta &
                       " And @2.C03Flg = " & pNivN & " "
        ' The CTE name and its alias are separated by a tab, so for level 3 this reads
        ' "SaldoAnt3", tab, "@5", which later becomes w3.
        WcSalAnt = "Left Join SaldoAnt" & wNiv_a & vbTab & "@5 " &
                       "On @5.C11Cia=@1.C11Cia "
        WcDebHab = "Left Join MonDbHab" & wNiv_a & vbTab & "@6 " &
                       "On @6.C11Cia=@1.C11Cia "
        Dim ix As Integer = 0
        Do While ix < pNivN
            ix += 1
            ' Segments 1 to 7 go into all three joins. Index 8 adds Ide and Aux and index 9 adds
            ' the cost-center parts, only to the CTE joins, because WcCon03a is used only by
            ' Armar_Balance_1a7.
            If ix < 8 Then
                WcCon03a &= "And @2.C03Ct" & ix.ToString & " = @1.C11Ct" & ix.ToString & " "
                WcSalAnt &= "And @5.C11Ct" & ix.ToString & " = @1.C11Ct" & ix.ToString & " "
                WcDebHab &= "And @6.C11Ct" & ix.ToString & " = @1.C11Ct" & ix.ToString & " "
            End If
            If ix = 8 Then
                WcSalAnt &= "And @5.C11Ide = @1.C11Ide And @5.C11Aux = @1.C11Aux "
                WcDebHab &= "And @6.C11Ide = @1.C11Ide And @6.C11Aux = @1.C11Aux "
            End If
            If ix = 9 Then
                WcSalAnt &= "And @5.C11CdC = @1.C11CdC And @5.C11Nv1 = @1.C11Nv1 And @5.C11Nv2 = @1.C11Nv2 And @5.C11Nv3 = @1.C11Nv3 And @5.C11Nv4 = @1.C11Nv4 "
                WcDebHab &= "And @6.C11CdC = @1.C11CdC And @6.C11Nv1 = @1.C11Nv1 And @6.C11Nv2 = @1.C11Nv2 And @6.C11Nv3 = @1.C11Nv3 And @6.C11Nv4 = @1.C11Nv4 "
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Summary branch for account levels 1 to 7: one row per chart entry of that level, with the
    ''' prior balance and period movements from the CTEs and C11SalAct as the net of every period up
    ''' to pPdoH in the year, period 0 included.
    ''' </summary>
    Private Sub Armar_Balance_1a7(ByVal pNivN As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal pFechaHas As String)
        ' The 14 output columns must keep this count and order, since every UNION branch lines up
        ' by position. Fixed values fill the auxiliary, cost-center, date and voucher slots.
        StrComando = "Select @1.C11Cia, @2.C03CtaE, @2.C03Nom, " & pNivN & " As TotNiv, " &
                         "' ' as C06AuxE, ' ' as C05CdCE, " & wEyP_j & " As C13EyP, " &
                         "'" & Replace(pFechaHas, "'", "''") & "' As C13FEH, 0 as C13TipCpb, ' ' as C07Nom, " &
                         "@5.C11SalAnt, " &
                         "@6.C11MonDeb, @6.C11MonHab, Sum(@1.C11Deb - @1.C11Hab) as C11SalAct " &
                         "From " & tCon11s & "@1 " & WcCon03a & WcSalAnt & WcDebHab &
                         "Where @1.C11Cia = " & wCia_n & " And @1.C11Ejr = " & pEjr & " And @1.C11Pdo <= " & pPdoH & " "
        ' The CTE values are in the grouping, because their join key is already part of the group,
        ' so they add no extra rows.
        StrComando &= "Group by @1.C11Cia, @2.C03CtaE, @2.C03Nom, C11SalAnt, C11MonDeb, C11MonHab "
        Armar_Balance_Chg(StrComando)
    End Sub

    ''' <summary>
    ''' Level 8 branch: one row per account and auxiliary with an auxiliary number above zero. The
    ''' auxiliary name is indented by six spaces in the C03Nom column.
    ''' </summary>
    Private Sub Armar_Balance_Aux(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal pFechaHas As String)
        StrComando = "Select @1.C11Cia, @2.C03CtaE, ('      ' + Trim(C06Nom)) as C03Nom, " & pNiv & " As TotNiv, " &
                     "C06AuxE, ' ' as C05CdCE, " & wEyP_j & " As C13EyP, '" & Replace(pFechaHas, "'", "''") & "' As C13FEH, " &
                     "0 as C13TipCpb, ' ' as C07Nom, @5.C11SalAnt, @6.C11MonDeb, @6.C11MonHab, " &
                     "Sum(@1.C11Deb - @1.C11Hab) as C11SalAct From " & tCon11s & "@1 " &
                     "Left Join " & tCon03a & "@2 On @2.C03Cia = " & ConDTMem.wCon01c.C01Cta &
                     " And @2.C03Ct1=@1.C11Ct1 And @2.C03Ct2=@1.C11Ct2 And @2.C03Ct3=@1.C11Ct3 " &
                     "And @2.C03Ct4=@1.C11Ct4 And @2.C03Ct5=@1.C11Ct5 And @2.C03Ct6=@1.C11Ct6 And @2.C03Ct7=@1.C11Ct7 " &
                     "Left Join " & tCon06a & "@3 On @3.C06Cia=@1.C11Cia And @3.C06Ide=@1.C11Ide And @3.C06Aux=@1.C11Aux " &
                     WcSalAnt & WcDebHab &
                     "Where @1.C11Cia = " & wCia_n & " And @1.C11Ejr = " & pEjr & " And @1.C11Pdo <= " & pPdoH & " And @1.C11Aux > 0 "
        ' Chart and auxiliary data come from left joins on all seven segments and on Cia, Ide and
        ' Aux, so a balance row with no match keeps its sums and shows empty names.
        StrComando &= "Group by @1.C11Cia, @2.C03CtaE, C06Nom, C06AuxE, C11SalAnt, C11MonDeb, C11MonHab "
        Armar_Balance_Chg(StrComando)
    End Sub

    ''' <summary>
    ''' Level 9 branch: one row per account and cost center with Nv1 above zero. The cost-center
    ''' name is indented by six spaces and the join on Con05 covers CdC and all four Nv parts.
    ''' </summary>
    Private Sub Armar_Balance_CdC(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal pFechaHas As String)
        StrComando = "Select @1.C11Cia, @2.C03CtaE, ('      ' + Trim(C05Nom)) as C03Nom, " & pNiv & " As TotNiv, " &
                     "' ' as C06AuxE, C05CdCE, " & wEyP_j & " As C13EyP, '" & Replace(pFechaHas, "'", "''") & "' As C13FEH, " &
                     "0 as C13TipCpb, ' ' as C07Nom, @5.C11SalAnt, @6.C11MonDeb, @6.C11MonHab, " &
                     "Sum(@1.C11Deb - @1.C11Hab) as C11SalAct " &
                     "From " & tCon11s & "@1 " &
                     "Left Join " & tCon03a & "@2 On @2.C03Cia = " & ConDTMem.wCon01c.C01Cta &
                     " And @2.C03Ct1=@1.C11Ct1 And @2.C03Ct2=@1.C11Ct2 And @2.C03Ct3=@1.C11Ct3 " &
                     "And @2.C03Ct4=@1.C11Ct4 And @2.C03Ct5=@1.C11Ct5 And @2.C03Ct6=@1.C11Ct6 And @2.C03Ct7=@1.C11Ct7 " &
                     "Left Join " & tCon05c & "@4 On @4.C05Cia=@1.C11Cia And @4.C05CdC=@1.C11CdC And @4.C05Nv1=@1.C11Nv1 " &
                     "And @4.C05Nv2=@1.C11Nv2 And @4.C05Nv3=@1.C11Nv3 And @4.C05Nv4=@1.C11Nv4 " &
                     WcSalAnt & WcDebHab &
                     "Where @1.C11Cia = " & wCia_n & " And @1.C11Ejr = " & pEjr & " And @1.C11Pdo <= " & pPdoH & " And @1.C11Nv1 > 0 "
        StrComando &= "Group by @1.C11Cia, @2.C03CtaE, C05Nom, C05CdCE, C11SalAnt, C11MonDeb, C11MonHab "
        Armar_Balance_Chg(StrComando)
    End Sub

    ''' <summary>
    ''' Detail branch over Con13Det lines of year pEjr between periods pPdoD and pPdoH with C13DoH
    ''' equal to pDeHa. It only works inside the WITH built by Armar_Balance_Cta_Aux_CdC, since it
    ''' reads MonDbHab10 and the level-10 alias suffix.
    ''' </summary>
    Public Sub Armar_Balance_Det(ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByVal pDeHa As String)
        Dim wNiv As Integer = 0
        Dim wMonDet As String = "w" & pDeHa
        Dim wMonAgr As String = "x" & pDeHa
        Dim WcSalTot As String
        ' "D" gives TotNiv 11 with the line amount in the debit column. Anything else gives 12
        ' with it in the credit column. The other column and C11SalAnt and C11SalAct come from the
        ' MonDbHab10 totals for the line's key.
        If pDeHa = "D" Then
            wNiv = 11
            WcSalTot = "@u.C13Mon as C11MonDeb, x10.C11MonHab as C11MonHab, "
        Else
            wNiv = 12
            WcSalTot = "x10.C11MonDeb as C11MonDeb, @u.C13Mon as C11MonHab, "
        End If
        ' C13EyP is year times 100 plus period. C13TipCpb packs type and number, so type 3 and
        ' number 15 give 30000015.
        StrComando = "Select @u.C13Cia As C11Cia, C03CtaE, ' ' as C03Nom, " & wNiv & " as TotNiv, " &
                     "Coalesce(@3.C06AuxE, ' ') as C06AuxE, Coalesce(@4.C05CdCE, ' ') as C05CdCE," &
                     "((@u.C13Ejr * 100)+@u.C13Pdo) as C13EyP, @u.C13FEH, ((@u.C13Tip * 10000000)+@u.C13Cpb) as C13TipCpb, " &
                     "Trim(@7.C07Nom) as C07Nom, x10.C11MonDeb as C11SalAnt, " & WcSalTot & "x10.C11MonHab as C11SalAct " &
                     "From " & tCon13d & "@u " &
                     "Left Join " & tCon03a & "@2 On @2.C03Cia = " & ConDTMem.wCon01c.C01Cta &
                     " And @2.C03Ct1=@u.C13Ct1 And @2.C03Ct2=@u.C13Ct2 And @2.C03Ct3=@u.C13Ct3 " &
                     "And @2.C03Ct4=@u.C13Ct4 And @2.C03Ct5=@u.C13Ct5 And @2.C03Ct6=@u.C13Ct6 And @2.C03Ct7=@u.C13Ct7 " &
                     "Left Join " & tCon05c & "@4 On @4.C05Cia=@u.C13Cia And @4.C05CdC=@u.C13CdC And @4.C05Nv1=@u.C13Nv1 " &
                     "And @4.C05Nv2=@u.C13Nv2 And @4.C05Nv3=@u.C13Nv3 And @4.C05Nv4=@u.C13Nv4 " &
                     "Left Join " & tCon06a & "@3 On @3.C06Cia=@u.C13Cia And @3.C06Ide=@u.C13Ide And @3.C06Aux=@u.C13Aux " &
                     "Left Join " & tCon07c & "@7 On @7.C07Cod=@u.C13Cod " &
                     "Left Join MonDbHab10 x10 On x10.C11Cia=@u.C13Cia And x10.C11Ct1=@u.C13Ct1 " &
                     "And x10.C11Ct2=@u.C13Ct2 And x10.C11Ct3=@u.C13Ct3 And x10.C11Ct4=@u.C13Ct4 And x10.C11Ct5=@u.C13Ct5 " &
                     "And x10.C11Ct6=@u.C13Ct6 And x10.C11Ct7=@u.C13Ct7 And x10.C11Ide=@u.C13Ide And x10.C11Aux=@u.C13Aux " &
                     "And x10.C11CdC=@u.C13CdC And x10.C11Nv1=@u.C13Nv1 And x10.C11Nv2=@u.C13Nv2 And x10.C11Nv3=@u.C13Nv3 And x10.C11Nv4=@u.C13Nv4 " &
                     "Where @u.C13Cia = " & wCia_n & " And @u.C13Ejr = " & pEjr & " And @u.C13Pdo >= " & pPdoD & " And @u.C13Pdo <= " & pPdoH &
                     " And @u.C13DoH = '" & Replace(pDeHa, "'", "''") & "' "
        ' Passing pDeHa makes @7 and @u become yD and uD, or yH and uH, so the two detail branches
        ' do not share alias names.
        Armar_Balance_Chg(StrComando, pDeHa)
    End Sub

    ''' <summary>
    ''' Builds the SaldoAnt CTE of one level: net of periods before pPdoD in year pEjr, period 0
    ''' included, skipping rows whose own net is zero. The grouping grows with the level. For
    ''' example, level 2 groups by Ct1, Ct2, and level 8 by all seven segments plus Ide and Aux.
    ''' </summary>
    Private Sub Armar_Balance_SaldoAnt(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer)
        Dim wNivsss As String = pNiv.ToString
        Dim wTabla As String = "w" & wNivsss
        Dim ix As Integer = 0
        Dim wCampos As String = ""
        Do While ix < pNiv
            ix += 1
            If ix < 8 Then
                wCampos &= "C11Ct" & ix.ToString & ", "
            Else
                If ix = 8 Then wCampos &= "C11Ide, C11Aux, "
                If ix = 9 Then wCampos &= "C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, "
            End If
        Loop
        StrComando = "SaldoAnt" & wNivsss & " As(" &
                     "Select C11Cia, " & wCampos & "C11Ejr, SUM(C11Deb - C11Hab) As C11SalAnt " &
                     "From " & tCon11s & wTabla & " " &
                     "Where C11Ejr = " & pEjr & " And C11Pdo < " & pPdoD & " And (C11Deb - C11Hab) <> 0 " &
                     "Group By C11Cia, " & wCampos & "C11Ejr)"
    End Sub

    ''' <summary>
    ''' Builds the MonDbHab CTE of one level: separate debit and credit sums of periods pPdoD to
    ''' pPdoH, skipping rows with both amounts zero. The column rule matches Armar_Balance_SaldoAnt,
    ''' and both must stay in step with Armar_Balance_Wrk.
    ''' </summary>
    Private Sub Armar_Balance_SalDbHab(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer)
        Dim wNivsss As String = pNiv.ToString
        Dim wTabla As String = "x" & wNivsss
        Dim ix As Integer = 0
        Dim wCampos As String = ""
        Do While ix < pNiv
            ix += 1
            If ix < 8 Then
                wCampos &= "C11Ct" & ix.ToString & ", "
            Else
                If ix = 8 Then wCampos &= "C11Ide, C11Aux, "
                If ix = 9 Then wCampos &= "C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, "
            End If
        Loop
        StrComando = "MonDbHab" & wNivsss & " As(" &
                     "Select C11Cia, " & wCampos & "C11Ejr, SUM(C11Deb) As C11MonDeb, SUM(C11Hab) As C11MonHab " &
                     "From " & tCon11s & wTabla & " " &
                     "Where C11Ejr = " & pEjr & " And C11Pdo >= " & pPdoD & " And C11Pdo <= " & pPdoH & " And (C11Deb <> 0 or C11Hab <> 0) " &
                     "Group By C11Cia, " & wCampos & "C11Ejr)"
    End Sub

    Private Sub Armar_Balance_Chg(ByRef pComando As String, Optional ByVal pCol As String = "D")
        pComando = pComando.Replace("@1", wNiv_2)
        pComando = pComando.Replace("@2", "b" & wNiv_a)
        pComando = pComando.Replace("@3", "c" & wNiv_a)
        pComando = pComando.Replace("@4", "d" & wNiv_a)
        pComando = pComando.Replace("@5", "w" & wNiv_a)
        pComando = pComando.Replace("@6", "x" & wNiv_a)
        pComando = pComando.Replace("@7", "y" & pCol)
        pComando = pComando.Replace("@u", "u" & pCol)
    End Sub
    ''' <summary>
    ''' Same layout as Armar_Balance_Cta_Aux but per cost center. Balance rows carry the trimmed
    ''' CdC, Nv1 to Nv4 and the Con05 name, with flags 11 for periods below 1, 12 for periods 1 to
    ''' pPdo and 13 for pPdo alone.
    ''' </summary>
    Public Sub Armar_Balance_Cta_CdC(ByVal pEjr As Integer, ByVal pPdo As Integer)
        StrLibre = ""
        StrLibre &= "Select     C03Cia, C03CtaL, C03CtaE, C03Flg, C03NOM, 0 As C03TotReg, ' ' as C11CdC, " &
                                "0 As C11Nv1, 0 As C11Nv2, 0 As C11Nv3, 0 As C11Nv4, " &
                                "' ' as C05NOM, 0.0 as C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, 0.0 as C11SalAct, " &
                                "0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo " &
                                "From " & tCon03a & "a where C03Cia = " & ConDTMem.wCon01c.C01Cta

        StrLibre &= " Union "
        StrLibre &= "Select     C11Cia As C03Cia, C11CtaL As C03CtaL, ' ' as C03CtaE,  11 As C03Flg, ' ' As C03Nom, " &
                            "1 As C03TotReg, Trim(C11CdC) As C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, Trim(C05Nom) As C05Nom, " &
                            "Sum(C11Deb-C11Hab) as C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, 0.0 as C11SalAct, " &
                            "0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo " &
                            "From " & tCon11s & "b Left join " & tCon05c & "c On c.C05CIA = b.C11Cia " &
                            "And c.C05CDC = b.C11CDC And c.C05NV1 = b.C11NV1 And c.C05NV2 = b.C11NV2 " &
                            "And c.C05NV3 = b.C11NV3 And c.C05NV4 = b.C11NV4 " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO < 1 " &
                            "Group by C11Cia, C11CtaL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C05Nom "

        StrLibre &= " Union "
        StrLibre &= "Select " & vbTab & "C11Cia As C03Cia, C11CtaL As C03CtaL, ' ' as C03CtaE,  12 As C03Flg, ' ' As C03Nom, " &
                            "1 As C03TotReg, Trim(C11CdC) As C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, Trim(C05Nom) As C05Nom, " &
                            "0.0 As C11SalAnt, Sum(C11Deb) As C11DebEjr, Sum(C11Hab) As C11HabEjr, 0.0 as C11SalAct, " &
                            "0.0 as C11PdoAnt, 0.0 as C11DebPdo, 0.0 as C11HabPdo, 0.0 As C11SalPdo " &
                            "From " & tCon11s & "b Left join " & tCon05c & "c On c.C05CIA = b.C11Cia " &
                            "And c.C05CDC = b.C11CDC And c.C05NV1 = b.C11NV1 And c.C05NV2 = b.C11NV2 " &
                            "And c.C05NV3 = b.C11NV3 And c.C05NV4 = b.C11NV4 " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO > 0 " &
                            " And C11Pdo <= " & pPdo &
                            " Group by C11Cia, C11CtaL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C05Nom "

        StrLibre &= " Union "
        StrLibre &= "Select " & vbTab & "C11Cia as C03Cia, C11CtaL as C03CtaL, ' ' as C03CtaE,  13 As C03Flg, ' ' As C03Nom, " &
                            "1 As C03TotReg, Trim(C11CdC) As C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, " &
                            "Trim(C05Nom) As C05Nom, 0.0 As C11SalAnt, 0.0 as C11DebEjr, 0.0 as C11HabEjr, " &
                            "0.0 as C11SalAct, 0.0 as C11PdoAnt, Sum(C11Deb) As C11DebPdo, Sum(C11Hab) As C11HabPdo, Sum(C11Deb-C11Hab) as C11SalPdo " &
                            "From " & tCon11s & "b Left join " & tCon05c & "c On c.C05CIA = b.C11Cia " &
                            "And c.C05CDC = b.C11CDC And c.C05NV1 = b.C11NV1 And c.C05NV2 = b.C11NV2 " &
                            "And c.C05NV3 = b.C11NV3 And c.C05NV4 = b.C11NV4 " &
                            "Where C11Cia = " & ConDTMem.wCon01c.C01Cia & " and b.C11Ejr = " & pEjr & " And b.C11PDO = " & pPdo &
                            " Group by C11Cia, C11CtaL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C05Nom "

        ' Within one company and account line, the chart row has a blank CdC and zero levels, and
        ' each cost center's rows follow in flag order.
        StrLibre &= " Order by C03Cia, C03CTAL, C11CDC, C11NV1, C11NV2, C11NV3, C11NV4, C03Flg "
        Dt11s = Conex.LeerLibre(StrLibre)
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub

    ''' <summary>
    ''' Per-cost-center balance for each chart entry, with all seven segments required to match.
    ''' Header rows cover every T or M entry. Numbered rows are grouped by account and C05NOM, so
    ''' the cost-center key columns are taken with MAX within each name.
    ''' </summary>
    Public Sub Armar_Balance_Cta_CdC_6c(ByRef pEjr As Integer, ByRef pPdo As Integer)
        Arma_Filtro_Nivel(7)
        Dim wSQL As String = "select C03CtaE, c03flg, C03Top, C03NOM, ' ' as C05NOM,  '0' as wTot, " &
                        "0.0 as C11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr, 0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalAct, " &
                        "' ' as C05CDC, 0 as C05NV1, 0 as C05NV2, 0 as C05NV3, 0 as C05NV4 " &
                        "from " & tCon03a & " a " &
                        "where C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C03Top in ('T', 'M')  " &
                        "group by C03CTAE, c03flg, C03Top, C03NOM "
        ' '1' rows sum periods before pPdo, period 0 included, and put the same net in both
        ' C11SalAnt and C11SalAct.
        wSQL &= "union select C03CTAE, c03flg, C03Top, C03NOM, C05NOM, '1' as wTot, " &
                        "sum(C11Deb-C11Hab) as c11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr, " &
                        "0.0 as c11DebPdo, 0.0 as c11HabPdo, sum(C11Deb-C11Hab) as C11SalAct, " &
                        "max(c.C05CDC) as C05CDC, max(c.C05NV1) as C05NV1, max(c.C05NV2) as C05NV2, max(c.C05NV3) as C05NV3, max(c.C05NV4) as C05NV4 " &
                        "from " & tCon03a & " a " &
                        "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                   " left join " & tCon05c & " c on c.C05CIA = " & ConDTMem.wCon01c.C01Cia &
                                   " and c.C05CDC = b.C11CDC and c.C05NV1 = b.C11NV1 and c.C05NV2 = b.C11NV2 and c.C05NV3 = b.C11NV3 and c.C05NV4 = b.C11NV4 " &
                    " where C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C11Ejr = " & pEjr & " And C11PDO < " & pPdo &
                    " group by C03CTAE, c03flg, C03Top, C03NOM, C05NOM "
        ' '2' rows sum periods 1 to pPdo, giving debits, credits and their net as C11SalAct.
        wSQL &= "union select C03CTAE, c03flg, C03Top, C03NOM, C05NOM, '2' as wTot, " &
                        "0.0 as C11SalAnt, sum(c11Deb) as c11DebEjr, sum(c11Hab) as c11HabEjr, " &
                        "0.0 as c11DebPdo, 0.0 as c11HabPdo, sum(C11Deb-C11Hab) as C11SalAct,  " &
                        "max(c.C05CDC) as C05CDC, max(c.C05NV1) as C05NV1, max(c.C05NV2) as C05NV2, max(c.C05NV3) as C05NV3, max(c.C05NV4) as C05NV4 " &
                        "from " & tCon03a & " a " &
                        "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                   " left join " & tCon05c & " c on c.C05CIA = " & ConDTMem.wCon01c.C01Cia &
                                   " and c.C05CDC = b.C11CDC and c.C05NV1 = b.C11NV1 and c.C05NV2 = b.C11NV2 and c.C05NV3 = b.C11NV3 and c.C05NV4 = b.C11NV4 " &
                    " where C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C11Ejr = " & pEjr &
                    " And C11Pdo > 0 And C11Pdo <= " & pPdo &
                    " group by C03CTAE, c03flg, C03Top, C03NOM, C05NOM "
        ' '3' rows hold only period pPdo. The closing sort groups each account's rows by
        ' cost-center key and then by wTot.
        wSQL &= "union select C03CTAE, c03flg, C03Top, C03NOM, C05NOM, '3' as wTot, " &
                        "0.0 as C11SalAnt, 0.0 as c11DebEjr, 0.0 as c11HabEjr, " &
                        "sum(C11deb) as C11DebPdo, sum(C11Hab) as C11HabPdo, 0.0 as C11SalAct,  " &
                        "max(c.C05CDC) as C05CDC, max(c.C05NV1) as C05NV1, max(c.C05NV2) as C05NV2, max(c.C05NV3) as C05NV3, max(c.C05NV4) as C05NV4 " &
                        "from " & tCon03a & " a " &
                        "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                   " left join " & tCon05c & " c on c.C05CIA =  " & ConDTMem.wCon01c.C01Cia &
                                   " and c.C05CDC = b.C11CDC and c.C05NV1 = b.C11NV1 and c.C05NV2 = b.C11NV2 and c.C05NV3 = b.C11NV3 and c.C05NV4 = b.C11NV4 " &
                    " where C03Cia = " & ConDTMem.wCon01c.C01Cta & " And C11Ejr = " & pEjr &
                    " And C11PDO = " & pPdo &
                    " group by C03CTAE, c03flg, C03Top, C03NOM, C05NOM " &
                    " order by C03CTAE, C05CDC, C05NV1, C05NV2, C05NV3, C05NV4, wTot"

        Dt11s = Conex.LeerLibre(wSQL)
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub

    ''' <summary>
    ''' Legal balance: a '0' header row for each T chart entry below level pNiv, and a '3' row with
    ''' debits and credits of period pPdo for each entry up to pNiv, sorted by company, account code
    ''' and wTot.
    ''' </summary>
    Public Sub Armar_Balance_Legal(ByVal pNiv As Integer, ByVal pEjr As Integer, ByVal pPdo As Integer)
        Arma_Filtro_Nivel(pNiv)
        StrLibre = ""
        StrLibre &= "select C03Cia as C11Cia, C03CtaE, c03flg, C03Top, C03NOM, '0' as wTot,   
                         0.0 as c11DebPdo, 0.0 as c11HabPdo, 0.0 as C11SalPdo, 0.0 as c11MonDeb, 0.0 as c11MonHab from " & tCon03a & " a " &
                                          "where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                          " And C03Top = 'T' And C03flg < " & pNiv &
                                          " Group by C03Cia, C03CTAE, c03flg, C03Top, C03NOM "
        StrLibre &= " union select C03Cia as C11Cia, C03CTAE, c03flg, C03Top, C03NOM, '3' as wTot, 
                         sum(C11deb) as C11DebPdo, sum(C11Hab) as C11HabPdo, 0.0 as C11SalPdo, 0.0 as c11MonDeb, 0.0 as c11MonHab " &
                                                  "from " & tCon03a & " a " &
                                                  "join " & tCon11s & " b on b.C11CIA = " & ConDTMem.wCon01c.C01Cia & FiltroNivel &
                                                  " and b.C11Ejr = " & pEjr &
                                                  " And b.C11PDO = " & pPdo &
                                                  " where C03Cia = " & ConDTMem.wCon01c.C01Cta &
                                                  " And C03flg <= " & pNiv &
                                                  " group by C03Cia, C03CTAE, c03flg, C03Top, C03NOM "
        StrLibre &= "Order by C11Cia, C03CTAE, wTot"

        Dt11s = Conex.LeerLibre(StrLibre)
        Dt11s.Columns.Add("IndicadorRuptura", GetType(System.Int32))
    End Sub
    ''' <summary>
    ''' Sums debits and credits over a period range for the key in the fields. Any key part that is
    ''' zero or blank is left out of the filter, so it matches every value. For example, only C11Ct1
    ''' 1 and C11Ct2 4 set sums every row under that account.
    ''' </summary>
    Public Sub Ubicar_Saldo(ByVal pEjr As Integer, ByVal pPdoD As Integer, ByVal pPdoH As Integer, ByRef pMDeb As Decimal, ByRef pMHab As Decimal)
        pMDeb = 0
        pMHab = 0
        strFiltro = "C11Cia = " & ConDTMem.wCon01c.C01Cia
        If C11Ct1 > 0 Then strFiltro &= " and C11CT1 = " & C11Ct1
        If C11Ct2 > 0 Then strFiltro &= " And C11CT2 = " & C11Ct2
        If C11Ct3 > 0 Then strFiltro &= " and C11CT3 = " & C11Ct3
        If C11Ct4 > 0 Then strFiltro &= " And C11CT4 = " & C11Ct4
        If C11Ct5 > 0 Then strFiltro &= " and C11CT5 = " & C11Ct5
        If C11Ct6 > 0 Then strFiltro &= " And C11CT6 = " & C11Ct6
        If C11Ct7 > 0 Then strFiltro &= " and C11CT7 = " & C11Ct7
        If C11Ide > 0 Then strFiltro &= " And C11Ide = " & C11Ide
        If C11Aux > 0 Then strFiltro &= " and C11Aux = " & C11Aux
        ' Trimming writes back into C11CdC, so the field stays trimmed after the call.
        C11CdC = C11CdC.Trim
        ' Nv1 to Nv4 filter only when a cost center is given, and each is skipped when zero.
        If C11CdC.Length > 0 Then
            strFiltro &= " and C11Cdc = '" & Replace(C11CdC, "'", "''") & "'"
            If C11Nv1 > 0 Then strFiltro &= " and C11Nv1 = " & C11Nv1
            If C11Nv2 > 0 Then strFiltro &= " and C11Nv2 = " & C11Nv2
            If C11Nv3 > 0 Then strFiltro &= " and C11Nv3 = " & C11Nv3
            If C11Nv4 > 0 Then strFiltro &= " and C11Nv4 = " & C11Nv4
        End If
        ' A year of zero or less sums across all years. The period bounds are always applied and
        ' inclusive.
        If pEjr > 0 Then strFiltro &= " and C11Ejr = " & pEjr
        strFiltro &= " and C11Pdo >= " & pPdoD & " and C11Pdo <= " & pPdoH
        ' Grouping by company alone yields one row or none, since the filter already fixes the
        ' company.
        StrLibre = "Select C11Cia, Sum(C11Deb) As C11Deb, Sum(C11Hab) As C11Hab 
                    From " & tCon11s & " Where " & strFiltro & " Group by C11Cia "
        Dt11s = Conex.LeerLibre(StrLibre)
        ' With no matching rows, both outputs stay at the zero set at the start.
        If Dt11s.Rows.Count > 0 Then
            pMDeb = Dt11s.Rows(0)("C11Deb")
            pMHab = Dt11s.Rows(0)("C11Hab")
        End If
    End Sub

    ''' <summary>
    ''' Copies every column of the row into the fields with implicit conversion, so each named
    ''' column must exist and hold a non-null value of a compatible type.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C11Cia = wr.Item("C11CIA")
        C11Ct1 = wr.Item("C11Ct1")
        C11Ct2 = wr.Item("C11Ct2")
        C11Ct3 = wr.Item("C11Ct3")
        C11Ct4 = wr.Item("C11Ct4")
        C11Ct5 = wr.Item("C11Ct5")
        C11Ct6 = wr.Item("C11Ct6")
        C11Ct7 = wr.Item("C11Ct7")
        C11CtaL = wr.Item("C11CtaL")
        C11Ide = wr.Item("C11Ide")
        C11Aux = wr.Item("C11Aux")
        C11AuxL = wr.Item("C11AuxL")
        C11CdC = wr.Item("C11CdC")
        C11Nv1 = wr.Item("C11Nv1")
        C11Nv2 = wr.Item("C11Nv2")
        C11Nv3 = wr.Item("C11Nv3")
        C11Nv4 = wr.Item("C11Nv4")
        C11CdcL = wr.Item("C11CdcL")
        C11Ejr = wr.Item("C11EJR")
        C11Pdo = wr.Item("C11PDO")
        C11Deb = wr.Item("C11Deb")
        C11Hab = wr.Item("C11Hab")
        C11DebD = wr.Item("C11DebD")
        C11HabD = wr.Item("C11HabD")
        C11Can = wr.Item("C11Can")
    End Sub

    ''' <summary>
    ''' Inserts the fields as one row through Conex.WritDatos. Text keys have single quotes doubled,
    ''' and the values are first joined with "; " so Separadores can tell separators from decimal
    ''' commas.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = tCon11s

        strCampos = "(C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7, C11CtaL, " &
                    "C11Ide, C11Aux, C11AuxL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C11CdcL, " &
                    "C11Ejr, C11Pdo, C11Deb, C11Hab, C11DebD, C11HabD, C11Can)"

        strValores = "(" & C11Cia & "; " & C11Ct1 & "; " & C11Ct2 & "; " & C11Ct3 & "; " &
                     C11Ct4 & "; " & C11Ct5 & "; " & C11Ct6 & "; " & C11Ct7 & "; " &
                     "'" & Replace(C11CtaL, "'", "''") & "'" & "; " &
                     C11Ide & "; " & C11Aux & "; " & "'" & Replace(C11AuxL, "'", "''") & "'" & "; " & "'" & Replace(C11CdC, "'", "''") & "'" & "; " &
                     C11Nv1 & "; " & C11Nv2 & "; " & C11Nv3 & "; " & C11Nv4 & "; " &
                     "'" & Replace(C11CdcL, "'", "''") & "'" & "; " &
                     C11Ejr & "; " & C11Pdo & "; " & C11Deb & "; " & C11Hab & "; " &
                     C11DebD & "; " & C11HabD & "; " & C11Can & ")"
        ' Decimal values are turned into text using the current culture. Under a comma decimal
        ' separator, 1234,5 becomes 1234.5 here, and then the ";" separators become ",". Commas
        ' and semicolons inside C11CtaL, C11AuxL, C11CdC or C11CdcL are left out of the swap and
        ' kept as typed.
        strValores = Separadores(strValores)
        ' IOerror keeps the write status from Conex.WritDatos.
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Deletes by the same key LeeReg_G reads by: company, the three text keys, year and period.
    ''' </summary>
    Public Sub EliminaReg()
        strTabla = tCon11s

        strFiltro = "C11Cia=" & C11Cia &
                    " and C11CtaL='" & Replace(C11CtaL, "'", "''") & "'" &
                    " and C11AuxL='" & Replace(C11AuxL, "'", "''") & "'" &
                    " and C11CdCL='" & Replace(C11CdcL, "'", "''") & "'" &
                    " and C11Ejr=" & C11Ejr &
                    " and C11Pdo=" & C11Pdo

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Posts one voucher's Con13Det lines into the balances. "R" subtracts, and any other value
    ''' adds. Each line updates the matching row. When ww13.C11Cia is 0, a zeroed row for the line's
    ''' key is inserted first.
    ''' </summary>
    Public Sub Actualiza_Mayor(ByVal pIdeCpb As Integer, ByVal pRev As String)
        SavIdeCpb = pIdeCpb
        Dim wSgn As String = "+"
        If pRev = "R" Then wSgn = "-"
        ' A new clCon13 each call, so ww13 holds only this voucher's lines.
        ww13 = New clCon13
        ww13.Ubica_Con13Det_Para_Con11Sal(SavIdeCpb)
        If ww13.Dt13.Rows.Count > 0 Then
            For Each dtRow As DataRow In ww13.Dt13.Rows
                ww13.CargarRegistro_Para_Con11(dtRow)
                If ww13.C11Cia = 0 Then
                    ' After an insert the fields hold that key, so a following line with the same
                    ' key skips the insert instead of writing the row twice. The first comparison
                    ' uses whatever the fields held before the loop.
                    If C11Cia = ww13.C13Cia And C11Ct1 = ww13.C13Ct1 And C11Ct2 = ww13.C13Ct2 And
                        C11Ct3 = ww13.C13Ct3 And C11Ct4 = ww13.C13Ct4 And C11Ct5 = ww13.C13Ct5 And C11Ct6 = ww13.C13Ct6 And
                        C11Ct7 = ww13.C13Ct7 And C11Ide = ww13.C13Ide And C11Aux = ww13.C13Aux And C11CdC = ww13.C13CdC And
                        C11Nv1 = ww13.C13Nv1 And C11Nv2 = ww13.C13Nv2 And C11Nv3 = ww13.C13Nv3 And C11Nv4 = ww13.C13Nv4 And
                        C11Ejr = ww13.C13Ejr And C11Pdo = ww13.C13Pdo Then
                    Else
                        Arma_Con11Sal()
                        GrabaReg()
                    End If
                End If
                ' Runs for every line, inserted or not, using the amounts of the line just loaded
                ' into ww13.
                Ejecuta_Update_Por_Cuenta(wSgn)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the numeric key of the current detail line into the fields, derives CtaL, AuxL and
    ''' CdcL through the chart helpers, and zeroes all amounts so the following update supplies the
    ''' totals.
    ''' </summary>
    Private Sub Arma_Con11Sal()
        Dim wSufijo As String = ""

        ' The chart cache is loaded only on first need.
        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()

        C11Cia = ww13.C13Cia
        C11Ct1 = ww13.C13Ct1
        C11Ct2 = ww13.C13Ct2
        C11Ct3 = ww13.C13Ct3
        C11Ct4 = ww13.C13Ct4
        C11Ct5 = ww13.C13Ct5
        C11Ct6 = ww13.C13Ct6
        C11Ct7 = ww13.C13Ct7
        ' wSufijo takes the second output that Crea_Saldos_Nuevo_Ejercicio keeps in C11CtaE; here
        ' it is discarded.
        ConDTMem.wCon03a.CreaCta_Lin_Edt(C11CtaL, wSufijo, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7)

        C11Ide = ww13.C13Ide
        C11Aux = ww13.C13Aux
        ConDTMem.wCon03a.Arma_AuxL(C11AuxL, C11Ide, C11Aux)

        C11CdC = ww13.C13CdC
        C11Nv1 = ww13.C13Nv1
        C11Nv2 = ww13.C13Nv2
        C11Nv3 = ww13.C13Nv3
        C11Nv4 = ww13.C13Nv4
        ConDTMem.wCon03a.Arma_CdCL(C11CdcL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4)

        C11Ejr = ww13.C13Ejr
        C11Pdo = ww13.C13Pdo

        C11Deb = 0
        C11Hab = 0
        C11DebD = 0
        C11HabD = 0
        C11Can = 0
    End Sub

    ''' <summary>
    ''' Runs an update with the strTabla, strValores and strFiltro left by earlier calls. Commas
    ''' become dots before semicolons become commas; in the other order the separators would turn
    ''' into dots. For example, "12,5; 0" becomes "12.5, 0". Returns True when IOerror is False.
    ''' </summary>
    Public Function ModificarComun() As Boolean
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
        Return Not IOerror
    End Function

    ''' <summary>
    ''' Applies a whole voucher in two set-based UPDATE ... FROM statements, one for debit lines and
    ''' one for credit lines. pSig is spliced in as the operator, so it must be "+" or "-". Each
    ''' update also moves C11Can by 1.
    ''' </summary>
    Public Sub Ejecuta_Update_Por_Comprobante(ByVal pIdeCpb As Integer, ByVal pSig As String)
        Dim wSETD = "C11Deb = (C11Deb" & pSig & "a.C13Mon), 
                              C11DebD= (C11DebD" & pSig & "a.C13MonD),  
                              C11Can = (C11Can" & pSig & "1) "

        Dim wSETH = "C11Hab = (C11Hab" & pSig & "a.C13Mon), 
                              C11HabD= (C11HabD" & pSig & "a.C13MonD),  
                              C11Can = (C11Can" & pSig & "1) "

        ' Lines match balance rows on company, the three text keys, year and period, not on the
        ' numeric parts, and a balance row must already exist to be updated.
        Dim wFROM = "From " & tCon13d & "a  
                              inner Join " & tCon11s & "b On  
                                                       C11Cia  = C13Cia  and 
                                                       C11CtaL = C13CtaL and 
                                                       C11AuxL = C13AuxL and 
                                                       C11CdcL = C13CdcL and 
                                                       C11Ejr  = C13Ejr  and 
                                                       C11Pdo  = C13Pdo 
                              where C13IDECPB = " & pIdeCpb & " And C13DoH = "

        StrLibre = "Update " & tCon11s & "Set " & wSETD & wFROM & "'D'"
        IOerror = Conex.UpdaDatos(StrLibre, "", "")

        ' IOerror is assigned again here, so after the call it holds the status of the credit
        ' update.
        StrLibre = "Update " & tCon11s & "Set " & wSETH & wFROM & "'H'"
        IOerror = Conex.UpdaDatos(StrLibre, "", "")
    End Sub

    ''' <summary>
    ''' Updates the single balance row matching the current ww13 line on every numeric key part. The
    ''' amount goes to the debit pair when C13DoH is "D", otherwise to the credit pair, and C11Can
    ''' moves by the line's quantity.
    ''' </summary>
    Public Sub Ejecuta_Update_Por_Cuenta(ByVal pSig As String)
        ' CStr uses the current culture, so commas are swapped for dots to give SQL a plain
        ' decimal. For example, 1234,56 becomes 1234.56.
        Dim wSETD As String = "C11Deb = (C11Deb" & pSig & Replace(CStr(ww13.C13Mon), ",", ".") & "), " &
                              "C11DebD= (C11DebD" & pSig & Replace(CStr(ww13.C13MonD), ",", ".") & "), "

        Dim wSETH As String = "C11Hab = (C11Hab" & pSig & Replace(CStr(ww13.C13Mon), ",", ".") & "), " &
                              "C11HabD= (C11HabD" & pSig & Replace(CStr(ww13.C13MonD), ",", ".") & "), "

        StrLibre = "Update " & tCon11s & "Set "
        If ww13.C13DoH = "D" Then
            StrLibre &= wSETD
        Else
            StrLibre &= wSETH
        End If
        StrLibre &= "C11Can = (C11Can" & pSig & ww13.C13Cantidad & ") " &
                    "Where C11Cia = " & ww13.C13Cia &
                    " And C11Ct1 = " & ww13.C13Ct1 &
                    " And C11Ct2 = " & ww13.C13Ct2 &
                    " And C11Ct3 = " & ww13.C13Ct3 &
                    " And C11Ct4 = " & ww13.C13Ct4 &
                    " And C11Ct5 = " & ww13.C13Ct5 &
                    " And C11Ct6 = " & ww13.C13Ct6 &
                    " And C11Ct7 = " & ww13.C13Ct7 &
                    " And C11Ide = " & ww13.C13Ide &
                    " And C11Aux = " & ww13.C13Aux &
                    " And C11Cdc = '" & Replace(ww13.C13CdC, "'", "''") & "'" &
                    " And C11Nv1 = " & ww13.C13Nv1 &
                    " And C11Nv2 = " & ww13.C13Nv2 &
                    " And C11Nv3 = " & ww13.C13Nv3 &
                    " And C11Nv4 = " & ww13.C13Nv4 &
                    " And C11Ejr = " & ww13.C13Ejr &
                    " And C11Pdo = " & ww13.C13Pdo
        IOerror = Conex.UpdaDatos(StrLibre, "", "")
    End Sub
    ''' <summary>
    ''' Rebuilds period 0 of year pNewEjr for the current company from last year's totals, so it can
    ''' be rerun.
    ''' </summary>
    Public Sub Crea_Saldos_Nuevo_Ejercicio(ByVal pNewEjr As Integer)
        Dim wxE2 As Decimal = 0

        C11Cia = ConDTMem.wCon01c.C01Cia
        strTabla = tCon11s
        ' Deletes the existing period-0 rows of the new year before writing new ones, so a rerun
        ' does not stack duplicates.
        strFiltro = "C11Cia=" & C11Cia &
                    " and C11Ejr = " & pNewEjr &
                    " and C11Pdo = 0"
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

        Dim wEjrAnt As Integer = pNewEjr - 1
        ' Only rows with C11Ct1 up to 3 are carried. All periods of the previous year, its period
        ' 0 included, add into one row per full numeric key.
        StrLibre = "Select C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7, 
                           C11Ide, C11Aux, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C11Ejr, 
                           Sum(C11Deb) as C11Deb, Sum(C11Hab) as C11Hab,
                           Sum(C11DebD) as C11DebD, Sum(C11HabD) as C11HabD 
                    From " & tCon11s & " 
                    Where C11Cia = " & C11Cia & " and C11Ct1 <= 3 and C11Ejr = " & wEjrAnt & " 
                    Group By C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7, 
                             C11Ide, C11Aux, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C11Ejr  
                    Order by C11Cia, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7, 
                             C11Ide, C11Aux, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4, C11Ejr "

        Dt11s = Conex.LeerLibre(StrLibre)
        ' With nothing to carry, the new year's period 0 stays empty after the delete.
        If Dt11s.Rows.Count < 1 Then Return

        If ConDTMem.wCon03a Is Nothing Then ConDTMem.CargarCon03()

        ' Iterates with the public Dr field, so after the call Dr holds the last row read.
        For Each Dr In Dt11s.Rows
            C11Cia = Dr("C11CIA")
            C11Ct1 = Dr("C11Ct1")
            C11Ct2 = Dr("C11Ct2")
            C11Ct3 = Dr("C11Ct3")
            C11Ct4 = Dr("C11Ct4")
            C11Ct5 = Dr("C11Ct5")
            C11Ct6 = Dr("C11Ct6")
            C11Ct7 = Dr("C11Ct7")
            ConDTMem.wCon03a.CreaCta_Lin_Edt(C11CtaL, C11CtaE, C11Ct1, C11Ct2, C11Ct3, C11Ct4, C11Ct5, C11Ct6, C11Ct7)

            C11Ide = Dr("C11Ide")
            C11Aux = Dr("C11Aux")
            ConDTMem.wCon03a.Arma_AuxL(C11AuxL, C11Ide, C11Aux)

            C11CdC = Dr("C11CdC")
            C11Nv1 = Dr("C11Nv1")
            C11Nv2 = Dr("C11Nv2")
            C11Nv3 = Dr("C11Nv3")
            C11Nv4 = Dr("C11Nv4")
            ConDTMem.wCon03a.Arma_CdCL(C11CdcL, C11CdC, C11Nv1, C11Nv2, C11Nv3, C11Nv4)

            C11Ejr = pNewEjr
            C11Pdo = 0

            ' Debit and credit sums are carried separately, not netted, with the count reset to 0.
            C11Deb = Dr("C11Deb")
            C11Hab = Dr("C11Hab")
            C11DebD = Dr("C11DebD")
            C11HabD = Dr("C11HabD")
            C11Can = 0

            ' Only keys with a non-zero net are written. For example, debits 1500 and credits 1500
            ' are skipped, while 1500 and 400 write a row holding 1500 and 400.
            wxE2 = C11Deb - C11Hab
            If wxE2 <> 0 Then
                GrabaReg()
            End If
        Next
    End Sub
End Class
