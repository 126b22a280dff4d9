' Reads, searches, inserts, updates and deletes rows of the Inv21Fab table, keeping one current
' row in public fields named after its columns. Callers set key or search fields, call a reader,
' then check Existe and read the fields, which CargarRegistro fills from the first row of the
' result kept in Dt21. Each method builds its SQL pieces in the shared strTabla, strCampos,
' strFiltro, strValores, strOrden and StrLibre strings before passing them to Conex, so those
' strings hold only what the last call left. Writes stamp audit fields through PonAuditoria and
' put the Conex result in IOerror.
Imports SaguFact

Public Class clInv21

    ''' <summary>
    ''' These SQL fragments are shared by every method and overwritten on each call. LeeDeFuera uses
    ''' them exactly as the caller left them.
    ''' </summary>
    Public strTabla$ = "", strCampos$ = "", strFiltro$ = "", strValores$ = "",
           strOrden$ = "", StrLibre$ = ""
    ''' <summary>
    ''' Dt21 keeps the whole result of the last read, so Ubicar_EnDt can search it in memory
    ''' afterwards. DtWk only receives the lookup made by Ubicar_EnFile.
    ''' </summary>
    Public Dt21 As DataTable = Nothing, dr As DataRow = Nothing, DtWk As DataTable = Nothing,
           wr As DataRow() = Nothing
    ''' <summary>
    ''' Existe is reset to False at the start of each reader and set to True only when a row was
    ''' found. IOerror takes the result of the Conex write calls, and HayError is set only by the
    ''' two Ubicar methods.
    ''' </summary>
    Public Existe As Boolean = False, IOerror As Boolean = False, HayError As Boolean = False,
           TxtError As String = ""
    ''' <summary>
    ''' While True, reads and Lee_Reg_Fab keep only rows with I21Sor = 0. LeeReg also orders its
    ''' result by I21Fab instead of by I21Cod.
    ''' </summary>
    Public Solo_Sor_Oficial As Boolean = True

    Public PrgTitulo$ = " ClInv21 - Codigo de Fabrica "
    '----------------------------------------------------------------------------------------
    '                                 CAMPOS DEL ARCHIVO
    '----------------------------------------------------------------------------------------
    Public I21Cia% = FacDTMem.ww01a.I01Cia
    Public I21Tip% = 0
    Public I21Cod% = 0
    Public I21Prv% = 0
    Public I21Fab$ = ""
    Public I21Sor% = 0
    Public I21Lin% = 0
    Public I21Sln% = 0
    Public I21Nam$ = ""
    Public I21Tec$ = ""
    Public I21Inc$ = " "
    Public I21Cla$ = " "
    Public I21Cos As Decimal = 0
    Public I21Cus As Decimal = 0
    Public I21Cpa$ = " "
    Public I21Pvp As Decimal = 0
    Public I21Pvpd As Decimal = 0
    Public I21Pvd$ = " "
    Public I21Cop As Decimal = 0
    Public I21Copd As Decimal = 0
    Public I21Copf$ = " "

    '----------------------------------------------------------------------------------------

    Public I10Nam$ = ""
    Public I11Nam$ = ""
    Public I11Cmt% = 0
    Public I12Nam$ = ""
    Public I20Nam$ = ""
    Public I20Lin% = 0
    Public I20Sln% = 0
    Public I20Sit$ = "A"
    ''' <summary>
    ''' I22Age and I52Nro are overwritten by the arguments of Lee_Prd_Exi_PVP. They are placed in
    ''' that method's join conditions, not in its Where filter.
    ''' </summary>
    Public I22Age% = 0
    Public I22Ex1% = 0
    Public I22ExiTot% = 0
    Public I52Nro% = 0
    Public I52USD As Decimal = 0
    Public I52Tasa As Decimal = 0
    Public I52PVP As Decimal = 0

    ''' <summary>
    ''' These hold the Inv32Mov and Inv34Mov counts that only Lee_Reg_Fab selects. CargarRegistro
    ''' sets them to 0 when the row lacks those columns.
    ''' </summary>
    Public UsoInv32% = 0
    Public UsoInv34% = 0

    ''' <summary>
    ''' Each table name ends in a space, so a query can append an alias letter directly, as in
    ''' "Inv21Fab a".
    ''' </summary>
    Private tInv10Tip$ = "Inv10Tip "
    Private tInv11Lin$ = "Inv11Lin "
    Private tInv12Sli$ = "Inv12Sli "
    Private tInv20Prd$ = "Inv20Prd "
    Private tInv21Fab$ = "Inv21Fab "
    Private tInv22Exi$ = "Inv22Exi "
    Private tInv32Mov$ = "Inv32Mov "
    Private tInv34Mov$ = "Inv34Mov "
    Private tInv42Mov$ = "Inv42Mov "
    Private tInv44Mov$ = "Inv44Mov "
    Private tInv52Lpr$ = "Inv52Lpr "

    Public Sub New()
        ' When parCualMotor is 3, every table name is qualified with the trimmed P01LInvD value
        ' and a dot. Otherwise the bare names are used.
        If Conex.parCualMotor = 3 Then
            tInv10Tip = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10Tip
            tInv11Lin = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv11Lin
            tInv12Sli = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv12Sli
            tInv20Prd = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20Prd
            tInv21Fab = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21Fab
            tInv22Exi = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22Exi
            tInv32Mov = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv32Mov
            tInv34Mov = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34Mov
            tInv42Mov = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv42Mov
            tInv44Mov = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv44Mov
            tInv52Lpr = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv52Lpr
        End If
        strTabla = "" : strCampos = "" : strFiltro = ""
    End Sub

    ''' <summary>
    ''' Doubles each single quote so that text can sit inside a SQL literal, e.g. 12'X becomes
    ''' 12''X.
    ''' </summary>
    Private Function SqlTxt(ByVal pTxt$) As String
        Return Replace(pTxt, "'", "''")
    End Function

    ''' <summary>
    ''' Builds a filtered and joined read and loads the first row into the fields. The filter has no
    ''' Where keyword because LeerDatos takes the clauses separately.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False
        strTabla =
                tInv21Fab & "a Left Join " & tInv20Prd & "b " &
                "on b.I20Cia = a.I21Cia and b.I20Tip = a.I21Tip and b.I20Cod = a.I21Cod " &
                "Left Join " & tInv10Tip & "c on c.I10Tip = a.I21Tip " &
                "Left Join " & tInv11Lin & "d on d.I11Lin = b.I20Lin " &
                "Left Join " & tInv12Sli & "e on e.I12Lin = b.I20Lin  and e.I12Sub = b.I20Sln "
        strCampos =
                "a.*, b.I20Lin, b.I20Sln, b.I20Sit, Trim(b.I20Nam) as I20Nam, 
                    Trim(I10Nam) as I10Nam, I11Cmt, Trim(I11Nam) as I11Nam, Trim(I12Nam) as I12Nam "

        strFiltro = "I21CIA=" & I21Cia
        If I21Tip > 0 Then strFiltro += " AND I21TIP=" & I21Tip
        ' With a code given, the search is by key, and I21Prv narrows it only in that case.
        ' Without a code, the line, subline, name, factory code and status filters apply instead.
        If I21Cod > 0 Then
            strFiltro += " AND I21COD=" & I21Cod
            If I21Prv > 0 Then strFiltro += " AND I21Prv=" & I21Prv
        Else
            If I11Cmt > 0 Then strFiltro += " AND I11CMT=" & I11Cmt
            If I21Lin > 0 Then strFiltro += " AND I20LIN=" & I21Lin
            If I21Sln > 0 Then strFiltro += " AND I20Sln=" & I21Sln
            ' Both helpers take the field ByRef, so I21Nam and I21Fab come back trimmed,
            ' uppercased and stripped of any wildcard star.
            Arma_Filtro_Nam(I21Nam)
            Arma_Filtro_Fab(I21Fab)
            If I20Sit.Length = 1 AndAlso (I20Sit = "A" Or I20Sit = "R" Or I20Sit = "I") Then strFiltro += " AND I20SIT='" & I20Sit & "'"
        End If
        If Solo_Sor_Oficial Then
            strFiltro += " AND I21Sor=0"
            strOrden = "Order by I21Cia, I21Tip, I21Fab, I21Sor"
        Else
            If I21Sor > 0 Then strFiltro += " AND I21Sor = " & I21Sor
            strOrden = "Order by I21Cia, I21Tip, I21Cod, I21Prv, I21Sor, I21Fab "
        End If

        Dt21 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt21.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt21.Rows(0))
        End If
    End Sub

    Public Sub Lee_Reg_Fab()
        ' Unlike LeeReg, this builds complete SQL for LeerLibre, so the filter begins with its own
        ' Where.
        Existe = False : strFiltro = "Where I21CIA = " & I21Cia
        If I21Tip > 0 Then strFiltro += " AND I21TIP = " & I21Tip
        If I21Cod > 0 Then strFiltro += " AND I21COD = " & I21Cod
        If I21Prv > 0 Then strFiltro += " AND I21Prv = " & I21Prv
        If Solo_Sor_Oficial Then strFiltro += " AND I21Sor = 0 "
        strOrden = " Order by I21Cia, I21Tip, I21Cod, I21Prv, I21Sor, I21Fab "
        ' The two correlated subqueries count Inv32Mov and Inv34Mov rows for the same company,
        ' type, code and provider. Because they require f.I21Sor = 0, rows with a non-zero I21Sor
        ' always get 0 in both counts.
        StrLibre = "Select f.*, " &
                   "(Select Count(*) From " & tInv32Mov & "Where I32Cia = f.I21Cia And I32Tip = f.I21Tip And I32Cod = f.I21Cod And I32Prv = f.I21Prv And f.I21Sor = 0) as UsoInv32, " &
                   "(Select Count(*) From " & tInv34Mov & "Where I34Cia = f.I21Cia And I34Tip = f.I21Tip And I34Cod = f.I21Cod And I34Prv = f.I21Prv And f.I21Sor = 0) as UsoInv34 " &
                   "From " & tInv21Fab & "f " & strFiltro & strOrden
        Dt21 = Conex.LeerLibre(StrLibre)
        If Dt21.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt21.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Reads one product with its stock for agency pAge and its price from list pNro. Because those
    ''' tables are left joined, a product with no stock or price row is still found.
    ''' </summary>
    Public Sub Lee_Prd_Exi_PVP(pAge As Integer, pNro As Integer)
        I22Age = pAge : I52Nro = pNro : Existe = False
        strTabla =
            tInv21Fab & "a Left Join " & tInv20Prd & "b " &
            "on b.I20Cia = a.I21Cia and b.I20Tip = a.I21Tip and b.I20Cod = a.I21Cod " &
            "Left Join " & tInv22Exi & "x " &
            "on x.I22CIA = a.I21CIA And x.I22TIP = a.I21TIP And x.I22COD = a.I21COD " &
            "And x.I22PRV = a.I21PRV and x.I22Age = " & I22Age & " " &
            "Left Join " & tInv52Lpr & "p " &
            "on p.I52CIA = a.I21CIA And p.I52Nro = " & I52Nro & " And p.I52TIP = a.I21TIP " &
            "And p.I52COD = a.I21COD And p.I52PRV = a.I21PRV "
        strCampos =
            "I21Cia, I21Tip, I21Cod, I21Prv, Trim(I21Fab) as I21Fab, I21Nam, I21Tec, " &
            "Trim(b.I20Nam) as I20Nam, I22Age, I22Ex1, I52USD, I52Tasa, I52PVP "
        strFiltro = "I21CIA=" & I21Cia
        strFiltro += " AND I21TIP = " & I21Tip
        ' A non-empty factory code takes precedence. Only when it is empty is the lookup by
        ' I21Cod, and by I21Prv when that is positive.
        I21Fab = I21Fab.Trim.ToUpper
        If I21Fab.Length > 0 Then
            strFiltro += " AND I21FAB = '" & SqlTxt(I21Fab) & "' "
        Else
            strFiltro += " AND I21COD = " & I21Cod
            If I21Prv > 0 Then strFiltro += " AND I21Prv = " & I21Prv
        End If
        strFiltro += " AND I21Sor=0"
        strOrden = "Order by I21Cia, I21Tip, I21Fab"
        Dt21 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt21.Rows.Count > 0 Then
            Existe = True
            ' Only the columns selected above exist in Dt21 here, so the fields are copied one by
            ' one instead of through CargarRegistro.
            I21Cia = Dt21.Rows(0).Item("I21Cia")
            I21Tip = Dt21.Rows(0).Item("I21Tip")
            I21Cod = Dt21.Rows(0).Item("I21Cod")
            I21Prv = Dt21.Rows(0).Item("I21Prv")
            I21Fab = Dt21.Rows(0).Item("I21Fab")
            I21Nam = Dt21.Rows(0).Item("I21Nam")
            I21Tec = Dt21.Rows(0).Item("I21Tec")
            ' Columns from the left-joined tables arrive as DBNull when there is no matching row.
            ' The conversion then throws, and the catch puts in blank or zero values.
            Try
                I20Nam = Dt21.Rows(0).Item("I20Nam").trim
            Catch ex As Exception
                I20Nam = " "
            End Try
            Try
                I22Age = Dt21.Rows(0).Item("I22Age")
                I22Ex1 = Dt21.Rows(0).Item("I22Ex1")
            Catch ex As Exception
                I22Age = 0 : I22Ex1 = 0
            End Try
            Try
                I52USD = Dt21.Rows(0).Item("I52USD")
                I52Tasa = Dt21.Rows(0).Item("I52Tasa")
                I52PVP = Dt21.Rows(0).Item("I52PVP")
            Catch ex As Exception
                I52USD = 0 : I52Tasa = 0 : I52PVP = 0
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs whatever strTabla, strCampos, strFiltro and strOrden the caller set, leaving the result
    ''' in Dt21. It does not load the fields.
    ''' </summary>
    Public Sub LeeDeFuera()
        Existe = False
        Dt21 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt21.Rows.Count > 0 Then Existe = True
    End Sub

    ''' <summary>
    ''' When pMny is "D", the cost range is tested on I21Cus; otherwise it is tested on I21Cos. The
    ''' low bound is exclusive and the high bound is inclusive.
    ''' </summary>
    Public Sub LeeReg_Para_Compras(ByVal pMny$, pCosDes As Decimal, pCosHas As Decimal)
        Existe = False
        strFiltro = "Where I21Cia = " & I21Cia & " And I21Tip = " & I21Tip
        ' I21Sln narrows the search only when I21Lin is also positive.
        If I21Lin > 0 Then
            strFiltro += " And I21Lin = " & I21Lin
            If I21Sln > 0 Then strFiltro += " And I21Sln = " & I21Sln
        End If
        If pMny = "D" Then
            ' InvariantCulture keeps a dot as the decimal separator whatever the current culture
            ' is. For example, 10.5 to 20 gives "I21Cus > 10.5 and I21Cus <= 20".
            strFiltro += " and I21Cus > " & pCosDes.ToString(System.Globalization.CultureInfo.InvariantCulture) & " and I21Cus <= " & pCosHas.ToString(System.Globalization.CultureInfo.InvariantCulture)
        Else
            strFiltro += " and I21Cos > " & pCosDes.ToString(System.Globalization.CultureInfo.InvariantCulture) & " and I21Cos <= " & pCosHas.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        strFiltro += " And I21Sor = 0"
        ' The derived table sums five stock columns per company, type, code and provider. Products
        ' with no stock rows get NULL, which CargarRegistro turns into I22ExiTot = 0.
        StrLibre =
            "Select a.*, I22ExiTot 
                    From " & tInv21Fab & "a 
                    Left Join(Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22Ex1+I22Ex2+I22Ex3+I22Ex7+I22Ex9) as I22ExiTot 
                            From " & tInv22Exi & "  
                            Group by I22Cia, I22Tip, I22Cod, I22Prv) as I22ExiTot	
                            on I22CIA=I21CIA And I22TIP=I21TIP And I22COD=I21COD And I22PRV=I21PRV " &
            strFiltro & " Order By I21Cia, I21Tip, I21Cod, I21Prv "
        Dt21 = Conex.LeerLibre(StrLibre)
        If Dt21.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt21.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Builds a LIKE condition on I20Nam. For one or two characters, "AB" gives 'AB%'. Otherwise
    ''' "*ABC" gives '%ABC', "ABC*" gives 'ABC%', and "ABC" gives '%ABC%'. The leading star is
    ''' tested first.
    ''' </summary>
    Private Sub Arma_Filtro_Nam(ByRef pNam$)
        pNam = pNam.Trim.ToUpper
        If pNam.Length < 1 Then Exit Sub
        If pNam.Length < 3 Then
            strFiltro += " and I20Nam Like '" & SqlTxt(pNam) & "%'" : Exit Sub
        End If
        If pNam.Substring(0, 1) = "*" Then
            pNam = pNam.Remove(0, 1)
            strFiltro += " and I20Nam Like '%" & SqlTxt(pNam) & "'"
        ElseIf pNam.Substring(pNam.Length - 1, 1) = "*" Then
            pNam = pNam.Remove(pNam.Length - 1, 1)
            strFiltro += " and I20Nam Like '" & SqlTxt(pNam) & "%'"
        Else
            strFiltro += " and I20Nam Like '%" & SqlTxt(pNam) & "%'"
        End If
    End Sub

    ''' <summary>
    ''' Same rules as Arma_Filtro_Nam, applied to I21Fab. For example, "X1*" gives I21Fab Like
    ''' 'X1%'.
    ''' </summary>
    Private Sub Arma_Filtro_Fab(ByRef pFab$)
        pFab = pFab.Trim.ToUpper
        If pFab.Length < 1 Then Exit Sub
        If pFab.Length < 3 Then
            strFiltro += " and I21Fab Like '" & SqlTxt(pFab) & "%'" : Exit Sub
        End If
        If pFab.Substring(0, 1) = "*" Then
            pFab = pFab.Remove(0, 1)
            strFiltro += " and I21Fab Like '%" & SqlTxt(pFab) & "'"
        ElseIf pFab.Substring(pFab.Length - 1, 1) = "*" Then
            pFab = pFab.Remove(pFab.Length - 1, 1)
            strFiltro += " and I21Fab Like '" & SqlTxt(pFab) & "%'"
        Else
            strFiltro += " and I21Fab Like '%" & SqlTxt(pFab) & "%'"
        End If
    End Sub

    ''' <summary>
    ''' The I21 columns are read without a guard, so the row must contain them all. The joined and
    ''' computed columns are optional: a missing column or a DBNull falls into its catch and gets a
    ''' default.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I21Cia = wr.Item("I21Cia")
        I21Tip = wr.Item("I21Tip")
        I21Cod = wr.Item("I21Cod")
        I21Prv = wr.Item("I21Prv")
        I21Fab = wr.Item("I21Fab")
        I21Sor = wr.Item("I21Sor")
        I21Lin = wr.Item("I21Lin")
        I21Sln = wr.Item("I21Sln")
        I21Nam = wr.Item("I21Nam")
        I21Tec = wr.Item("I21Tec")
        I21Inc = wr.Item("I21Inc")
        I21Cla = wr.Item("I21Cla")
        I21Cos = wr.Item("I21Cos")
        I21Cus = wr.Item("I21Cus")
        I21Cpa = wr.Item("I21Cpa")
        I21Pvp = wr.Item("I21Pvp")
        I21Pvpd = wr.Item("I21Pvpd")
        I21Pvd = wr.Item("I21Pvd")
        I21Cop = wr.Item("I21Cop")
        I21Copd = wr.Item("I21Copd")
        I21Copf = wr.Item("I21Copf")
        Try
            I10Nam = wr.Item("I10Nam").trim
        Catch ex As Exception
            I10Nam = " "
        End Try
        Try
            I11Nam = wr.Item("I11Nam").trim
            I11Cmt = wr.Item("I11Cmt")
        Catch ex As Exception
            I11Nam = " " : I11Cmt = 0
        End Try
        Try
            I12Nam = wr.Item("I12Nam").trim
        Catch ex As Exception
            I12Nam = " "
        End Try
        Try
            I20Nam = wr.Item("I20Nam").trim
            I20Lin = wr.Item("I20Lin")
            I20Sln = wr.Item("I20Sln")
        Catch ex As Exception
            ' Without the Inv20Prd join, the product name, line and subline fall back to the row's
            ' own I21 values.
            I20Nam = I21Nam : I20Lin = I21Lin : I20Sln = I21Sln
        End Try
        Try
            I22ExiTot = wr.Item("I22ExiTot")
        Catch ex As Exception
            I22ExiTot = 0
        End Try
        Try
            UsoInv32 = wr.Item("UsoInv32")
        Catch ex As Exception
            UsoInv32 = 0
        End Try
        Try
            UsoInv34 = wr.Item("UsoInv34")
        Catch ex As Exception
            UsoInv34 = 0
        End Try
    End Sub

    Public Sub Graba_Reg21()
        ' The three date fields and, through PonAuditoria, I21Inc all take FacDTMem.ww00a.I00Hoy
        ' before the insert.
        I21Cpa = FacDTMem.ww00a.I00Hoy
        I21Pvd = FacDTMem.ww00a.I00Hoy
        I21Copf = FacDTMem.ww00a.I00Hoy
        PonAuditoria()
        strTabla = tInv21Fab
        ' The column order must match the order of the values in strValores.
        strCampos = "(I21CIA, I21Tip, I21Cod, I21Prv, I21Fab, I21Sor, I21Lin, I21Sln, " &
                    "I21Nam, I21Tec, I21Inc, I21Cla, I21Cos, I21Cus, I21Cpa, I21Pvp, I21Pvpd, I21Pvd, " &
                    "I21Cop, I21Copd, I21Copf)"
        strValores = "(" & I21Cia & "; " & I21Tip & "; " & I21Cod & "; " & I21Prv & "; " &
                     "'" & SqlTxt(I21Fab) & "'; " & I21Sor & "; " & I21Lin & "; " & I21Sln & "; '" &
                     SqlTxt(I21Nam) & "'; '" & SqlTxt(I21Tec) & "'; '" & SqlTxt(I21Inc) & "'; '" & SqlTxt(I21Cla) & "'; " & I21Cos & "; " & I21Cus & "; '" &
                     SqlTxt(I21Cpa) & "'; " & I21Pvp & "; " & I21Pvpd & "; '" & SqlTxt(I21Pvd) & "'; " &
                     I21Cop & "; " & I21Copd & "; '" & SqlTxt(I21Copf) & "')"
        ' Decimals concatenated under a comma-decimal culture come out with commas, so fields are
        ' joined with ";" and every comma becomes a dot before ";" becomes ",". For example, 12,50
        ' becomes 12.50. Quoted text values are kept as typed.
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Builds every column assignment, separated by ";", and hands them to Modifica_Reg21. That
    ''' method appends I21INC and I21CLA after the audit stamp.
    ''' </summary>
    Public Sub Modifica_Reg21_Todo()
        PonAuditoria()
        strValores = "I21CIA = '" & I21Cia & "'" _
                     & "; I21TIP = '" & I21Tip & "'" _
                     & "; I21COD = " & I21Cod _
                     & "; I21PRV = '" & I21Prv & "'" _
                     & "; I21FAB = '" & SqlTxt(I21Fab) & "'" _
                     & "; I21SOR = " & I21Sor _
                     & "; I21LIN = '" & I21Lin & "'" _
                     & "; I21SLN = " & I21Sln _
                     & "; I21NAM = '" & SqlTxt(I21Nam) & "'" _
                     & "; I21TEC = '" & SqlTxt(I21Tec) & "'" _
                     & "; I21COS = " & I21Cos _
                     & "; I21CUS = '" & I21Cus & "'" _
                     & "; I21CPA = '" & SqlTxt(I21Cpa) & "'" _
                     & "; I21PVP = " & I21Pvp _
                     & "; I21PVPD = '" & I21Pvpd & "'" _
                     & "; I21PVD = '" & SqlTxt(I21Pvd) & "'" _
                     & "; I21COP = " & I21Cop _
                     & "; I21COPD = '" & I21Copd & "'" _
                     & "; I21COPF = '" & SqlTxt(I21Copf) & "'"
        Modifica_Reg21()
    End Sub

    ''' <summary>
    ''' strValores must already hold at least one ";"-separated assignment, because this appends ";
    ''' I21INC = ..." to it. The key, including I21Sor and a non-empty I21Fab, selects the row to
    ''' update.
    ''' </summary>
    Public Sub Modifica_Reg21()
        PonAuditoria()
        strTabla = tInv21Fab
        strFiltro = "I21CIA = " & I21Cia & " AND I21TIP = " & I21Tip & " AND I21COD = " & I21Cod _
                    & " AND I21PRV = " & I21Prv & " AND I21SOR = " & I21Sor
        If I21Fab.Length > 0 Then strFiltro += " AND I21Fab = '" & SqlTxt(I21Fab) & "' "
        strValores += "; I21INC = '" & SqlTxt(I21Inc) & "'; I21CLA = '" & SqlTxt(I21Cla) & "' "
        ' Commas become dots first and then ";" becomes ",", so "I21COS = 12,50; I21PVP = 3"
        ' becomes "I21COS = 12.50, I21PVP = 3".
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Only I21Cia and I21Tip always take part in the filter. A zero code, provider or I21Sor, or
    ''' an empty factory code, leaves that part out, so more than one row can match.
    ''' </summary>
    Public Sub Elimina_Reg21()
        If I21Fab.Length > 0 Then I21Fab = I21Fab.Trim.ToUpper
        IOerror = False : strTabla = tInv21Fab
        strFiltro = "I21CIA = " & I21Cia & " AND I21TIP = " & I21Tip
        If I21Cod > 0 Then strFiltro += " AND I21COD = " & I21Cod
        If I21Prv > 0 Then strFiltro += " AND I21PRV = " & I21Prv
        If I21Sor > 0 Then strFiltro += " AND I21SOR = " & I21Sor
        If I21Fab.Length > 0 Then strFiltro += " AND I21Fab = '" & SqlTxt(I21Fab) & "' "
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Searches the rows already in Dt21 by the current company, type and code plus pFab, and loads
    ''' the first match. HayError stays True only for an empty pFab or a Dt21 that is Nothing.
    ''' </summary>
    Public Sub Ubicar_EnDt(ByVal pFab$)
        HayError = True : Existe = False
        pFab = pFab.Trim.ToUpper : If pFab.Length < 1 Then Exit Sub
        If Dt21 Is Nothing Then Exit Sub
        HayError = False : If Dt21.Rows.Count < 1 Then Exit Sub
        strFiltro = "I21Cia = " & I21Cia & " And I21Tip = " & I21Tip & " And I21Cod = " & I21Cod & " And I21Fab = '" & SqlTxt(pFab) & "'"
        wr = Dt21.Select(strFiltro)
        If wr.Count > 0 Then
            Existe = True
            CargarRegistro(wr(0))
        End If
    End Sub

    ''' <summary>
    ''' Checks whether a factory code exists for company pCia under any type or code. Only Existe
    ''' and DtWk are set; the fields are left as they were.
    ''' </summary>
    Public Sub Ubicar_EnFile(ByVal pCia As Integer, ByVal pFab$)
        HayError = True : Existe = False
        pFab = pFab.Trim.ToUpper : If pFab.Length < 1 Then Exit Sub
        HayError = False
        StrLibre = "Select I21Cia, I21Tip, I21Cod, I21Prv, I21Fab From " & tInv21Fab & " Where I21Cia = " & pCia &
                " And I21Fab = '" & SqlTxt(pFab) & "'"
        DtWk = Conex.LeerLibre(StrLibre)
        If DtWk.Rows.Count > 0 Then Existe = True
    End Sub

    Public Sub PonAuditoria()
        ' I21Cla takes the user's name cut to at most 20 characters. I21Inc takes the current
        ' value of I00Hoy.
        I21Cla = SegSagu.Wp03a.P03aNombre.Trim
        If I21Cla.Length > 20 Then I21Cla = I21Cla.Substring(0, 20)
        I21Inc = FacDTMem.ww00a.I00Hoy
    End Sub

End Class
