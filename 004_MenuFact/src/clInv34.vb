''' <summary>
''' Reads, writes and deletes inventory sale and return detail lines in the Inv34Mov table, holding
''' one line at a time in its public I34 fields. Callers set filter fields such as IDER, company,
''' agency, product, name pattern or date range, then call Lee_Reg, Lee_34_Sum1 or Lee_Reg_Capas.
''' Results land in Dt34 or Dt34g, and Lee_Reg also copies the first row into the fields through
''' CargarRegistro. For writing, the fields are filled from a row (GrabaFromDt), from an invoice
''' detail object (Agregar_Mov_Factura through Arma_Inv34) or by the caller, and GrabaReg turns them
''' into an insert. The private strTabla, strCampos, strFiltro and strValores strings are shared
''' scratch state: the read and write calls rebuild them, while Modificar reuses whatever an earlier
''' call left there.
''' </summary>
Public Class clInv34
    '------------------------------------------------
    'Tabla de Movimientos Detalle de Inventarios
    '------------------------------------------------
    Dim strTabla As String
    Dim strCampos As String
    Dim strValores As String
    Dim strFiltro As String
    Dim strOrden As String

    ''' <summary>
    ''' GrabaFromDt takes the header values of each line from ww33 and adds every successfully
    ''' written line's amounts into its totals. Agregar_Mov_Factura sets ww43 from its argument.
    ''' </summary>
    Dim ww33 As clInv33 = Nothing
    Dim ww43 As clInv43 = Nothing
    ''' <summary>
    ''' Dt34 holds either detail rows from Lee_Reg or grouped summary rows from Lee_34_Sum1,
    ''' depending on which was called last. Dt34g is kept apart for Lee_Reg_Capas so the cost-layer
    ''' query does not replace the detail rows.
    ''' </summary>
    Public Dt34 As DataTable = Nothing
    Public Dt34g As DataTable = Nothing
    ''' <summary>
    ''' Lee_Reg clears Existe first and then sets it to True when the query returns at least one
    ''' row. Lee_34_Sum1 only sets it to True.
    ''' </summary>
    Public Existe As Boolean = False
    ''' <summary>
    ''' Holds the result of the last WritDatos, UpdaDatos or DeltDatos call made by this instance.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""

    ''' <summary>
    ''' When True, Lee_Reg runs Calcular_PvPn on the rows before loading the first one, so the
    ''' loaded fields already carry the per-unit prices.
    ''' </summary>
    Public Calcula_PVP_Neto As Boolean = False

    Public PrgTitulo As String = " ClINV34 - Venta/Devolucion de Productos (Detalle)"
    ''' <summary>
    ''' FechaDes and FechaHas are only applied when exactly 10 characters long, and they are
    ''' compared with I34Feh as text.
    ''' </summary>
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    ''' <summary>
    ''' When I34IDER is above zero, Arma_filtro filters only by it and by I34IDER1, and every other
    ''' filter field is ignored.
    ''' </summary>
    Public I34IDER As Integer = 0
    Public I34IDER1 As Integer = 0
    Public I34Cia As Integer = 0
    Public I34Age As Integer = 0
    Public I34Doc As Integer = 0
    Public I34Que As Integer = 0
    Public I34Aut As Integer = 0
    ''' <summary>
    ''' I34Feh is later cut with Substring at positions 0, 5 and 8, so it must hold a four-digit
    ''' year, then the month at 5 and the day at 8, at least 10 characters in all.
    ''' </summary>
    Public I34Feh As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I34Dia As String = " "
    Public I34Mes As String = " "
    Public I34Ano As String = " "
    Public I34Trn As Integer = 0
    Public I34Rel As Integer = 0
    Public I34Clt As Integer = 0
    Public I34Ven As Integer = 0
    Public I34Div As Integer = 0
    Public I34Lin As Integer = 0
    Public I34Sln As Integer = 0
    Public I34Lpr As Integer = 0
    Public I34Mda As String = "N"
    Public I34Inv As Integer = 0
    Public I34Tip As Integer = 0
    Public I34Cod As Integer = 0
    Public I34Prv As Integer = 0
    Public I34Fab As String = ""
    Public I34Ser As String = ""
    Public I34Vcm As String = SaguFact.FacDTMem.ww00a.I00Hoy
    Public I34Tda As Integer = 0
    Public I34Tdx As Integer = 0
    Public I34Fx2 As Integer = 0
    Public I34Can As Decimal = 0
    Public I34Cos As Decimal = 0
    Public I34Imp As Decimal = 0
    Public I34Cot As Decimal = 0
    Public I34Imt As Decimal = 0
    Public I34CosD As Decimal = 0
    Public I34ImpD As Decimal = 0
    Public I34CotD As Decimal = 0
    Public I34ImtD As Decimal = 0
    Public I34Pvu As Decimal = 0
    Public I34Pvp As Decimal = 0
    Public I34Bru As Decimal = 0
    Public I34Dc1 As Decimal = 0
    Public I34Dc2 As Decimal = 0
    Public I34Imv As Decimal = 0
    Public I34Net As Decimal = 0
    Public I34BruD As Decimal = 0
    Public I34Dc1D As Decimal = 0
    Public I34Dc2D As Decimal = 0
    Public I34ImvD As Decimal = 0
    Public I34NetD As Decimal = 0
    Public I34Dc1P As Decimal = 0
    Public I34Dc2P As Decimal = 0
    Public I34ImvP As Decimal = 0
    Public I34Ori As String = "M"
    Public I34NroV As Integer = 0
    Public I34GuiN As Integer = 0
    Public I34St2 As Integer = 0
    Public I34Mot As String = " "
    ''' <summary>
    ''' I34Fac through I34SubD are not table columns. They come from expressions in Lee_Reg's select
    ''' and are left out of GrabaReg's insert.
    ''' </summary>
    Public I34Fac As String = " "
    Public I34Dct As Decimal = 0
    Public I34Sub As Decimal = 0
    Public I34DctD As Decimal = 0
    Public I34SubD As Decimal = 0

    ''' <summary>
    ''' Per-unit net prices in the two amount sets. Only Calcular_PvPn fills them. Otherwise they
    ''' come back as the 0.0 placeholders of the select.
    ''' </summary>
    Public I34PvPBn As Decimal = 0
    Public I34PvPDn As Decimal = 0

    Public I21Nam As String = ""
    ''' <summary>
    ''' An optional customer name pattern. A leading or trailing "*" picks the kind of LIKE match,
    ''' and Arma_filtro and Lee_34_Sum1 strip that star from this field itself.
    ''' </summary>
    Public C01NamL As String = ""

    ''' <summary>
    ''' Each name ends in a space so that the alias appended later, as in "Inv34Mov a", stays a
    ''' separate token.
    ''' </summary>
    Dim tClt01a As String = "CLT01 "
    Dim tInv05Trn As String = "Inv05Trn "
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv32Mov As String = "Inv32Mov "
    Dim tInv34Mov As String = "Inv34Mov "

    Public Sub New()
        ' When the engine code is 3, every table name is qualified with the P01LInvD prefix and a
        ' dot, and all later queries use these qualified names.
        If SaguFact.Conex.parCualMotor = 3 Then
            tClt01a = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tClt01a
            tInv05Trn = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tInv05Trn
            tInv21Fab = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tInv21Fab
            tInv32Mov = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tInv32Mov
            tInv34Mov = SaguFact.SegSagu.Wp01a.P01LInvD + "." + tInv34Mov
        End If

        strCampos = "*"
    End Sub

    Public Sub Lee_Reg()

        Existe = False

        ' Only the product master row with I21SOR=0 is joined. Both joins are LEFT, so lines
        ' without a matching product or customer still come back, with null product or customer
        ' columns.
        strTabla = tInv34Mov + "a left JOIN " + tInv21Fab + "f on I21CIA=I34CIA AND I21TIP=I34TIP AND I21COD=I34COD AND I21PRV=I34PRV AND I21SOR=0 Left Join " + tClt01a + "c On C01Cod=I34Clt "
        ' I34Fac joins the zero-padded digits of I34Que and I34Aut with a dash. The 0.0 columns
        ' exist so that Calcular_PvPn has I34PvPBn and I34PvPDn cells to write into.
        strCampos = "a.*, Concat(Digits(I34Que), Concat('-', Digits(I34Aut))) as I34Fac, (I34Dc1+I34Dc2) as I34Dct, (I34Bru+I34Dc1+I34Dc2) as I34Sub, (I34Dc1D+I34Dc2D) as I34DctD, (I34BruD+I34Dc1D+I34Dc2D) as I34SubD, 0.0 as I34PvPBn, 0.0 as I34PvPDn, trim(I21NAM) as I21Nam, trim(I21Fab) as I21Fab, I21Lin"

        Arma_filtro()

        strOrden = " Order by I34Cia, I34Fab, I34Age, I34Feh, I34Clt "

        Dt34 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt34.Rows.Count > 0 Then
            Existe = True
            ' The prices are computed before CargarRegistro so that row 0, loaded last, carries
            ' the computed prices and the flipped quantity, and its values replace those
            ' Calcular_PvPn left in the fields.
            If Calcula_PVP_Neto = True Then
                Calcular_PvPn()
            End If
            CargarRegistro(Dt34.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Builds strFiltro from whichever filter fields are set. A zero or empty field adds no
    ''' condition, but the company condition is always present in the non-IDER branch.
    ''' </summary>
    Private Sub Arma_filtro()
        If I34IDER > 0 Then
            strFiltro = "I34IdeR = " + I34IDER.ToString
            If I34IDER1 > 0 Then
                strFiltro += " AND I34IdeR1 = " + I34IDER1.ToString
            End If
        Else
            strFiltro = "I34Cia = " + I34Cia.ToString
            If I34Age > 0 Then
                strFiltro += " and I34Age = " + I34Age.ToString
            End If
            If I34Tip > 0 Then
                strFiltro += " and I34Tip = " + I34Tip.ToString
            End If
            If I34Cod > 0 Then
                strFiltro += " and I34Cod = " + I34Cod.ToString
            End If

            ' The trimmed, upper-cased value is kept in I34Fab, and it matches anywhere within the
            ' product's I21FAB.
            If I34Fab.Length > 0 Then I34Fab = I34Fab.Trim.ToUpper
            If I34Fab.Length > 0 Then
                strFiltro += " AND I21FAB Like '%" + Replace(I34Fab, "'", "''") + "%'"
            End If

            If I34Lin > 0 Then
                strFiltro += " and I21Lin = " + I34Lin.ToString
            End If

            If I34Div > 0 Then
                strFiltro += " and I34Div = " + I34Div.ToString
            End If

            If I34Clt > 0 Then
                strFiltro += " and I34Clt = " + I34Clt.ToString
            End If
            ' For example, "*SOL" becomes LIKE '%SOL' (ends with), "SOL*" becomes LIKE 'SOL%'
            ' (starts with), and "SOL" becomes LIKE '%SOL%'. A lone "*" becomes LIKE '%'. Because
            ' the star is removed from C01NamL, a second call with the same value gives a contains
            ' match.
            If C01NamL.Length > 0 Then
                If C01NamL.Substring(0, 1) = "*" Then
                    C01NamL = C01NamL.Remove(0, 1)
                    strFiltro += " AND C01NAML Like '%" + Replace(C01NamL, "'", "''") + "'"
                Else
                    If C01NamL.Substring(C01NamL.Length - 1, 1) = "*" Then
                        C01NamL = C01NamL.Remove(C01NamL.Length - 1, 1)
                        strFiltro += " AND C01NAML Like '" + Replace(C01NamL, "'", "''") + "%'"
                    Else
                        strFiltro += " AND C01NAML Like '%" + Replace(C01NamL, "'", "''") + "%'"
                    End If
                End If
            End If

            ' Both ends are inclusive, and each bound is applied on its own, so a single date
            ' gives an open range.
            If FechaDes.Length = 10 Then
                strFiltro += " and I34Feh >= '" + Replace(FechaDes, "'", "''") + "'"
            End If
            If FechaHas.Length = 10 Then
                strFiltro += " and I34Feh <= '" + Replace(FechaHas, "'", "''") + "'"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the distinct cost layers of one product (company, type, code, supplier) with the total
    ''' quantity at each cost pair. If I34Cia is zero, it takes the company from ww01a.
    ''' </summary>
    Public Sub Lee_Reg_Capas()
        If I34Cia = 0 Then I34Cia = SaguFact.FacDTMem.ww01a.I01Cia

        strTabla = tInv34Mov + "a "
        strCampos = "I34Cia, I34Tip, I34Cod, I34Prv, I34Cos, I34CosD, Sum(I34Can) as I34Can "
        strFiltro = "I34CIA=" + I34Cia.ToString +
            " And I34Tip=" + I34Tip.ToString +
            " And I34Cod=" + I34Cod.ToString +
            " And I34Prv=" + I34Prv.ToString
        ' The GROUP BY travels in strOrden, ahead of the ORDER BY, because LeerDatos receives no
        ' separate grouping argument. The highest I34CosD layers come first.
        strOrden = " Group by I34Cia, I34Tip, I34Cod, I34Prv, I34Cos, I34CosD  Order By I34CosD Desc, I34Cos "

        Dt34g = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    ''' <summary>
    ''' Returns one summary row per customer, agency, division and product line, with summed
    ''' amounts. Its rows lack the per-line columns that CargarRegistro reads.
    ''' </summary>
    Public Sub Lee_34_Sum1()

        strTabla = tInv34Mov + "a left JOIN " + tInv21Fab + "f on I21CIA=I34CIA AND I21TIP=I34TIP AND I21COD=I34COD AND I21PRV=I34PRV AND I21SOR=0 Left Join " + tClt01a + "c On C01Cod=I34Clt "

        ' The quantity is negated in the sum, the same sign flip that Calcular_PvPn applies to
        ' single lines. The line is taken from the product master, I21Lin, and not from I34Lin.
        strCampos = "I34Cia, I34Clt, I34Age, I34Div, I21Lin as I34Lin, rtrim(I21Nam) as I21Nam, rtrim(C01NamL) as C01NamL, " +
            "Sum(I34Can * -1) as I34Can, " +
            "Sum(I34Bru+I34Dc1+I34Dc2) as I34Sub, Sum(I34Imv) as I34Imv, Sum(I34Net) as I34Net, " +
            "Sum(I34BruD+I34Dc1D+I34Dc2D) as I34SubD, Sum(I34ImvD) as I34ImvD, Sum(I34NetD) as I34NetD "

        strFiltro = "I34Cia = " + I34Cia.ToString
        If I34Age > 0 Then strFiltro += " and I34Age = " + I34Age.ToString
        If I34Div > 0 Then strFiltro += " and I34Div = " + I34Div.ToString
        If I34Lin > 0 Then strFiltro += " and I21Lin = " + I34Lin.ToString
        If I34Clt > 0 Then strFiltro += " and I34Clt = " + I34Clt.ToString
        If C01NamL.Length > 0 Then
            If C01NamL.Substring(0, 1) = "*" Then
                C01NamL = C01NamL.Remove(0, 1)
                strFiltro += " AND C01NAML Like '%" + Replace(C01NamL, "'", "''") + "'"
            Else
                If C01NamL.Substring(C01NamL.Length - 1, 1) = "*" Then
                    C01NamL = C01NamL.Remove(C01NamL.Length - 1, 1)
                    strFiltro += " AND C01NAML Like '" + Replace(C01NamL, "'", "''") + "%'"
                Else
                    strFiltro += " AND C01NAML Like '%" + Replace(C01NamL, "'", "''") + "%'"
                End If
            End If
        End If
        If FechaDes.Length = 10 Then strFiltro += " and I34Feh >= '" + Replace(FechaDes, "'", "''") + "'"
        If FechaHas.Length = 10 Then strFiltro += " and I34Feh <= '" + Replace(FechaHas, "'", "''") + "'"

        ' I21Nam and C01NamL are grouped as well so that they can appear in the select list next
        ' to the sums.
        strOrden = "Group by I34Cia, I34Clt, I34Age, I34Div, I21Lin, I21Nam, C01NamL "
        strOrden += " Order by I34Clt, I34Age, I34Div, I21Lin "

        Dt34 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt34.Rows.Count > 0 Then Existe = True
    End Sub
    ''' <summary>
    ''' For each row of Dt34, negates the quantity and divides the subtotals by it, keeping the
    ''' results positive. It also leaves the last row's values in the I34Can, I34Sub and I34SubD
    ''' fields.
    ''' </summary>
    Private Sub Calcular_PvPn()
        If Dt34 Is Nothing Then Exit Sub
        If Dt34.Rows.Count < 1 Then Exit Sub

        For Each Wr As DataRow In Dt34.Rows
            I34Can = Wr("I34Can")
            I34Sub = Wr("I34Sub")
            I34SubD = Wr("I34SubD")
            I34PvPBn = 0
            I34PvPDn = 0
            ' For example, with I34Can -4 and I34Sub 100, the quantity becomes 4 and I34PvPBn
            ' becomes 25. With I34Sub -100 the division gives -25, which is turned into 25. A zero
            ' quantity gives prices of 0 and avoids dividing by zero.
            If I34Can <> 0 Then
                I34Can *= -1
                I34PvPBn = I34Sub / I34Can
                I34PvPDn = I34SubD / I34Can
                If I34PvPBn < 0 Then I34PvPBn *= -1
                If I34PvPDn < 0 Then I34PvPDn *= -1
            Else
                I34PvPBn = 0
                I34PvPDn = 0
            End If

            ' The negated quantity is written back to the row, so after this pass Dt34 shows
            ' quantities with the opposite sign to the table.
            Wr("I34Can") = I34Can
            Wr("I34PvPBn") = I34PvPBn
            Wr("I34PvPDn") = I34PvPDn
        Next
        ' Commits the edits, so the rows no longer count as modified in the DataTable's change
        ' tracking.
        Dt34.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Copies one row into the I34 fields. Each stored column must be present in the row, or the
    ''' uncaught read throws.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I34IDER = wr.Item("I34IDER")
        I34IDER1 = wr.Item("I34IDER1")
        I34Cia = wr.Item("I34Cia")
        I34Age = wr.Item("I34Age")
        I34Doc = wr.Item("I34Doc")
        I34Que = wr.Item("I34Que")
        I34Aut = wr.Item("I34Aut")
        I34Feh = wr.Item("I34Feh")
        ' Day, month and year are sliced from the date text at positions 8, 5 and 0.
        I34Dia = I34Feh.Substring(8, 2)
        I34Mes = I34Feh.Substring(5, 2)
        I34Ano = I34Feh.Substring(0, 4)
        I34Trn = wr.Item("I34Trn")
        I34Rel = wr.Item("I34Rel")
        I34Clt = wr.Item("I34Clt")
        I34Ven = wr.Item("I34Ven")
        I34Div = wr.Item("I34Div")
        I34Lin = wr.Item("I34Lin")
        I34Sln = wr.Item("I34Sln")
        I34Lpr = wr.Item("I34Lpr")
        I34Mda = wr.Item("I34Mda")
        I34Inv = wr.Item("I34Inv")
        I34Tip = wr.Item("I34Tip")
        I34Cod = wr.Item("I34Cod")
        I34Prv = wr.Item("I34Prv")
        I34Fab = wr.Item("I34Fab")
        I34Ser = wr.Item("I34Ser")
        I34Vcm = wr.Item("I34Vcm")
        I34Tda = wr.Item("I34Tda")
        I34Tdx = wr.Item("I34Tdx")
        I34Fx2 = wr.Item("I34Fx2")
        I34Can = wr.Item("I34Can")
        I34Cos = wr.Item("I34Cos")
        I34Imp = wr.Item("I34Imp")
        I34Cot = wr.Item("I34Cot")
        I34Imt = wr.Item("I34Imt")
        I34CosD = wr.Item("I34CosD")
        I34ImpD = wr.Item("I34ImpD")
        I34CotD = wr.Item("I34CotD")
        I34ImtD = wr.Item("I34ImtD")
        I34Pvu = wr.Item("I34Pvu")
        I34Pvp = wr.Item("I34Pvp")
        I34Bru = wr.Item("I34Bru")
        I34Dc1 = wr.Item("I34Dc1")
        I34Dc2 = wr.Item("I34Dc2")
        I34Imv = wr.Item("I34Imv")
        I34Net = wr.Item("I34Net")
        I34BruD = wr.Item("I34BruD")
        I34Dc1D = wr.Item("I34Dc1D")
        I34Dc2D = wr.Item("I34Dc2D")
        I34ImvD = wr.Item("I34ImvD")
        I34NetD = wr.Item("I34NetD")
        I34Dc1P = wr.Item("I34Dc1P")
        I34Dc2P = wr.Item("I34Dc2P")
        I34ImvP = wr.Item("I34ImvP")
        I34Ori = wr.Item("I34Ori")
        I34NroV = wr.Item("I34NroV")
        I34GuiN = wr.Item("I34GuiN")
        I34St2 = wr.Item("I34St2")
        I34Mot = wr.Item("I34Mot")
        ' These columns exist only in Lee_Reg's select. If any one of them is missing, all seven
        ' fields fall back to the defaults below.
        Try
            I34Fac = wr.Item("I34Fac")
            I34Dct = wr.Item("I34Dct")
            I34Sub = wr.Item("I34Sub")
            I34DctD = wr.Item("I34DctD")
            I34SubD = wr.Item("I34SubD")

            I34PvPBn = wr.Item("I34PvPBn")
            I34PvPDn = wr.Item("I34PvPDn")
        Catch ex As Exception
            I34Fac = " "
            I34Dct = 0
            I34Sub = 0
            I34DctD = 0
            I34SubD = 0
            I34PvPBn = 0
            I34PvPDn = 0
        End Try
        ' If the row has no usable I21Nam column, the name falls back to "Sin Nombre".
        Try
            I21Nam = wr.Item("I21Nam")
        Catch ex As Exception
            I21Nam = "Sin Nombre"
        End Try
    End Sub

    ''' <summary>
    ''' Inserts the current I34 fields as one new row of Inv34Mov. I34Feh, I34Mda, I34Vcm and I34Ori
    ''' are quoted as written, while I34Dia, I34Mes and I34Ano go in unquoted.
    ''' </summary>
    Public Sub GrabaReg()

        strTabla = tInv34Mov

        strCampos = "(I34IDER, I34IDER1, I34CIA, I34AGE, I34DOC, I34QUE, I34AUT, I34Feh, I34Dia, I34Mes, I34Ano, I34Trn, I34Rel, I34Clt, " +
            "I34Ven, I34Div, I34Lin, I34Sln, I34Lpr, I34Mda, I34Inv, I34Tip, I34Cod, " +
            "I34Prv, I34Fab, I34Ser, I34Vcm, I34Tda, I34Tdx, I34Fx2, I34Can, I34Cos, I34Imp, I34Cot, I34Imt, I34CosD, " +
            "I34ImpD, I34CotD, I34ImtD, I34Pvu, I34Pvp, I34Bru, I34Dc1, I34Dc2, I34Imv, I34Net, I34BruD, " +
            "I34Dc1D, I34Dc2D, I34ImvD, I34NetD, I34Dc1P, I34Dc2P, I34ImvP, I34Ori, I34NroV, I34GuiN, I34St2, I34Mot)"

        ' The order of the values must match the column list above, position by position.
        strValores = "(" + I34IDER.ToString + "; " + I34IDER1.ToString + "; " + I34Cia.ToString + "; " + I34Age.ToString + "; " + I34Doc.ToString + "; " + I34Que.ToString + "; " + I34Aut.ToString + "; '" + I34Feh + "'; " + I34Dia + "; " + I34Mes + "; " + I34Ano + "; " + I34Trn.ToString + "; " + I34Rel.ToString + "; " + I34Clt.ToString + "; " + I34Ven.ToString + "; " + I34Div.ToString + "; " + I34Lin.ToString + "; " + I34Sln.ToString + "; " + I34Lpr.ToString + "; '" + I34Mda + "'; " + I34Inv.ToString + "; " + I34Tip.ToString + "; " + I34Cod.ToString + "; " + I34Prv.ToString + "; '" + Replace(I34Fab, "'", "''") + "'; '" + Replace(I34Ser, "'", "''") + "'; '" + I34Vcm + "'; " + I34Tda.ToString + "; " + I34Tdx.ToString + "; " + I34Fx2.ToString + "; " + I34Can.ToString + "; " + I34Cos.ToString + "; " + I34Imp.ToString + "; " + I34Cot.ToString + "; " + I34Imt.ToString + "; " + I34CosD.ToString + "; " + I34ImpD.ToString + "; " + I34CotD.ToString + "; " + I34ImtD.ToString + "; " + I34Pvu.ToString + "; " + I34Pvp.ToString + "; " + I34Bru.ToString + "; " + I34Dc1.ToString + "; " + I34Dc2.ToString + "; " + I34Imv.ToString + "; " + I34Net.ToString + "; " + I34BruD.ToString + "; " + I34Dc1D.ToString + "; " + I34Dc2D.ToString + "; " + I34ImvD.ToString + "; " + I34NetD.ToString + "; " + I34Dc1P.ToString + "; " + I34Dc2P.ToString + "; " + I34ImvP.ToString + "; '" + I34Ori + "'; " + I34NroV.ToString + "; " + I34GuiN.ToString + "; " + I34St2.ToString + "; '" + Replace(I34Mot, "'", "''") + "')"

        ' Values are first joined with ";" so that the decimal commas some cultures give
        ' Decimal.ToString can be turned into dots here, e.g. "12,5" becomes "12.5". Only then
        ' does ";" become the column comma. Swapping these two steps would turn every separator
        ' into a dot. I34Fab, I34Ser and I34Mot, quoted, are stored as
        ' typed.
        strValores = Separadores(strValores)

        ' The insert's status is stored in IOerror, and GrabaFromDt checks it before updating the
        ' header totals.
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    ''' <summary>
    ''' Writes every row of Dt34 as a new line under the ww33 header. The line's own product and
    ''' amount data come from the row, and the document, customer and date data come from ww33.
    ''' </summary>
    Public Sub GrabaFromDt()
        Dim wr As DataRow

        For Each wr In Dt34.Rows
            CargarRegistro(wr)

            ' These header values replace whatever the row held, so every written line belongs to
            ' the ww33 document.
            I34IDER = ww33.I33IDER
            I34Cia = ww33.I33Cia
            I34Age = ww33.I33Age
            I34Doc = ww33.I33Doc
            I34Que = ww33.I33Que
            I34Aut = ww33.I33Aut
            I34Feh = ww33.I33Feh
            I34Dia = I34Feh.Substring(8, 2)
            I34Mes = I34Feh.Substring(5, 2)
            I34Ano = I34Feh.Substring(0, 4)
            I34Trn = ww33.I33Trn
            I34Rel = ww33.I33Rel
            I34Clt = ww33.I33Clt
            I34Ven = ww33.I33Ven
            I34Div = ww33.I33Div
            I34Mda = ww33.I33Mda
            ' Any line with an I34Tda other than 9 sets the header's I33Srv to "N", and nothing
            ' here sets it back.
            If I34Tda <> 9 Then ww33.I33Srv = "N"
            GrabaReg()
            ' Totals are added only after a successful insert, so a failed line changes neither
            ' the count nor the amounts. The header costs take the line totals I34Cot and I34Imt,
            ' not the unit costs.
            If Not IOerror Then
                ww33.I33Itm += 1
                ww33.I33Cos += I34Cot
                ww33.I33CosD += I34CotD
                ww33.I33Imp += I34Imt
                ww33.I33ImpD += I34ImtD

                ww33.I33Bru += I34Bru
                ww33.I33Dc1 += I34Dc1
                ww33.I33Dc2 += I34Dc2
                ww33.I33Imv += I34Imv
                ww33.I33Net += I34Net

                ww33.I33BruD += I34BruD
                ww33.I33Dc1D += I34Dc1D
                ww33.I33Dc2D += I34Dc2D
                ww33.I33ImvD += I34ImvD
                ww33.I33NetD += I34NetD
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sends an update using strValores and strFiltro as an earlier call left them, since Modificar
    ''' builds neither. It applies the same separator swap that GrabaReg describes.
    ''' </summary>
    Public Sub Modificar()

        IOerror = False

        strTabla = tInv34Mov

        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")

        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub EliminaReg()
        IOerror = False

        strTabla = tInv34Mov
        ' With I34IDER1 at zero, only the IDER condition is used, so for example I34IDER = 120
        ' deletes every line stored with I34IdeR 120.
        strFiltro = "I34IdeR = " + I34IDER.ToString
        If I34IDER1 > 0 Then
            strFiltro += " AND I34IdeR1 = " + I34IDER1.ToString
        End If

        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    ''' <summary>
    ''' Walks every detail row of the given invoice, loading each into ww44's fields. Only rows
    ''' whose I44IDER equals the invoice's I43IDER are mapped and inserted. IOerror afterwards holds
    ''' the result of the last insert only.
    ''' </summary>
    Public Sub Agregar_Mov_Factura(ByRef pww43 As clInv43)
        ww43 = pww43
        Dim wr44 As DataRow
        For Each wr44 In ww43.ww44.Dt44.Rows
            ww43.ww44.CargarRegistro(wr44)
            If ww43.I43IDER = ww43.ww44.I44IDER Then
                Arma_Inv34()
                GrabaReg()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the current ww44 detail line into the I34 fields. Most values pass through unchanged,
    ''' while the costs come from the product's I21Cop and I21CopD.
    ''' </summary>
    Private Sub Arma_Inv34()
        I34IDER = ww43.ww44.I44IDER
        I34IDER1 = ww43.ww44.I44IDER1
        I34Cia = ww43.ww44.I44Cia
        I34Age = ww43.ww44.I44Age
        I34Doc = ww43.ww44.I44Doc
        I34Que = ww43.ww44.I44Que
        I34Aut = ww43.ww44.I44Aut
        I34Feh = ww43.ww44.I44Feh
        I34Dia = I34Feh.Substring(8, 2)
        I34Mes = I34Feh.Substring(5, 2)
        I34Ano = I34Feh.Substring(0, 4)
        I34Trn = ww43.ww44.I44Trn
        I34Rel = ww43.ww44.I44Rel
        I34Clt = ww43.ww44.I44Clt
        I34Ven = ww43.ww44.I44Ven
        I34Div = ww43.ww44.I44Div
        ' The line and subline are taken from ww44's product fields, I21Lin and I21Sln, not from
        ' invoice fields.
        I34Lin = ww43.ww44.I21Lin
        I34Sln = ww43.ww44.I21Sln
        I34Lpr = ww43.ww44.I44Lpr
        I34Mda = ww43.ww44.I44Mda
        I34Inv = ww43.ww44.I44Inv
        I34Tip = ww43.ww44.I44Tip
        I34Cod = ww43.ww44.I44Cod
        I34Prv = ww43.ww44.I44Prv
        I34Fab = ww43.ww44.I44Fab
        I34Ser = ww43.ww44.I44Ser
        I34Vcm = ww43.ww44.I44Vcm
        I34Tda = ww43.ww44.I44Tda
        I34Tdx = ww43.ww44.I44Tdx
        I34Fx2 = ww43.ww44.I44Fx2
        I34Can = ww43.ww44.I44Can
        ' Each total cost is quantity times unit cost. For example, a quantity of 3 at a cost of
        ' 2.50 gives I34Cot 7.50. The tax cost fields are set to zero.
        I34Cos = ww43.ww44.I21Cop
        I34Imp = 0
        I34Cot = I34Can * I34Cos
        I34Imt = 0
        I34CosD = ww43.ww44.I21CopD
        I34ImpD = 0
        I34CotD = I34Can * I34CosD
        I34ImtD = 0
        I34Pvu = ww43.ww44.I44Pvu
        I34Pvp = ww43.ww44.I44Pvp
        I34Bru = ww43.ww44.I44Bru
        I34Dc1 = ww43.ww44.I44Dc1
        I34Dc2 = ww43.ww44.I44Dc2
        I34Imv = ww43.ww44.I44Imv
        I34Net = ww43.ww44.I44Net
        I34BruD = ww43.ww44.I44BruD
        I34Dc1D = ww43.ww44.I44Dc1D
        I34Dc2D = ww43.ww44.I44Dc2D
        I34ImvD = ww43.ww44.I44ImvD
        I34NetD = ww43.ww44.I44NetD
        I34Dc1P = ww43.ww44.I44Dc1P
        I34Dc2P = ww43.ww44.I44Dc2P
        I34ImvP = ww43.ww44.I44ImvP
        I34Ori = ww43.ww44.I44Ori
        I34NroV = ww43.ww44.I44NroV
        I34GuiN = ww43.ww44.I44GuiN
        I34St2 = ww43.ww44.I44St2
        I34Mot = ww43.ww44.I44Mot

    End Sub

End Class
