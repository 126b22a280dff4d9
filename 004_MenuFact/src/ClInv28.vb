Public Class ClInv28
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    ''' <summary>
    ''' Holds a complete statement for LeerLibre. LeeReg28_Existencia clears it and rebuilds it, and
    ''' Venta_3_Ejercicios assigns it whole, so nothing from an earlier call carries over.
    ''' </summary>
    Public strLibre As String = ""
    Public Dt28 As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public Solo_Activos As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = "ClInv28 - Resumen Mensual x Producto "
    '==============================================================================================================================
    '==============================================================================================================================
    'Save Control
    Public SavCia As Integer = 0
    ''' <summary>
    ''' Filters for Venta_3_Ejercicios. SavCia is always applied. SavTip, SavLin, SavSln and SavPrv
    ''' add a condition only when above zero, so 0 means no restriction.
    ''' </summary>
    Public SavTip As Integer = 0
    Public SavLin As Integer = 0
    Public SavSln As Integer = 0
    Public SavPrv As Integer = 0
    '==============================================================================================================================
    '==============================================================================================================================


    '==============================================================================================================================
    Public I28Cia As Integer = SaguFact.FacDTMem.ww01a.I01Cia
    ''' <summary>
    ''' As filters, I28Age, I28Tip, I28Cod and I28Prv add an equality condition only when above
    ''' zero. After a successful read they hold the values of the first row.
    ''' </summary>
    Public I28Age As Integer = 0
    Public I28Tip As Integer = 0
    Public I28Cod As Integer = 0
    Public I28Prv As Integer = 0
    ''' <summary>
    ''' Filters the reads only when exactly 10 characters long, so an empty value reads every month.
    ''' LeeReg28_Existencia uses it unconditionally as both the upper bound and the exact month.
    ''' </summary>
    Public I28FinMes As String = ""
    Public I28Fab As String = " "
    ''' <summary>
    ''' Used as a filter on I21Lin only by LeeReg28_Existencia. CargarRegistro overwrites it from
    ''' the row.
    ''' </summary>
    Public I28Lin As Integer = 0
    Public I28Sln As Integer = 0
    '=========================
    Public I28ExiIni As Integer = 0
    '=========================
    Public I28Ce1 As Integer = 0
    Public I28Co1 As Decimal = 0
    Public I28Co1D As Decimal = 0
    Public I28Im1 As Decimal = 0
    Public I28Im1D As Decimal = 0
    Public I28It1 As Decimal = 0
    '=========================
    Public I28Ce2 As Integer = 0
    Public I28Co2 As Decimal = 0
    Public I28Co2D As Decimal = 0
    Public I28Im2 As Decimal = 0
    Public I28Im2D As Decimal = 0
    Public I28It2 As Decimal = 0
    '=========================
    Public I28Ce4 As Integer = 0
    Public I28Co4 As Decimal = 0
    Public I28Co4D As Decimal = 0
    Public I28Im4 As Decimal = 0
    Public I28Im4D As Decimal = 0
    Public I28Br4 As Decimal = 0
    Public I28Br4D As Decimal = 0
    Public I28Dc4 As Decimal = 0
    Public I28Dc4D As Decimal = 0
    Public I28Net4 As Decimal = 0
    Public I28Net4D As Decimal = 0
    Public I28Iv4 As Decimal = 0
    Public I28Iv4D As Decimal = 0
    Public I28It4 As Decimal = 0
    '=========================
    Public I28Ce5 As Integer = 0
    Public I28Co5 As Decimal = 0
    Public I28Co5D As Decimal = 0
    Public I28Im5 As Decimal = 0
    Public I28Im5D As Decimal = 0
    Public I28Br5 As Decimal = 0
    Public I28Br5D As Decimal = 0
    Public I28Dc5 As Decimal = 0
    Public I28Dc5D As Decimal = 0
    Public I28Net5 As Decimal = 0
    Public I28Net5D As Decimal = 0
    Public I28Iv5 As Decimal = 0
    Public I28Iv5D As Decimal = 0
    Public I28It5 As Decimal = 0
    '========================================
    '========================================
    '========================================
    Public I28Exi As Integer = 0
    Public I28Cos As Decimal = 0
    Public I28CosD As Decimal = 0
    Public I28Imp As Decimal = 0
    Public I28ImpD As Decimal = 0
    Public I28Ulc As Decimal = 0
    Public I28UlcD As Decimal = 0
    Public I28Prm As Decimal = 0
    Public I28PrmD As Decimal = 0
    '==============================================================================================================================
    Public I21Fab As String = " "
    Public I21Lin As Integer = 0
    Public I21Sln As Integer = 0
    Public I21Nam As String = " "
    '==============================================================================================================================
    Dim tInv20Prd As String = "Inv20Prd "
    Dim tInv21Fab As String = "Inv21Fab "
    Dim tInv22Exi As String = "Inv22Exi "
    Dim tInv28Exm As String = "Inv28Exm "
    Dim tInv34Mov As String = "Inv34Mov "
    Dim tInv52Lpr As String = "Inv52Lpr "

    ''' <summary>
    ''' Inclusive bounds for Venta_3_Ejercicios, compared as text against I28FinMes and I34Feh. Ejr1
    ''' bounds both the I34Venta sum and I28Vta1.
    ''' </summary>
    Public Ejr1Des As String
    Public Ejr1Has As String
    Public Ejr2Des As String
    Public Ejr2Has As String
    Public Ejr3Des As String
    Public Ejr3Has As String

    '==============================================================================================================================
    Sub New()
        ' For engine 3 every table name gets the P01LInvD prefix plus a dot. Other engines use the
        ' bare names.
        If SaguFact.Conex.parCualMotor = 3 Then
            tInv20Prd = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20Prd
            tInv21Fab = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21Fab
            tInv22Exi = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22Exi
            tInv28Exm = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv28Exm

            tInv34Mov = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34Mov

            tInv52Lpr = SaguFact.SegSagu.Wp01a.P01LInvD.Trim & "." & tInv52Lpr
        End If
        If I28Cia = 0 Then I28Cia = SaguFact.FacDTMem.ww01a.I01Cia
        ' strOrden would otherwise start as Nothing, and the Length test in LeeReg28_ConAge would
        ' throw on the first call.
        strOrden = ""
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the value stays inside its SQL literal: O'Brien becomes
    ''' O''Brien. Nothing becomes an empty string.
    ''' </summary>
    Private Function Comillas(pTexto As String) As String
        If pTexto Is Nothing Then Return ""
        Return pTexto.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads monthly rows with one row per I28Age, adds computed net totals, and loads the first
    ''' row into every field through CargarRegistro. When no row matches, the fields keep their
    ''' previous values and only Existe reports the miss.
    ''' </summary>
    Sub LeeReg28_ConAge()
        Existe = False
        ' Overrides any I28Cia the caller set, so this read is always limited to the current value
        ' in SaguFact.FacDTMem.
        I28Cia = SaguFact.FacDTMem.ww01a.I01Cia
        strTabla = tInv28Exm & "a Left Join " & tInv21Fab & "b On I21Cia = I28Cia And 
                                   I21Tip = I28Tip And
                                   I21Cod = I28Cod And
                                   I21Prv = I28Prv and I21Sor = 0"
        ' Computed per row, for example I28Ce4 = 3 and I28Ce5 = 2 give I28CanNet = 5. The net
        ' values in both currencies are added the same way.
        strCampos = "a.*, (I28Ce4+I28Ce5) as I28CanNet, 
                          (I28Net4+I28Net5) as I28VtaNet, (I28Net4D+I28Net5D) as I28VtaNetD, 
                           I21Fab, Trim(I21Nam) as I21Nam, I21Lin, I21Sln "

        ' With I28Cia = 1, I28Tip = 2, the other keys 0 and I28FinMes empty, this yields "I28Cia =
        ' 1 and I28Tip = 2".
        strFiltro = "I28Cia = " & I28Cia
        If I28Age > 0 Then strFiltro += " and I28Age = " & I28Age
        If I28Tip > 0 Then strFiltro += " and I28Tip = " & I28Tip
        If I28Cod > 0 Then strFiltro += " and I28Cod = " & I28Cod
        If I28Prv > 0 Then strFiltro += " and I28Prv = " & I28Prv
        If I28FinMes.Length = 10 Then
            strFiltro += " and I28FinMes = '" & Comillas(I28FinMes) & "' "
        End If
        ' The default order is used when strOrden is empty or holds the Group by clause that
        ' LeeReg28_SinAge leaves there. Any other value left from an earlier call is reused as is.
        If strOrden.Length < 1 OrElse strOrden.TrimStart.StartsWith("Group by", StringComparison.OrdinalIgnoreCase) Then strOrden = "Order by I28Cia, I28Tip, I28Cod, I28Prv, I28FinMes desc, I28Age "

        ' Under the default order, the first row is the lowest Tip/Cod/Prv key at its latest month
        ' and, within that month, the lowest I28Age.
        Dt28 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt28.Rows.Count > 0 Then
            Existe = True
            Dim wRow As DataRow
            wRow = Dt28.Rows(0)
            CargarRegistro(wRow)
        End If
    End Sub
    '==============================================================================================================================
    Sub LeeReg28_SinAge()
        Existe = False
        I28Cia = SaguFact.FacDTMem.ww01a.I01Cia

        strTabla = tInv28Exm & "a Left Join " & tInv21Fab & "b On I21Cia = I28Cia And 
                                   I21Tip = I28Tip And
                                   I21Cod = I28Cod And
                                   I21Prv = I28Prv and I21Sor = 0"
        strCampos = "I28Cia, I28Tip, I28Cod, I28Prv, I28FinMes, I21Fab, Trim(I21Nam) as I21Nam, I21Lin, I21Sln,  
                     Sum(I28Ce1) as I28Ce1, Sum(I28Ce2) as I28Ce2, 
                     Sum(I28Ce4) as I28Ce4, Sum(I28Ce5) as I28Ce5, Sum(I28Ce4+I28Ce5) as I28CanNet,
                     Sum(I28Net4) as I28Net4, Sum(I28Net5) as I28Net5, Sum(I28Net4+I28Net5) as I28VtaNet,
                     Sum(I28Net4D) as I28Net4D, Sum(I28Net5D) as I28Net5D, Sum(I28Net4D+I28Net5D) as I28VtaNetD, 
                     Sum(I28It5) as I28It5, Sum(I28Exi) as I28Exi"
        strFiltro = "I28Cia = " & I28Cia
        If I28Age > 0 Then strFiltro += " And I28Age = " & I28Age
        If I28Tip > 0 Then strFiltro += " And I28Tip = " & I28Tip
        If I28Cod > 0 Then strFiltro += " And I28Cod = " & I28Cod
        If I28Prv > 0 Then strFiltro += " And I28Prv = " & I28Prv
        If I28FinMes.Length = 10 Then
            strFiltro += " and I28FinMes = '" & Comillas(I28FinMes) & "' "
        End If
        ' The Group by clause travels in strOrden ahead of the Order by. It lists the I21 columns
        ' because they are selected without aggregation. LeeReg28_ConAge later replaces this value
        ' with its own default order.
        strOrden = "Group by I28Cia, I28Tip, I28Cod, I28Prv, I28FinMes, I21Fab, I21Nam, I21Lin, I21Sln " &
                           "Order by I28Cia, I28Tip, I28Cod, I28Prv, I28FinMes desc "

        Dt28 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt28.Rows.Count > 0 Then
            Existe = True
            Dim wRow As DataRow
            wRow = Dt28.Rows(0)
            CargarRegistro_Base(wRow)
        End If
    End Sub
    '==============================================================================================================================
    Sub LeeReg28_Existencia()
        ' Starts with "Where" because it is appended directly into strLibre rather than passed to
        ' LeerDatos.
        strFiltro = "Where @1.I21Cia = " & I28Cia
        If I28Age > 0 Then strFiltro += " And @2.I28Age = " & I28Age
        If I28Tip > 0 Then strFiltro += " And @1.I21Tip = " & I28Tip
        If I28Lin > 0 Then strFiltro += " And @1.I21Lin = " & I28Lin
        strFiltro += " And @1.I21Sor=0"
        ' The status condition is added only when Solo_Activos is set, matching the only case in
        ' which the @4 join exists.
        If Solo_Activos = True Then strFiltro += " And @4.I20Sit = 'A'"

        ' Keeps a product when any listed value is nonzero. When no @3 row exists for the exact
        ' month, its columns are NULL and never satisfy <> 0, so @2.I28ExiFin alone decides.
        strFiltro += " And (@3.I28ExiIni <> 0 or @2.I28ExiFin<>0 or @3.I28Ce1<>0 or @3.I28Ce2<>0 or @3.I28Ce4<>0 or @3.I28Ce5<>0) "
        strLibre = ""

        ' Numbers each key's rows with the newest month first among months not after I28FinMes.
        ' With rows for months M1 < M2 < M3 and I28FinMes = M2, RN = 1 is M2. A product whose last
        ' row is M1 still shows M1's closing stock.
        strLibre += "WITH SaldoFinal AS " &
                    "(SELECT  I28Cia, I28Age, I28Tip, I28Cod, I28Prv, I28FinMes, " &
                    "I28ExiIni, I28Exi as I28ExiFin, I28Prm, (I28Exi * I28Prm) as I28CosPrBs, I28PrmD, (I28Exi * I28PrmD) as I28CosPrUs, " &
                    "Row_Number() Over (Partition BY  I28Cia, I28Age, I28Tip, I28Cod, I28Prv " &
                    "Order by I28Cia, I28Age, I28Tip, I28Cod, I28Prv, I28FinMes DESC) as RN " &
                    "From " & tInv28Exm & "Where I28FinMes <= '" & Comillas(I28FinMes) & "') "
        strLibre += "SELECT @1.I21Cia, @1.I21Tip, @1.I21Cod, @1.I21Prv, @1.I21Fab, @1.I21Nam, @1.I21Lin, @2.I28Age, @2.I28FinMes, @3.I28ExiIni, @3.I28Ce1, @3.I28Ce2, @3.I28Ce4, @3.I28Ce5, @3.I28Exi, @2.I28ExiFin, @2.I28Prm, @2.I28CosPrBs, @2.I28PrmD, @2.I28CosPrUs, "
        If Solo_Activos = True Then
            strLibre += "@4.I20Sit "
        Else
            ' A blank I20Sit column is selected so the result has the same columns whether or not
            ' the product table is joined.
            strLibre += "' ' as I20Sit "
        End If
        strLibre += "From " & tInv21Fab & "@1 "

        If Solo_Activos = True Then strLibre += "left Join " & tInv20Prd & "@4 On @4.I20Cia = @1.I21Cia And @4.I20Tip = @1.I21Tip and @4.I20Cod = @1.I21Cod "
        ' Inner join with RN = 1, so products with no Inv28Exm row up to I28FinMes are dropped
        ' entirely.
        strLibre += "inner Join SaldoFinal @2 On @2.I28Cia = @1.I21Cia"
        If I28Age > 0 Then strLibre += " And @2.I28Age = " & I28Age
        strLibre += " and @2.I28Tip = @1.I21Tip and @2.I28Cod = @1.I21Cod and @2.I28Prv = @1.I21Prv and @2.RN = 1 "
        strLibre += "Left Join " & tInv28Exm & "@3 on @3.I28Cia = @2.I28Cia and @3.I28Age = @2.I28Age and @3.I28Tip = @2.I28Tip and @3.I28Cod = @2.I28Cod and @3.I28Prv = @2.I28Prv and @3.I28FinMes = '" & Comillas(I28FinMes) & "' "
        strLibre += strFiltro & "ORDER BY @1.I21Cia, @2.I28Age, @1.I21Tip, @1.I21Lin, @1.I21Fab "

        ' Replaces @1..@4 with a, b, c and p. The digits differ, so no replacement touches
        ' another's placeholder.
        strLibre = strLibre.Replace("@1", "a")
        strLibre = strLibre.Replace("@2", "b")
        strLibre = strLibre.Replace("@3", "c")
        strLibre = strLibre.Replace("@4", "p")
        Existe = False
        ' Dt28 is taken as returned, and Existe becomes true only when it has rows.
        Dt28 = SaguFact.Conex.LeerLibre(strLibre)
        If Dt28.Rows.Count > 0 Then Existe = True
    End Sub
    '==============================================================================================================================
    Sub CargarRegistro_Base(ByRef wr As DataRow)
        I28Cia = wr("I28Cia")
        I28Tip = wr("I28Tip")
        I28Cod = wr("I28Cod")
        I28Prv = wr("I28Prv")
        I28FinMes = wr("I28FinMes")
        Try
            I21Fab = wr("I21Fab")
            I21Lin = wr("I21Lin")
            I21Sln = wr("I21Sln")
            I21Nam = wr("I21Nam")
        Catch ex As Exception
            I21Fab = "**"
            I21Lin = 0
            I21Sln = 0
            I21Nam = "No existe Inv21Fab"
        End Try
    End Sub
    '==============================================================================================================================
    Sub CargarRegistro(ByRef wr As DataRow)
        I28Cia = wr("I28Cia")
        I28Age = wr("I28Age")
        I28Tip = wr("I28Tip")
        I28Cod = wr("I28Cod")
        I28Prv = wr("I28Prv")
        I28FinMes = wr("I28FinMes")
        I28Fab = wr("I28Fab")
        I28Lin = wr("I28Lin")
        I28Sln = wr("I28Sln")
        I28ExiIni = wr("I28ExiIni")
        I28Ce1 = wr("I28Ce1")
        I28Co1 = wr("I28Co1")
        I28Co1D = wr("I28Co1D")
        I28Im1 = wr("I28Im1")
        I28Im1D = wr("I28Im1D")
        I28It1 = wr("I28It1")
        I28Ce2 = wr("I28Ce2")
        I28Co2 = wr("I28Co2")
        I28Co2D = wr("I28Co2D")
        I28Im2 = wr("I28Im2")
        I28Im2D = wr("I28Im2D")
        I28It2 = wr("I28It2")
        I28Ce4 = wr("I28Ce4")
        I28Co4 = wr("I28Co4")
        I28Co4D = wr("I28Co4D")
        I28Im4 = wr("I28Im4")
        I28Im4D = wr("I28Im4D")
        I28Br4 = wr("I28Br4")
        I28Br4D = wr("I28Br4D")
        I28Dc4 = wr("I28Dc4")
        I28Dc4D = wr("I28Dc4D")
        I28Net4 = wr("I28Net4")
        I28Net4D = wr("I28Net4D")
        I28Iv4 = wr("I28Iv4")
        I28Iv4D = wr("I28Iv4D")
        I28It4 = wr("I28It4")
        I28Ce5 = wr("I28Ce5")
        I28Co5 = wr("I28Co5")
        I28Co5D = wr("I28Co5D")
        I28Im5 = wr("I28Im5")
        I28Im5D = wr("I28Im5D")
        I28Br5 = wr("I28Br5")
        I28Br5D = wr("I28Br5D")
        I28Dc5 = wr("I28Dc5")
        I28Dc5D = wr("I28Dc5D")
        I28Net5 = wr("I28Net5")
        I28Net5D = wr("I28Net5D")
        I28Iv5 = wr("I28Iv5")
        I28Iv5D = wr("I28Iv5D")
        I28It5 = wr("I28It5")
        I28Exi = wr("I28Exi")
        I28Cos = wr("I28Cos")
        I28CosD = wr("I28CosD")
        I28Imp = wr("I28Imp")
        I28ImpD = wr("I28ImpD")
        I28Ulc = wr("I28Ulc")
        I28UlcD = wr("I28UlcD")
        I28Prm = wr("I28Prm")
        I28PrmD = wr("I28PrmD")

        Try
            I21Fab = wr("I21Fab")
            I21Lin = wr("I21Lin")
            I21Sln = wr("I21Sln")
            I21Nam = wr("I21Nam")
        Catch ex As Exception
            I21Fab = "**"
            I21Lin = 0
            I21Sln = 0
            I21Nam = "No existe Inv21Fab"
        End Try
    End Sub
    '==============================================================================================================================

    Sub Venta_3_Ejercicios()
        strFiltro = "I21Cia = " & SavCia
        If SavTip > 0 Then strFiltro += " And I21Tip = " & SavTip
        If SavLin > 0 Then strFiltro += " And I21Lin = " & SavLin
        If SavSln > 0 Then strFiltro += " And I21Sln = " & SavSln
        If SavPrv > 0 Then strFiltro += " And I21Prv = " & SavPrv
        strFiltro += " And I21Sor = 0 "


        Dim wVenta_1 As String
        Dim wPrice As String
        Dim wVenta_2 As String
        Dim wVenta_3 As String
        Dim wVenta_4 As String

        ' Each builder overwrites strTabla, so its fragment must be copied before the next call.
        ' Reordering these pairs would join the wrong subquery.
        Arma_Venta_34(Ejr1Des, Ejr1Has, "I34Venta ", "c ")
        wVenta_1 = strTabla
        Arma_Precio("d ")
        wPrice = strTabla
        Arma_Venta_28(Ejr1Des, Ejr1Has, "I28Vta1 ", "f ")
        wVenta_2 = strTabla

        Arma_Venta_28(Ejr2Des, Ejr2Has, "I28Vta2 ", "g ")
        wVenta_3 = strTabla
        Arma_Venta_28(Ejr3Des, Ejr3Has, "I28Vta3 ", "h ")
        wVenta_4 = strTabla


        ' Every sales and price subquery is a left join, so products without movements or a price
        ' still appear, with NULL in those columns. I28Error is always blank here.
        strLibre = "Select 
                    I21Cia, I21Tip, I21Cod, I21Prv, I21Fab, I21Lin, I21Sln, Trim(I21Nam) as I21Nam, I21Cop, I21CopD,  
                    I22Exi, I22Ex7, I22Ordc, I34Venta, I52PVP, I52USD,  
                    I28Vta1, I28Vta2, I28Vta3, ' ' as I28Error" &
                    " From " & tInv21Fab & "a Left Join (Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22Ex1) as I22Exi, Sum(I22Ex7) as I22Ex7, Sum(I22Ordc) as I22Ordc From " & tInv22Exi & "Group by I22Cia, I22Tip, I22Cod, I22Prv ) b on I22Cia = I21Cia and 
                                       I22Tip = I21Tip and 
                                       I22Cod = I21Cod and 
                                       I22Prv = I21Prv " &
                    wVenta_1 & wPrice & wVenta_2 & wVenta_3 & wVenta_4 &
                    "Where " & strFiltro & "Order by I21Fab "

        Dt28 = SaguFact.Conex.LeerLibre(strLibre)

    End Sub
    ''' <summary>
    ''' Returns in strTabla a left join summing I28Ce4 + I28Ce5 between pDes and pHas inclusive.
    ''' With pLetra "f ", each ?? becomes "f", and the subquery is aliased "f " before "on". pCampo
    ''' must end in a space, because "From" follows it directly.
    ''' </summary>
    Private Sub Arma_Venta_28(pDes As String, pHas As String, pCampo As String, pLetra As String)
        strTabla = "Left Join (Select I28Cia, I28Tip, I28Cod, I28Prv, Sum(I28Ce4+I28Ce5) as " & pCampo & "From " & tInv28Exm & "?? Where I28FinMes >= '" & Comillas(pDes) & "' and I28FinMes <= '" & Comillas(pHas) & "' Group by I28Cia, I28Tip, I28Cod, I28Prv) " & pLetra & "on ??.I28Cia = I21Cia and 
                                  ??.I28Tip = I21Tip and 
                                  ??.I28Cod = I21Cod and 
                                  ??.I28Prv = I21Prv "
        strTabla = strTabla.Replace("??", pLetra.Trim)
    End Sub
    ''' <summary>
    ''' Same shape as Arma_Venta_28, but sums I34Can with I34Feh as the date bounded by pDes and
    ''' pHas.
    ''' </summary>
    Private Sub Arma_Venta_34(pDes As String, pHas As String, pCampo As String, pLetra As String)
        strTabla = "Left Join (Select I34Cia, I34Tip, I34Cod, I34Prv, Sum(I34Can) as " & pCampo & "From " & tInv34Mov & "?? Where I34Feh >= '" & Comillas(pDes) & "' and I34Feh <= '" & Comillas(pHas) & "' Group by I34Cia, I34Tip, I34Cod, I34Prv) " & pLetra & "on ??.I34Cia = I21Cia and 
                                  ??.I34Tip = I21Tip and 
                                  ??.I34Cod = I21Cod and 
                                  ??.I34Prv = I21Prv "
        strTabla = strTabla.Replace("??", pLetra.Trim)
    End Sub
    ''' <summary>
    ''' Returns in strTabla a left join to the Inv52Lpr rows with I52Nro = 1, exposing I52PVP and
    ''' I52USD. The ?? placeholders take the trimmed alias.
    ''' </summary>
    Private Sub Arma_Precio(pLetra As String)
        strTabla = "Left Join (Select I52Cia, I52Tip, I52Cod, I52Prv, I52PVP, I52USD From " & tInv52Lpr & "Where I52Nro = 1) " & pLetra & "on ??.I52Cia = I21Cia and 
                                  ??.I52Tip = I21Tip and 
                                  ??.I52Cod = I21Cod and 
                                  ??.I52Prv = I21Prv "
        strTabla = strTabla.Replace("??", pLetra.Trim)
    End Sub
End Class
