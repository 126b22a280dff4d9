''' <summary>
''' Reads, inserts, updates, renumbers and deletes the line rows of one order, joined to the order's
''' header row, and keeps the values of one current line in public fields. Each method first fills
''' the shared query parts (strTabla, strCampos, strValores, strFiltro, strOrden) and then calls a
''' SaguFact.Conex routine. One call therefore overwrites the filter and table that an earlier call
''' left behind. Read methods fill Dt45b, or DtWrk for Lee_Orden_Saldo, and CargarRegistro copies a
''' single row into the I45b*, I21*, I22* and I32* fields that the write methods use. GrabaReg,
''' Renumerar_Seq, Suma45b and Verificar_Existencia work on whatever Dt45b holds, so an order's
''' lines are normally read first, for example with Lee_Orden.
''' </summary>
Public Class ClInv45b

#Region "Variables"

    ''' <summary>
    ''' Shared query parts that every read and write method reassigns. A caller that presets
    ''' strFiltro (with Filtro_Armado) or strOrden for Lee_Reg must call Lee_Reg before any other
    ''' method, or its values are overwritten.
    ''' </summary>
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String

    ''' <summary>
    ''' wra receives the matches of the last Dt45b.Select in the Ubicar_En_Dt methods. Devolver_Todo
    ''' reuses wdr as its loop variable.
    ''' </summary>
    Public wra() As DataRow
    Public wdr As DataRow

    ''' <summary>
    ''' Dt45b holds the rows of the last Lee_Reg, Lee_Orden or Lee_Orden_Con_Aud. DtWrk is filled
    ''' only by Lee_Orden_Saldo and read only by Reparar_Cantidades, so the saldo query leaves Dt45b
    ''' untouched.
    ''' </summary>
    Public Dt45b As DataTable = Nothing
    Public DtWrk As DataTable = Nothing
    ''' <summary>
    ''' ConInv21, ConInv22 and ConInv52 switch the optional product, stock and price-list joins in
    ''' Arma_Tabla. When one is False, its columns are missing and CargarRegistro falls back to the
    ''' defaults.
    ''' </summary>
    Public ConInv21 As Boolean = True
    Public ConInv22 As Boolean = True
    Public ConInv32 As Boolean = True
    Public ConInv52 As Boolean = True

    ''' <summary>
    ''' Existe is cleared and then set by every read and locate method. IOerror takes the value
    ''' returned by the last Conex write, update or delete. HayError and TxtError are set only by
    ''' Verificar_Existencia.
    ''' </summary>
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    Public wQueVer As Integer = 0
    ''' <summary>
    ''' When True, Lee_Reg keeps the caller's strFiltro instead of building one from the key fields.
    ''' </summary>
    Public Filtro_Armado As Boolean = False

    Public PrgTitulo As String = " ClInv45b - Orden de Venta "

    'inv45a
    Public I45aVen As Integer = 0
    Public I45aDiv As Integer = 0
    Public I45aFeh As String = ""
    Public I45aTrn As Integer = 0
    Public I45aAg2 As Integer = 0

    'inv45b
    Public I45bIde As Integer = 0
    ''' <summary>
    ''' The constructor preloads this with the current company, so Lee_Reg filters by company unless
    ''' the caller sets it to zero.
    ''' </summary>
    Public I45bCia As Integer = 0
    Public I45bAg1 As Integer = 0
    Public I45bClt As Integer = 0
    Public I45bTip As Integer = 0
    Public I45bCod As Integer = 0
    Public I45bPrv As Integer = 0
    Public I45bFab As String = ""
    Public I45bSeq As Integer = 0
    Public I45bCan1 As Integer = 0
    Public I45bCan2 As Integer = 0
    Public I45bCan3 As Integer = 0
    Public I45bCan4 As Integer = 0
    ''' <summary>
    ''' Reparar_Cantidades keeps each NET value equal to its PVP times I45bCan4. For example, PVPb
    ''' 2.5 and Can4 6 give NETb 15.
    ''' </summary>
    Public I45bPVPb As Decimal = 0
    Public I45bNETb As Decimal = 0
    Public I45bPVPd As Decimal = 0
    Public I45bNETd As Decimal = 0
    Public I45bDcto As Decimal = 0
    Public I45bCla As String = ""
    Public I45bMod As String = ""

    'inv21
    Public I21Nam As String = " "
    ''' <summary>
    ''' The single-space and zero defaults are the same values CargarRegistro restores when the
    ''' joined product row is absent.
    ''' </summary>
    Public I21Fab As String = " "
    Public I21Cop As Decimal = 0
    Public I21CopD As Decimal = 0

    'inv22
    Public I22Ex1 As Integer = 0
    Public I22Ubi As String = ""
    Public I22Ubi2 As String = ""
    Public I22Ubi3 As String = ""

    ''' <summary>
    ''' Movement sums for the current line, loaded by CargarRegistro from the Lee_Orden_Con_Aud or
    ''' Lee_Orden_Saldo columns. I32CanTot is the net of I32CanSum (positive moves) and I32CanRes
    ''' (negative moves).
    ''' </summary>
    Public I32CanSum As Decimal = 0
    Public I32CanRes As Decimal = 0
    Public I32CanTot As Decimal = 0
    Public I32CanDev As Decimal = 0
    Public I32CosBs As Decimal = 0
    Public I32CosUs As Decimal = 0

    ''' <summary>
    ''' Whole-table totals computed by Suma_Cantidad over the last table passed to it.
    ''' </summary>
    Public w32CanPed As Decimal = 0
    Public w32CanSum As Decimal = 0
    Public w32CanRes As Decimal = 0
    Public w32CanTot As Decimal = 0
    Public w32CanDev As Decimal = 0

    Public I52USD As Decimal = 0
    Public I52USDF As Decimal = 0
    Public I52PVP As Decimal = 0

    ''' <summary>
    ''' Totals of Dt45b computed by Suma45b. SumItem is the row count.
    ''' </summary>
    Public SumItem As Integer = 0
    Public SumCan1 As Integer = 0
    Public SumCan2 As Integer = 0
    Public SumCan3 As Integer = 0
    Public SumCan4 As Integer = 0
    Public SumNetB As Decimal = 0
    Public SumNetD As Decimal = 0

    ''' <summary>
    ''' Each table name ends with a space, so the SQL can concatenate an alias or the next keyword
    ''' straight after it.
    ''' </summary>
    Dim tInv20p As String = "Inv20Prd "
    Dim tInv21f As String = "Inv21Fab "
    Dim tInv22e As String = "Inv22Exi "
    Dim tInv32m As String = "Inv32Mov "
    Dim tInv52p As String = "Inv52Lpr "
    Dim tInv45a As String = "Inv45a "
    Dim tInv45b As String = "Inv45b "

#End Region

    Public Sub New()
        ' With motor 3 every table name is qualified as P01LInvD plus a dot plus the name. For
        ' example, a value "X" turns "Inv45b " into "X.Inv45b ". Other motors use the bare names.
        If SaguFact.Conex.parCualMotor = 3 Then
            tInv20p = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv32m = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv32m
            tInv52p = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv52p
            tInv45a = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45a
            tInv45b = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45b
        End If
        I45bCia = SaguFact.FacDTMem.ww01a.I01Cia
        ' The query parts start empty, so Lee_Reg builds its own filter and applies its default
        ' order on the first call.
        strFiltro = ""
        strOrden = ""
    End Sub

    ''' <summary>
    ''' Reads lines matching the key fields, or the caller's filter, into Dt45b and loads the first
    ''' match into the fields.
    ''' </summary>
    Public Sub Lee_Reg()
        Existe = False
        Arma_Tabla()
        If Not Filtro_Armado Then
            strFiltro = ""
            ' Only key fields greater than zero, or a non-empty I45bFab, become conditions. With
            ' every key zero and I45bFab empty, the filter stays empty and all joined rows are
            ' read.
            If I45bIde > 0 Then strFiltro += " and I45bIde = " & I45bIde
            If I45bCia > 0 Then strFiltro += " and I45bCia = " & I45bCia
            If I45bAg1 > 0 Then strFiltro += " and I45bAg1 = " & I45bAg1
            If I45bClt > 0 Then strFiltro += " and I45bClt = " & I45bClt
            If I45bTip > 0 Then strFiltro += " and I45bTip = " & I45bTip
            If I45bCod > 0 Then strFiltro += " and I45bCod = " & I45bCod
            If I45bPrv > 0 Then strFiltro += " and I45bPrv = " & I45bPrv
            ' Doubling single quotes keeps a code containing a quote inside the SQL string
            ' literal.
            If I45bFab.Length > 0 Then strFiltro += " and I45bFab = '" & Replace(I45bFab, "'", "''") & "' "
            ' Strips the leading " and " (five characters). For example, " and I45bIde = 7 and
            ' I45bCia = 1" becomes "I45bIde = 7 and I45bCia = 1".
            If strFiltro.Length > 4 Then strFiltro = strFiltro.Remove(0, 5)
        End If
        ' The default order applies only while strOrden is empty. After Lee_Orden it still holds
        ' "Order By I45bSeq ", and Lee_Reg keeps that order.
        If strOrden.Length < 1 Then strOrden = "Order By I45bCia, I45bAg1, I45bClt, I45bTip, I45bCod, I45bPrv "
        Dt45b = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt45b.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt45b.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' Reads every line of order pIde into Dt45b sorted by sequence, without loading a row into the
    ''' fields. Renumerar_Seq and GrabaReg depend on this order and row count.
    ''' </summary>
    Public Sub Lee_Orden(ByVal pIde As Integer)
        Existe = False
        Arma_Tabla()
        strFiltro = "I45bIde=" & pIde
        strOrden = "Order By I45bSeq "
        Dt45b = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt45b.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub

    Private Sub Arma_Tabla()
        ' The inner join drops any line whose header row is missing and adds header columns such
        ' as I45aVen to each line.
        strTabla = tInv45b & "b Inner Join " & tInv45a & "a On a.I45aIde = b.I45bIde "
        strCampos = "b.*, a.I45aVen, a.I45aDiv, a.I45aFeh, a.I45aTrn, a.I45aAg2 "
        If ConInv21 Then
            ' Left join, so a line without a product row is kept with null product columns. I21Sor
            ' = 0 narrows the match to one product row per key.
            strTabla += "Left Join " & tInv21f & "c on c.I21Cia = b.I45bCia " &
                                     "And c.I21Tip = b.I45bTip " &
                                     "and c.I21Cod = b.I45bCod " &
                                     "and c.I21Prv = b.I45bPrv " &
                                     "and c.I21Sor = 0 "
            strCampos += ", Trim(I21Nam) as I21Nam, Trim(I21Fab) as I21Fab, I21Cop, I21CopD "
        End If
        If ConInv22 Then
            ' The stock join also matches the line's agency I45bAg1, so I22Ex1 is that agency's
            ' stock figure.
            strTabla += "Left Join " & tInv22e & "d on d.I22Cia = b.I45bCia " &
                                     "And d.I22Tip = b.I45bTip " &
                                     "and d.I22Cod = b.I45bCod " &
                                     "and d.I22Prv = b.I45bPrv " &
                                     "and d.I22Age = b.I45bAg1 "
            strCampos += ", I22Ex1, I22Ubi, I22Ubi2, I22Ubi3 "
        End If
        If ConInv52 Then
            ' Prices are taken only from price list I52Nro = 01.
            strTabla += "Left Join " & tInv52p & "l on l.I52Cia = b.I45bCia and l.I52Nro = 01 " &
                                     "And l.I52Tip = b.I45bTip " &
                                     "and l.I52Cod = b.I45bCod " &
                                     "and l.I52Prv = b.I45bPrv "
            strCampos += ", I52USD, I52USDF, I52PVP "
        End If
    End Sub

    ''' <summary>
    ''' Reads the lines of order pIde with movement sums for agency pAge into Dt45b, then totals
    ''' them with Suma_Cantidad.
    ''' </summary>
    Public Sub Lee_Orden_Con_Aud(ByVal pIde As Integer, Optional ByVal pAge As Integer = 0, Optional ByVal pConSaldo As Boolean = False)
        Dim wInd As Integer = pIde
        Dim wAge As Integer = pAge
        Dim wSald As String = " "
        ' With pConSaldo, lines whose net total is zero are dropped. Lines with no movements are
        ' dropped too, because a null t.I32Cantot does not satisfy <> 0.
        If pConSaldo Then wSald = " And t.I32Cantot <> 0 "
        Existe = False
        strTabla = ""
        strTabla += "With "
        ' The three CTEs group movements by company, agency, client, document and product. Mov_Tot
        ' nets all quantities and costs, Mov_Sum adds only positive quantities and Mov_Res adds
        ' only negative ones. For example, moves of +10, -3 and -2 give 5, 10 and -5.
        strTabla += "Mov_Tot As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanTot, " &
                            "Sum(I32Cot) as I32CosBs, " &
                            "Sum(I32Cotd) as I32CosUs " &
                     "From " & tInv32m &
                    " Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv), "
        strTabla += "Mov_Sum As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanSum " &
                     "From " & tInv32m &
                     "Where I32Can > 0 " &
                    "Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv), "
        strTabla += "Mov_Res As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanRes " &
                     "From " & tInv32m &
                     "Where I32Can < 0 " &
                    "Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv) "
        ' Coalesce turns a line with no movements into zeros, which keeps the Compute sums
        ' numeric. I32CanDev is a zero column for Devolver_Todo to fill.
        strTabla += "Select b.*, a.I45aCia, a.I45aAg2, " &
                           "Trim(I21Nam) as I21Nam, " &
                           "Trim(I21Fab) as I21Fab, I21Cop, I21CopD," &
                           "Coalesce(s.I32CanSum, 0) as I32CanSum, " &
                           "Coalesce(r.I32CanRes, 0) as I32CanRes, " &
                           "Coalesce(t.I32CanTot, 0) as I32CanTot, " &
                           "0 as I32CanDev, " &
                           "Coalesce(t.I32CosBs, 0) as I32CosBs, " &
                           "Coalesce(t.I32CosUs, 0) as I32CosUs " &
                    "From " & tInv45b & "b " &
            "Inner Join " & tInv45a & "a On a.I45aIde = b.I45bIde " &
               "Left Join " & tInv21f & "c on c.I21Cia = b.I45bCia " &
                                             "and c.I21Tip = b.I45bTip " &
                                             "and c.I21Cod = b.I45bCod " &
                                             "And c.I21Prv = b.I45bPrv " &
                                             "and c.I21Sor = 0 " &
               "Left Join Mov_Tot t on t.I32Cia = b.I45bCia " &
                                   "and t.I32Age = " & wAge &
                                   " And t.I32Clt = b.I45bClt " &
                                   "and t.I32Doc = b.I45bIde " &
                                   "And t.I32Tip = b.I45bTip " &
                                   "and t.I32Cod = b.I45bCod " &
                                   "and t.I32Prv = b.I45bPrv " &
               "Left Join Mov_Sum s on s.I32Cia = b.I45bCia " &
                                   "and s.I32Age = " & wAge &
                                   " And s.I32Clt = b.I45bClt " &
                                   "and s.I32Doc = b.I45bIde " &
                                   "And s.I32Tip = b.I45bTip " &
                                   "and s.I32Cod = b.I45bCod " &
                                   "and s.I32Prv = b.I45bPrv " &
               "Left Join Mov_Res r on r.I32Cia = b.I45bCia " &
                                   "and r.I32Age = " & wAge &
                                   " And r.I32Clt = b.I45bClt " &
                                   "and r.I32Doc = b.I45bIde " &
                                   "And r.I32Tip = b.I45bTip " &
                                   "and r.I32Cod = b.I45bCod " &
                                   "and r.I32Prv = b.I45bPrv " &
                   "Where b.I45bIde = " & wInd &
                                    wSald &
                   "Order By b.I45bFab "
        ' strTabla holds the whole statement here. Arma_Tabla rebuilds it on the next Lee_Reg or
        ' Lee_Orden.
        Dt45b = SaguFact.Conex.LeerLibre(strTabla)
        If Dt45b.Rows.Count > 0 Then
            Existe = True
        End If
        ' Runs even when no rows are found, so the w32 totals are reset to zero.
        Suma_Cantidad(Dt45b)
    End Sub

    ''' <summary>
    ''' Reads the lines of order pIde with their movement sums into DtWrk, for Reparar_Cantidades.
    ''' </summary>
    Public Sub Lee_Orden_Saldo(ByVal pIde As Integer)
        Existe = False
        Dim wInd As Integer = pIde
        Dim wSql As String = ""
        wSql += "With "
        wSql += "Mov_Tot As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanTot " &
                     "From " & tInv32m &
                    " Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv), "
        wSql += "Mov_Sum As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanSum " &
                     "From " & tInv32m &
                     "Where I32Can > 0 " &
                    "Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv), "
        wSql += "Mov_Res As" &
                    "(Select I32Cia, " &
                            "I32Age, " &
                            "I32Clt, " &
                            "I32Doc, " &
                            "I32Tip, " &
                            "I32Cod, " &
                            "I32Prv, " &
                            "Sum(I32Can) as I32CanRes " &
                     "From " & tInv32m &
                     "Where I32Can < 0 " &
                    "Group by I32Cia, I32Age, I32Clt, I32Doc, I32Tip, I32Cod, I32Prv) "
        ' There is no Coalesce here, so a line without movements gets null sums. CargarRegistro's
        ' Try blocks turn those nulls into 0.
        wSql += "Select b.*, a.I45aCia, a.I45aAg2, " &
                           "s.I32CanSum, " &
                           "r.I32CanRes, " &
                           "t.I32CanTot " &
                    "From " & tInv45b & "b " &
            "Inner Join " & tInv45a & "a On a.I45aIde = b.I45bIde " &
               "Left Join Mov_Tot t on t.I32Cia = a.I45aCia " &
                                   "and t.I32Age = a.I45aAg2 " &
                                   "And t.I32Clt = a.I45aClt " &
                                   "and t.I32Doc = a.I45aIde " &
                                   "And t.I32Tip = b.I45bTip " &
                                   "and t.I32Cod = b.I45bCod " &
                                   "and t.I32Prv = b.I45bPrv " &
               "Left Join Mov_Sum s on s.I32Cia = a.I45aCia " &
                                   "and s.I32Age = a.I45aAg2 " &
                                   "And s.I32Clt = a.I45aClt " &
                                   "and s.I32Doc = a.I45aIde " &
                                   "And s.I32Tip = b.I45bTip " &
                                   "and s.I32Cod = b.I45bCod " &
                                   "and s.I32Prv = b.I45bPrv " &
               "Left Join Mov_Res r on r.I32Cia = a.I45aCia " &
                                   "and r.I32Age = a.I45aAg2 " &
                                   "And r.I32Clt = a.I45aClt " &
                                   "and r.I32Doc = a.I45aIde " &
                                   "And r.I32Tip = b.I45bTip " &
                                   "and r.I32Cod = b.I45bCod " &
                                   "and r.I32Prv = b.I45bPrv " &
                   "Where b.I45bIde = " & wInd &
                   " Order By b.I45bTip, b.I45bCod, b.I45bPrv "
        DtWrk = SaguFact.Conex.LeerLibre(wSql)
        If DtWrk.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub

    ''' <summary>
    ''' Marks each line's full positive net quantity as returned. A zero or negative total leaves
    ''' I32CanDev as it was. For example, I32CanTot 6 sets I32CanDev to 6.
    ''' </summary>
    Public Sub Devolver_Todo(ByRef pDt As DataTable)
        If pDt.Rows.Count < 1 Then Exit Sub

        For Each wdr In pDt.Rows
            Dim wCan As Integer = wdr!I32CanTot
            If wCan > 0 Then wdr!I32CanDev = wCan
        Next
        ' AcceptChanges clears the row states, so these in-memory edits do not show as pending
        ' changes. The new values remain in the table.
        pDt.AcceptChanges()
        Suma_Cantidad(pDt)
    End Sub

    ''' <summary>
    ''' The table must contain the I45bCan1, I32CanSum, I32CanRes, I32CanTot and I32CanDev columns,
    ''' as Lee_Orden_Con_Aud produces. Otherwise Compute throws.
    ''' </summary>
    Public Sub Suma_Cantidad(ByRef pDt As DataTable)
        w32CanPed = 0
        w32CanSum = 0
        w32CanRes = 0
        w32CanTot = 0
        w32CanDev = 0
        If pDt.Rows.Count > 0 Then
            w32CanPed = pDt.Compute("Sum(I45bCan1)", "")
            w32CanSum = pDt.Compute("Sum(I32CanSum)", "")
            w32CanRes = pDt.Compute("Sum(I32CanRes)", "")
            w32CanTot = pDt.Compute("Sum(I32CanTot)", "")
            w32CanDev = pDt.Compute("Sum(I32CanDev)", "")
        End If
    End Sub
    ''' <summary>
    ''' Dt45b must already be read, because its row count is read before any check.
    ''' </summary>
    Public Sub Suma45b()
        SumItem = 0
        SumCan1 = 0
        SumCan2 = 0
        SumCan3 = 0
        SumCan4 = 0
        SumNetB = 0
        SumNetD = 0
        If Dt45b.Rows.Count > 0 Then
            SumItem = Dt45b.Rows.Count
            SumCan1 = Dt45b.Compute("Sum(I45bCan1)", "")
            SumCan2 = Dt45b.Compute("Sum(I45bCan2)", "")
            SumCan3 = Dt45b.Compute("Sum(I45bCan3)", "")
            SumCan4 = Dt45b.Compute("Sum(I45bCan4)", "")
            SumNetB = Dt45b.Compute("Sum(I45bNetB)", "")
            SumNetD = Dt45b.Compute("Sum(I45bNetD)", "")
        End If
    End Sub

    ''' <summary>
    ''' Rewrites each line's stored quantities from its movements. Can2 takes the positive sum, Can3
    ''' the negative sum, Can4 the net, and both NET amounts are recomputed from Can4. For example,
    ''' sums 10 and -4 give Can4 6.
    ''' </summary>
    Public Sub Reparar_Cantidades(ByVal pIde As Integer)
        Lee_Orden_Saldo(pIde)
        If DtWrk.Rows.Count < 1 Then Exit Sub
        For Ifil As Integer = 0 To DtWrk.Rows.Count - 1
            Dim Wrr As DataRow = DtWrk.Rows(Ifil)
            ' DtWrk has no product or stock columns, so those fields fall back to defaults. Only
            ' the key and quantity fields matter for Modificar_Cantidades.
            CargarRegistro(Wrr)
            I45bCan2 = I32CanSum
            I45bCan3 = I32CanRes
            I45bCan4 = I32CanTot
            I45bNETb = I45bPVPb * I45bCan4
            I45bNETd = I45bPVPd * I45bCan4
            Modificar_Cantidades()
        Next
    End Sub

    ''' <summary>
    ''' The I45b columns are read directly and throw if missing or null. The joined columns sit in
    ''' Try blocks and fall back to a space or zero when the column is absent from the table or
    ''' holds a null.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I45bIde = wr!I45bIde
        I45bCia = wr!I45bCia
        I45bAg1 = wr!I45bAg1
        I45bClt = wr!I45bClt
        I45bTip = wr!I45bTip
        I45bCod = wr!I45bCod
        I45bPrv = wr!I45bPrv
        ' Trimming removes the padding a fixed-width text column can return.
        I45bFab = wr!I45bFab.trim()
        I45bSeq = wr!I45bSeq
        I45bCan1 = wr!I45bCan1
        I45bCan2 = wr!I45bCan2
        I45bCan3 = wr!I45bCan3
        I45bCan4 = wr!I45bCan4
        I45bPVPb = wr!I45bPVPb
        I45bNETb = wr!I45bNETb
        I45bPVPd = wr!I45bPVPd
        I45bNETd = wr!I45bNETd
        I45bDcto = wr!I45bDcto
        I45bCla = wr!I45bCla.trim()
        I45bMod = wr!I45bMod
        Try
            I21Nam = wr!I21Nam.trim()
            I21Fab = wr!I21Fab.trim()
        Catch ex As Exception
            I21Nam = " "
            I21Fab = " "
        End Try
        Try
            I21Cop = wr!I21Cop
            I21CopD = wr!I21CopD
        Catch ex As Exception
            I21Cop = 0
            I21CopD = 0
        End Try
        Try
            I22Ex1 = wr!I22Ex1
        Catch ex As Exception
            I22Ex1 = 0
        End Try
        Try
            I22Ubi = wr!I22Ubi
            I22Ubi2 = wr!I22Ubi2
            I22Ubi3 = wr!I22Ubi3
        Catch ex As Exception
            I22Ubi = " "
            I22Ubi2 = " "
            I22Ubi3 = " "
        End Try
        Try
            I32CanSum = wr!I32CanSum
        Catch ex As Exception
            I32CanSum = 0
        End Try
        Try
            I32CanRes = wr!I32CanRes
        Catch ex As Exception
            I32CanRes = 0
        End Try
        Try
            I32CanTot = wr!I32CanTot
        Catch ex As Exception
            I32CanTot = 0
        End Try
        Try
            I32CanDev = wr!I32CanDev
        Catch ex As Exception
            I32CanDev = 0
        End Try
        Try
            I32CosBs = wr!I32CosBs
            I32CosUs = wr!I32CosUs
        Catch ex As Exception
            I32CosBs = 0
            I32CosUs = 0
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the current fields as a new line of the order. PonAuditoria stamps I45bCla and
    ''' I45bMod first.
    ''' </summary>
    Public Sub GrabaReg()
        PonAuditoria()
        I45bSeq = 1
        ' The next sequence is the row count of Dt45b plus one. For example, three lines give 4.
        ' This assumes Dt45b holds this order's lines numbered 1 to n, which Renumerar_Seq
        ' maintains.
        If Dt45b.Rows.Count > 0 Then I45bSeq = Dt45b.Rows.Count + 1
        strTabla = tInv45b
        strCampos = "(I45bIde, " &
                     "I45bCia, " &
                     "I45bAg1, " &
                     "I45bClt, " &
                     "I45bTip, " &
                     "I45bCod, " &
                     "I45bPrv, " &
                     "I45bFab, " &
                     "I45bSeq, " &
                     "I45bCan1, " &
                     "I45bCan2, " &
                     "I45bCan3, " &
                     "I45bCan4, " &
                     "I45bPVPb, " &
                     "I45bNETb, " &
                     "I45bPVPd, " &
                     "I45bNETd, " &
                     "I45bDcto, " &
                     "I45bCla, " &
                     "I45bMod) "

        ' Values are separated by semicolons, the same convention Modificar uses, and strValores
        ' is passed through Separadores before the write.
        strValores = "(" & I45bIde & "; " &
                           I45bCia & "; " &
                           I45bAg1 & "; " &
                           I45bClt & "; " &
                           I45bTip & "; " &
                           I45bCod & "; " &
                           I45bPrv & "; " &
              "'" & Replace(I45bFab, "'", "''") & "'; " &
                           I45bSeq & "; " &
                           I45bCan1 & "; " &
                           I45bCan2 & "; " &
                           I45bCan3 & "; " &
                           I45bCan4 & "; " &
                           I45bPVPb & "; " &
                           I45bNETb & "; " &
                           I45bPVPd & "; " &
                           I45bNETd & "; " &
                           I45bDcto & "; " &
              "'" & Replace(I45bCla, "'", "''") & "'; " &
              "'" & I45bMod & "') "
        strValores = Separadores(strValores)
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Walks Dt45b in its current order and gives row i the sequence i+1. Only rows whose stored
    ''' sequence differs are updated. For example, sequences 1, 3 and 4 become 1, 2 and 3 with two
    ''' updates.
    ''' </summary>
    Public Sub Renumerar_Seq()
        Dim Hubo_Cambio As Boolean = False
        If Dt45b.Rows.Count < 1 Then Exit Sub
        Dim wSeq As Integer
        For Ifil As Integer = 0 To Dt45b.Rows.Count - 1
            wSeq = Ifil + 1
            Dim Wrr As DataRow = Dt45b.Rows(Ifil)
            CargarRegistro(Wrr)
            If wSeq = I45bSeq Then
            Else
                strTabla = tInv45b
                strValores = "I45bSeq = " & wSeq
                ' The row is found by order and product, not by sequence, because the sequence is
                ' the value being changed.
                strFiltro = "I45bIde = " & I45bIde &
                            " and I45bTip=" & I45bTip &
                            " and I45bCod=" & I45bCod &
                            " and I45bPrv = " & I45bPrv
                Modificar()
                Hubo_Cambio = True
            End If
        Next
        If Hubo_Cambio Then
            ' Re-reads the order so that Dt45b matches the renumbered database rows. Because the
            ' loop called CargarRegistro, I45bIde is the last row's order id.
            Lee_Orden(I45bIde)
        End If
    End Sub

    Public Sub Modificar_Seq(ByVal pIde As Integer, ByVal pSeq1 As Integer, ByVal pSeq2 As Integer)
        'mover el item a la seq 0 de forma temporal
        'luego sumar 1 a todos los K >= a la seqnueva y le pone su seq la ultima in asu campo
        'renumera las seq
        strTabla = tInv45b
        ' Sequence 0 serves as a parking slot. This relies on no real line using 0, or the final
        ' step would also move that line.
        strValores = "I45bSeq = 0"
        strFiltro = "I45bIde = " & pIde & " and I45bSeq = " & pSeq1
        Modificar()
        strValores = "I45bSeq = (I45bSeq+1)"
        strFiltro = "I45bIde = " & pIde & " and I45bSeq >= " & pSeq2
        Modificar()
        strValores = "I45bSeq = " & pSeq2
        strFiltro = "I45bIde = " & pIde & " and I45bSeq = 0"
        Modificar()
        Lee_Orden(pIde)
        Renumerar_Seq()
    End Sub

    ''' <summary>
    ''' Updates only the ordered quantity of the current line, found by I45bIde and I45bSeq as
    ''' CargarRegistro left them.
    ''' </summary>
    Public Sub Modificar_Can(ByVal pCan As Integer)
        strTabla = tInv45b
        strValores = "I45bCan1 = " & pCan
        strFiltro = "I45bIde = " & I45bIde & " and I45bSeq = " & I45bSeq
        Modificar()
    End Sub

    ''' <summary>
    ''' Writes all quantities and NET amounts of the current line, found by order and product rather
    ''' than by sequence.
    ''' </summary>
    Public Sub Modificar_Cantidades()
        strTabla = tInv45b
        strValores = "I45bCan1 = " & I45bCan1 & "; " &
                     "I45bCan2 = " & I45bCan2 & "; " &
                     "I45bCan3 = " & I45bCan3 & "; " &
                     "I45bCan4 = " & I45bCan4 & "; " &
                     "I45bNetb = " & I45bNETb & "; " &
                     "I45bNetd = " & I45bNETd & " "
        strFiltro = "I45bIde = " & I45bIde &
              " and I45bTip = " & I45bTip &
              " and I45bCod = " & I45bCod &
              " and I45bPrv = " & I45bPrv
        Modificar()
    End Sub

    Public Sub Modificar()
        IOerror = False
        ' Commas must become dots first, so a decimal written with a comma such as 12,5 becomes
        ' 12.5. Only then do the semicolon separators become commas. Reversing the order would
        ' turn the separators into dots. Any text value containing a comma or semicolon is altered
        ' as well.
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Deletes every line of the order.
    ''' </summary>
    Public Sub Elimina_Todos(ByVal pIde As Integer)
        strFiltro = "I45bIde = " & pIde
        EliminaReg()
    End Sub

    ''' <summary>
    ''' Deleting one line leaves a gap in the sequences until Lee_Orden and Renumerar_Seq run.
    ''' </summary>
    Public Sub Elimina_Uno(ByVal pIde As Integer, ByVal pSeq As Integer)
        strFiltro = "I45bIde = " & pIde & " and I45bSeq = " & pSeq
        EliminaReg()
    End Sub

    Public Sub EliminaReg()
        IOerror = False
        strTabla = tInv45b
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Searches the cached Dt45b, not the database, and loads the first match. Sets strFiltro as a
    ''' side effect.
    ''' </summary>
    Public Sub Ubicar_En_Dt_Seq(ByVal pIde As Integer, ByVal pSeq As Integer)
        Existe = False
        If Dt45b Is Nothing Then Exit Sub
        If Dt45b.Rows.Count < 1 Then Exit Sub
        strFiltro = "I45bIde = " & pIde & " and I45bSeq = " & pSeq
        wra = Dt45b.Select(strFiltro)
        If wra.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro(wra(0))
    End Sub

    ''' <summary>
    ''' Same in-memory search as Ubicar_En_Dt_Seq, keyed by product instead of sequence.
    ''' </summary>
    Public Sub Ubicar_En_Dt_Prd(ByVal pIde As Integer, ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer)
        Existe = False
        If Dt45b Is Nothing Then Exit Sub
        If Dt45b.Rows.Count < 1 Then Exit Sub
        strFiltro = "I45bIde = " & pIde &
                  " and I45bTip = " & pTip &
                  " and I45bCod = " & pCod &
                  " and I45bPrv = " & pPrv
        wra = Dt45b.Select(strFiltro)
        If wra.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro(wra(0))
    End Sub

    ''' <summary>
    ''' HayError starts True with its message and is cleared only when some line still has a
    ''' quantity left to separate and stock above zero. For example, Can1 10, Can2 4 and I22Ex1 3
    ''' clear it. An empty Dt45b keeps the error.
    ''' </summary>
    Public Sub Verificar_Existencia()
        HayError = True
        TxtError = "No hay ni un solo producto (Por Separar) con existencia > 0"
        Suma45b()
        If SumItem < 1 Then Exit Sub
        For Ifil As Integer = 0 To Dt45b.Rows.Count - 1
            Dim Wrr As DataRow = Dt45b.Rows(Ifil)
            CargarRegistro(Wrr)
            If (I45bCan1 - I45bCan2) > 0 Then
                ' I22Ex1 comes only from the stock join. If Dt45b was read with ConInv22 False, it
                ' is always 0 and the error stays.
                If I22Ex1 > 0 Then
                    HayError = False
                    TxtError = ""
                    Exit For
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills the audit fields before an insert. I45bCla is limited to its first 20 characters, and
    ''' I45bMod takes I00Hoy.
    ''' </summary>
    Private Sub PonAuditoria()
        I45bCla = SaguFact.SegSagu.Wp03a.P03aNombre.Trim
        If I45bCla.Length > 20 Then I45bCla = I45bCla.Substring(0, 20)
        I45bMod = SaguFact.FacDTMem.ww00a.I00Hoy
    End Sub


End Class
