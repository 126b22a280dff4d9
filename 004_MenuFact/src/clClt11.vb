' Holds one accounts-receivable document row of the Clt11 table in public fields and moves it
' between those fields and the database through Conex. Reads build a joined query from the shared
' strTabla, strCampos, strFiltro and strOrden strings, load the result into Dt11 and copy its
' first row into the fields with CargarRegistro. Writes hand Conex a column list and a
' ';'-separated value list, or put a whole UPDATE statement in strTabla for Modificar to convert
' and run. Supplementary texts live in a separate table handled by clClt11t, written after a
' successful insert and deleted after a successful delete. The sales book and the per-client
' summary only fill Dt11, and the strOrden they leave behind stays in effect for a later LeeReg.
Imports LanmedexFact

Public Class clClt11
    ' *****************************************************************************************************************************************
    ' Clase Tabla Clt11t
    ' *****************************************************************************************************************************************
    Public ww11t As clClt11t = Nothing
    ''' <summary>
    ''' Filled by Buscar_Total_Cobrado in Actualiza_Clt11_Con_Cobranza; its totals and CanReg decide
    ''' the second and third updates there.
    ''' </summary>
    Public ww12a As ClClt12 = Nothing
    ' *****************************************************************************************************************************************
    Public strTabla As String
    Public strCampos As String
    ''' <summary>
    ''' Values are joined with ';' instead of ',' because a Decimal concatenated with &amp; takes
    ''' the current culture's decimal separator, which may be a comma; the ';' becomes ',' only at
    ''' the end.
    ''' </summary>
    Public strValores As String
    ''' <summary>
    ''' Arma_Filtro writes this without the Where keyword for Conex.LeerDatos, while the report
    ''' methods include Where because they splice it straight into their own SQL text.
    ''' </summary>
    Public strFiltro As String
    ''' <summary>
    ''' Receives its default only while empty, so an order set by Lee_Resumen_Por_Cliente or by a
    ''' caller stays in force for every later LeeReg.
    ''' </summary>
    Public strOrden As String
    ''' <summary>
    ''' Full SQL text for the report reads, passed unchanged to Conex.LeerLibre.
    ''' </summary>
    Public StrBalance As String
    Public StrLibre As String
    ''' <summary>
    ''' Result of the last read; LeeReg copies only row 0 into the fields, while the report methods
    ''' leave all rows here for the caller.
    ''' </summary>
    Public Dt11 As DataTable = Nothing
    Dim dr As DataRow
    '
    Public Existe As Boolean = False
    ''' <summary>
    ''' True after a failed Conex call; GrabaReg and EliminaReg touch the supplementary texts only
    ''' when it is False. Each Modificar call overwrites it, so after several updates it reflects
    ''' only the last one.
    ''' </summary>
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    ''' <summary>
    ''' When True the C11Seq condition is left out of reads and deletes, so every sequence of a
    ''' document is selected or removed together.
    ''' </summary>
    Public TodasLasCuotas As Boolean = False
    ''' <summary>
    ''' Adds C11Sal &lt;&gt; 0 in Arma_Filtro, but only in the branch where neither C11Fac nor
    ''' C11Ped is set.
    ''' </summary>
    Public SoloPendientes As Boolean = True
    '
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClClt11 - Documento de CxC "
    '
    Public wQueVer As Integer = 0
    Public wQueNom As String = ""
    ''' <summary>
    ''' Date bounds used by Arma_Filtro only when exactly 10 characters long; any other length
    ''' silently drops that bound.
    ''' </summary>
    Public wFehDes As String = ""
    Public wFehHas As String = ""
    '
    ' 20170021
    Public C11Ider As Integer = 0
    Public C11Seq As Integer = 0
    Public C11Clt As Integer = 0
    Public C11Cia As Integer = 0
    Public C11Cod As Integer = 0
    Public C11Age As Integer = 0
    Public C11Que As Integer = 0
    Public C11Fac As Integer = 0
    Public C11Qud As Integer = 0
    Public C11Bco As Integer = 0
    Public C11Cta As Integer = 0
    Public C11Chq As Integer = 0
    Public C11Caja As String = "00"
    Public C11TiPap As String = " "
    Public C11Rojo1 As Integer = 0
    Public C11Rojo2 As Integer = 0
    Public C11Trn As Integer = 0
    Public C11Trn1 As Integer = 0
    Public C11Ped As Integer = 0
    Public C11Rlc As Integer = 0
    Public C11Ven As Integer = 0
    Public C11Div As Integer = 0
    Public C11FEmi As String = ""
    Public C11FVcm As String = ""
    Public C11Bru As Decimal = 0.00
    Public C11Dct As Decimal = 0.00
    Public C11Isr As Decimal = 0.00
    Public C11Net As Decimal = 0.00
    Public C11Dic1 As Decimal = 0.00
    Public C11Dic2 As Decimal = 0.00
    Public C11Mov As Decimal = 0.00
    Public C11Sal As Decimal = 0.00
    Public C11Mny As Integer = 0
    Public C11Tasa As Decimal = 0.00
    Public C11BruD As Decimal = 0.00
    Public C11DctD As Decimal = 0.00
    Public C11IsrD As Decimal = 0.00
    Public C11NetD As Decimal = 0.00
    Public C11Dic1D As Decimal = 0.00
    Public C11MovD As Decimal = 0.00
    Public C11AjuD As Decimal = 0.00
    Public C11SalD As Decimal = 0.00
    Public C11IsrP As Decimal = 0.00
    Public C11UPag As String = ""
    Public C11MovR As Integer = 0
    Public C11Cpb As Integer = 0
    Public C11Cpb1 As Integer = 0
    Public C11Cpb2 As Integer = 0
    Public C11Clan As String = ""
    Public C11FMod As String = ""
    Public C11Hora As String = ""
    '
    Public C11QFac As String = " "
    Public C11Dic As Decimal = 0.00
    Public C11Base As Decimal = 0.00
    Public C11Tot As Decimal = 0.00
    Public C11BaseD As Decimal = 0.00
    Public C11TotD As Decimal = 0.00
    '
    Public C11Tx1 As String = " " ' Texto supelementario.1
    Public C11Tx2 As String = " " ' Texto supelementario.2
    Public C11Tx3 As String = " " ' Texto supelementario.3
    Public C11Tx4 As String = " " ' Texto supelementario.4
    Public C11Tx5 As String = " " ' Texto supelementario.5
    Public C11Tx6 As String = " " ' Texto supelementario.6
    '   
    Public C01Nam As String = ""
    Public I02Nam As String = ""
    Public I02Ini As String = ""
    Public I05Nom As String = ""
    '
    Private tClt01 As String = "Clt01 "
    Private tClt11a As String = "Clt11 "
    Private tClt11t As String = "Clt11t "
    Private tClt12 As String = "Clt12 "
    Private tInv02 As String = "Inv02Age "
    Private tInv05 As String = "Inv05Trn "
    Private tInv43 As String = "Inv43Hed "
    '
    Public Sub New()
        ' 
        ' *********************************************************************************************************************************************
        ' Definiciones para combinar tablas
        ' *********************************************************************************************************************************************
        If Conex.parCualMotor = "3" Then
            tClt01 = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt01
            tClt11a = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt11a
            tClt11t = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt11t
            tClt12 = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tClt12
            tInv02 = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv02
            tInv05 = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv05
            tInv43 = SegLanmedex.Wp01a.P01LInvD.Trim + "." + tInv43
        End If
        ' 
        ' *********************************************************************************************************************************************
        ' 
        strFiltro = ""
        strOrden = ""
        '
    End Sub
    '
    Public Sub LeeReg()
        ' 
        ' *********************************************************************************************************************************************
        ' Actualiza Display
        ' *********************************************************************************************************************************************
        '  
        Existe = False
        ' 
        ' *******************************************************************************************************************************************
        ' Arma Tabla y filtro de seleccion para la consulta
        ' *******************************************************************************************************************************************
        strTabla = tClt11a + "a " + _
                   "Left Join " + tClt11t + "b on b.C11Ider = a.C11Ider " + _
                   "Left Join " + tClt01 + "n on C01Cod = a.C11Cod " + _
                   "Left Join " + tInv02 + "v on I02Cia = a.C11Cia and I02Age = a.C11Age " + _
                   "Left Join " + tInv05 + "t On I05Trn = a.C11Trn "
        ' a.* supplies every stored column CargarRegistro reads without a guard; the aliases add
        ' the derived and joined values it reads inside Try blocks. Digits pads each number with
        ' leading zeros to its column width before the dash.
        strCampos = "a.*, (C11Bru+C11Dct) As C11Base, " + _
                          " (C11Dic1+C11Dic2) As C11Dic, (C11Net+C11Dic1+C11Dic2) As C11Tot, " + _
                          "(C11BruD+C11DctD) As C11BaseD, (C11NetD+C11Dic1D+C11AjuD) As C11TotD, " + _
                          "Concat(Digits(C11Que), Concat('-', Digits(C11Fac))) as C11QFac, " + _
                          "RTrim(C11Tx1) as C11Tx1, RTrim(C11Tx2) as C11Tx2, " + _
                          "RTrim(C11Tx3) as C11Tx3, RTrim(C11Tx4) as C11Tx4, " + _
                          "RTrim(C11Tx5) as C11Tx5, RTrim(C11Tx6) as C11Tx6, " + _
                          "RTrim(C01Nam) as C01Nam, RTrim(I05Nom) as I05Nom , RTrim(I02Nam) as I02Nam, " + _
                          "Concat(Digits(I02Age), Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini "
        ' 
        ' *******************************************************************************************************************************************
        ' Arma Filtro de seleccion
        ' *******************************************************************************************************************************************
        Arma_Filtro()
        '
        ' *******************************************************************************************************************************************
        ' Define el Orden deseado
        ' *******************************************************************************************************************************************
        If strOrden.Length < 1 Then strOrden = "Order by C11Cia, C11Age, C11Clt, C11Femi, a.C11Ider, C11Seq"
        ' *******************************************************************************************************************************************
        ' Hace la lectura parametrizada para todas las tablas del menu
        ' *******************************************************************************************************************************************
        Dt11 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' 
        ' *******************************************************************************************************************************************
        ' Actualiza Display si encontro el registro deseado
        ' *******************************************************************************************************************************************
        If Dt11.Rows.Count > 0 Then
            Existe = True
            ' Only the first row is loaded; with the default order that is the lowest company,
            ' agency, client, issue date, C11Ider and C11Seq, while other matches stay in Dt11.
            dr = Dt11.Rows(0)
            CargarRegistro(dr)
        End If
    End Sub
    ''' <summary>
    ''' Builds strFiltro from the keys currently in the fields. A positive C11Ider overrides
    ''' everything else: with C11Ider 57, C11Seq 0 and TodasLasCuotas False the result is a.C11IdeR
    ''' = 57 and C11Seq = 0. Otherwise the filter starts from the active company I01Cia and adds
    ''' only keys greater than zero, so a zero acts as a wildcard.
    ''' </summary>
    Private Sub Arma_Filtro()
        ' 
        ' *********************************************************************************************************************************************
        ' Definiciones por defecto para el filtro de seleccion de documentos
        ' *********************************************************************************************************************************************
        ' 
        strFiltro = ""
        ' 
        If C11Ider > 0 Then
            strFiltro = "a.C11IdeR = " & C11Ider
            If Not TodasLasCuotas Then _
               strFiltro = strFiltro & " and C11Seq = " & C11Seq
        Else
            strFiltro = "C11CIA = " & FacDTMem.ww01a.I01Cia
            If C11Clt > 0 Then _
               strFiltro = strFiltro & " and a.C11Clt = " & C11Clt
            If C11Age > 0 Then _
               strFiltro = strFiltro & " and a.C11AGE = " & C11Age
            If C11Que > 0 Then _
               strFiltro = strFiltro & " and a.C11Que = " & C11Que
            If C11Fac > 0 Then _
               strFiltro = strFiltro & " and a.C11Fac = " & C11Fac
            If C11Ped > 0 Then _
               strFiltro = strFiltro & " and a.C11Ped = " & C11Ped
            If C11Trn > 0 Then _
               strFiltro = strFiltro & " and a.C11Trn = " & C11Trn
            ' Once a document or order number is given, the date range, the pending condition and
            ' the C11Seq condition are all skipped, so every sequence of that document comes back
            ' whatever TodasLasCuotas holds.
            If C11Fac = 0 And C11Ped = 0 Then ' no se sabe como evaluar las fechas si se selecciono un dcto.
                ' Bounds are compared as text against C11Femi and are inclusive at both ends.
                If wFehDes.Length = 10 Then _
                   strFiltro = strFiltro & " and C11Femi >= '" & Replace(wFehDes, "'", "''") & "'"
                If wFehHas.Length = 10 Then _
                   strFiltro = strFiltro & " and C11Femi <= '" & Replace(wFehHas, "'", "''") & "'"
                '
                If SoloPendientes Then _
                   strFiltro = strFiltro & " and C11Sal <> 0 "
                '   
                If Not TodasLasCuotas Then _
               strFiltro = strFiltro & " and C11Seq = " & C11Seq
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a sales book for one company, an optional agency (zero means all) and an inclusive
    ''' issue-date range in one UNION query, then post-processes each row in Dt11. Fields are not
    ''' loaded; only Existe and Dt11 change.
    ''' </summary>
    Public Sub Libro_De_Ventas(ByVal pAge As Integer, ByVal pDes As String, ByVal pHas As String)
        ' *********************************************************************************************************************************************
        ' Genera un libro de Ventas
        ' *********************************************************************************************************************************************
        ' 
        ' *******************************************************************************************************************************************
        ' Definiciones por defecto para el filtro de seleccion de dctos
        ' *******************************************************************************************************************************************
        '
        pDes = Replace(pDes, "'", "''")
        pHas = Replace(pHas, "'", "''")
        ' Filter for the first half; it begins with Where because it is appended right after that
        ' half's joins.
        strFiltro = "Where a.C11Cia = " & FacDTMem.ww01a.I01Cia
        If pAge > 0 Then _
            strFiltro = strFiltro & " and a.C11Age = " & pAge
        strFiltro = strFiltro & " and a.C11Femi >= '" & pDes & "'"
        strFiltro = strFiltro & " and a.C11Femi <= '" & pHas & "'"
        ' Only documents with a positive C11Rojo1 enter the first half; the loop below checks
        ' these numbers for continuity.
        strFiltro = strFiltro & " and a.C11Rojo1 > 0 "
        '
        StrBalance = "With TAfe as (Select C11Cia, C11Cod, C11Age, C11Que, C11Fac, C11Ped, Concat(Digits(C11Que), Concat('-', Digits(C11Fac))) as C11Afec From " + tClt11a + "Where C11Que = 1) "
        ' First half, C11Orden 1: one row per document with placeholder columns (C11Secu, C11Debi,
        ' C11Cred, C11TipTrn, C11NoGr) that the loop fills. C11IvaR is the negated sum of C12Mon
        ' for C12Trn 326 within the same date range, zero through Coalesce when there is none.
        StrBalance = StrBalance + "Select 1 as C11Orden, a.C11IdeR, a.C11Seq, 0 as C11Secu, a.C11Cia, a.C11Cod, a.C11Age, a.C11Que, a.C11Fac, a.C11Ped, " + _
                     "a.C11Femi, RTrim(C01Rif) as C01Rif, RTrim(C01Nam) as C01Nam, " + _
                     "Concat(Digits(a.C11Que), Concat('-', Digits(a.C11Fac))) as C11QFac, " + _
                     "a.C11Rojo1, ' ' as C11Debi, ' ' C11Cred, ' ' as C11TipTrn, Coalesce(s1.C11Afec, ' ') as C11Afec, " + _
                     "a.C11Net, 0.0 as C11NoGr, (a.C11Bru+a.C11Dct) as C11Base, " + _
                     "a.C11Isrp, a.C11Isr, Coalesce(C11IvaR, 0) as C11IvaR " + _
                     "From " + tClt11a + "a " + _
                     "Left Join" + _
                       "(Select C12IdeR, Sum(C12Mon * -1) As C11IvaR From " + tClt12 + "where C12Trn = 326 and C12Femi >= '" + pDes + "' and C12Femi <= '" + pHas + "' Group by C12IdeR) d on d.C12IdeR = a.C11IdeR " + _
                     "Left Join " + tClt01 + "n on C01Cod = a.C11Cod " + _
                     "Left Join TAfe s1 On S1.C11Cia = a.C11Cia And S1.C11Cod = a.C11Cod And S1.C11Age = a.C11Age And S1.C11Ped = a.C11Ped And a.C11Que > 1 "
        StrBalance = StrBalance + strFiltro
        ' UNION, unlike UNION ALL, removes rows identical in every column across both halves.
        StrBalance = StrBalance + "UNION "
        ' Second half, C11Orden 2: each Clt12 movement with C12Trn 326 dated inside the range
        ' whose document was issued before pDes, so movements on earlier documents still appear;
        ' every amount except C11IvaR is zero.
        StrBalance = StrBalance + "Select 2 as C11Orden, C12IdeR as C11IdeR, C12Seq as C11Seq, 0 as C11Secu, C12Cia as C11Cia, C12Cod as C11Cod, C12Age as C11Age, C12Que as C11Que, C12Fac as C11Fac, a.C11Ped, " + _
                    "a.C11Femi, RTrim(C01Rif) as C01Rif, RTrim(C01Nam) as C01Nam, " + _
                    "Concat(Digits(a.C11Que), Concat('-', Digits(a.C11Fac))) as C11QFac, " + _
                    "a.C11Rojo1, ' ' as C11Debi, ' ' C11Cred, '**' as C11TipTrn, ' ' as C11Afec, " + _
                    "0.0 As C11Net, 0.0 As C11NoGr, 0.0 As C11Base, 0.0 As C11Isrp, 0.0 As C11Isr, " + _
                    "(C12Mon * -1) As C11IvaR From " + tClt12 + "c " + _
                    "Left Join " + tClt11a + "a On a.C11IdeR = C12IdeR " + _
                    "Left Join " + tClt01 + "n On C01Cod = C12Cod "
        ' strFiltro is rebuilt for the second half after the first half's filter has already been
        ' appended.
        strFiltro = "Where C12Cia = " & FacDTMem.ww01a.I01Cia
        If pAge > 0 Then _
            strFiltro = strFiltro & " And C12Age = " & pAge
        strFiltro = strFiltro & " And C12Femi >= '" & pDes & "' and C12Femi <= '" & pHas & "' and C12Trn = 326 " & _
                     " and C11Femi < '" & pDes & "'"
        StrBalance = StrBalance + strFiltro
        ' All C11Orden 1 rows come first, ascending by C11Rojo1; the continuity check below relies
        ' on this order.
        StrBalance = StrBalance + " Order by C11Orden, C11Rojo1 "

        Dt11 = Conex.LeerLibre(StrBalance)
        '
        ' *******************************************************************************************************************************************
        ' Actualiza Display si encontro el registro deseado
        ' *******************************************************************************************************************************************
        If Dt11.Rows.Count > 0 Then
            ' 
            Existe = True
            ' 
            Dim wn1, wn3 As Integer
            Dim wClave, wClave3 As String
            Dim drl As DataRow
            '
            wn3 = 0
            wn1 = 0
            wClave = ""
            wClave3 = ""
            '
            For Each drl In Dt11.Rows
                ' C11Secu numbers every row 1..n in the sorted order, across both halves.
                wn3 = wn3 + 1
                drl.Item("C11Secu") = wn3
                If drl.Item("C11Orden") = 1 Then
                    ' Seeded from the first row so its own number always matches: for a first
                    ' C11Rojo1 of 101, wn1 starts at 100 and becomes 101.
                    If wn3 = 1 Then wn1 = drl.Item("C11Rojo1") - 1
                    wn1 = wn1 + 1
                    ' A gap marks the row and resynchronises: with 101, 102, 105 the third row
                    ' expects 103, gets "Err." in C11TipTrn, and wn1 jumps to 105 so the next row
                    ' expects 106.
                    If wn1 <> drl.Item("C11Rojo1") Then
                        wn1 = drl.Item("C11Rojo1")
                        drl("C11TipTrn") = "Err."
                    End If
                End If
                ' For C11Que 3 the key text moves to C11Debi and for C11Que 4 to C11Cred, leaving
                ' C11QFac blank, so each row shows its key in exactly one column.
                wClave = drl.Item("C11QFac").ToString
                If drl.Item("C11Que") = 3 Then
                    drl("C11Debi") = wClave
                    drl("C11QFac") = " "
                End If
                If drl.Item("C11Que") = 4 Then
                    drl("C11Cred") = wClave
                    drl("C11QFac") = " "
                End If
                ' With no C11Isr the whole net goes to the non-taxed column: Net 80 and Isr 0 give
                ' C11NoGr 80 and C11Base 0. Second-half rows have Isr 0.0 and Net 0.0, so they end
                ' with both at zero.
                If drl.Item("C11Isr") = 0 Then
                    drl("C11NoGr") = drl.Item("C11Net")
                    drl("C11Base") = 0
                End If
                ' The second half computes C11IvaR as C12Mon * -1 without Coalesce, so a null can
                ' reach here; it is replaced by 0.
                If IsDBNull(drl.Item("C11IvaR")) Then
                    drl.Item("C11IvaR") = 0
                End If
            Next
            ' Commits the loop's edits so the rows read as unmodified rather than pending changes.
            Dt11.AcceptChanges()
        End If

    End Sub
    ''' <summary>
    ''' Summarises receivable balances per company, agency and client into Dt11: summed C11Sal and
    ''' C11SalD and a document count per group. Fields are not loaded; only Existe tells whether any
    ''' group was found.
    ''' </summary>
    Public Sub Lee_Resumen_Por_Cliente(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pClt As Integer)
        ' 
        ' *********************************************************************************************************************************************
        ' Lee Resumen de CxCobrar por Cliente
        ' *********************************************************************************************************************************************
        '   
        wQueNom = wQueNom.Trim.ToUpper
        '
        strOrden = "Order by C11Cia, C11Clt, C11Age"
        ' *******************************************************************************************************************************************
        ' Arma Filtro para dejar seleccionado solo registros deseados
        ' *******************************************************************************************************************************************
        '
        strFiltro = "Where C11Cia = " & pCia
        If pAge > 0 Then _
        strFiltro = strFiltro & " and C11Age = " & pAge
        If pClt > 0 Then _
        strFiltro = strFiltro & " and C11Clt = " & pClt
        '
        '  Que Ver 
        '   0: ver todo..., 
        '   1: Cuentas por Cobrar (Facturas), 
        '   2: Facturas pagadas antes de tiempo (saldo a favor), 
        '   3: Anticipos
        '
        If wQueVer = 1 Then _
            strFiltro = strFiltro & " and C11Trn < 300 and C11Sal > 0 "
        ' The split falls on C11Trn 300, so a document with C11Trn exactly 300 matches none of
        ' options 1 to 3 and appears only with option 0.
        If wQueVer = 2 Then _
            strFiltro = strFiltro & " and C11Trn < 300 and C11Sal < 0 "
        If wQueVer = 3 Then _
            strFiltro = strFiltro & " and C11Trn > 300 "
        ' Without a specific client, documents with zero balance are left out; with a client, all
        ' of them are counted.
        If pClt = 0 Then _
            strFiltro = strFiltro & " and C11Sal <> 0 "
        ' 
        If wQueNom.Length > 0 Then
            ' Matches the text anywhere in the name and switches the ordering to name first.
            strFiltro = strFiltro & " and C01Nam Like '%" + Replace(wQueNom, "'", "''") + "%' "
            strOrden = "Order by C01Nam, C11Age, C11Clt "
        End If

        ' C01Nam, I02Age and I02Nam appear in the Group by because they are selected; grouping by
        ' name cannot split a client, since the name follows from C11Cod.
        StrBalance = "Select C11Cia, C11Age, C11Clt, Trim(C01Nam) As C01Nam, Concat(Digits(I02Age), Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini, " + _
                                      "Sum(C11Sal) As C11SalBs, Sum(C11SalD) As C11SalUs, Count(*) As CanFac " + _
                                      "From " + tClt11a + "a " + _
                                      "Left join " + tClt01 + "n on C01Cod = C11Cod " + _
                                      "Left Join " + tInv02 + "v On I02Cia = a.C11Cia And I02Age = a.C11Age " + _
                                      strFiltro + _
                                      " Group by C11Cia, C11Age, C11Clt, C01Nam, I02Age, I02Nam " + strOrden

        ' Existe is cleared here because this method does not go through LeeReg.
        Existe = False
        Dt11 = Conex.LeerLibre(StrBalance)
        If Dt11.Rows.Count > 0 Then Existe = True
    End Sub
    ''' <summary>
    ''' Copies a result row into the fields. The stored columns are read without a guard, so a
    ''' missing column or a null in any of them throws to the caller. Derived and joined values are
    ''' read in Try groups: any failure in a group, whether from a missing column or a null that
    ''' cannot convert, resets the whole group to defaults.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        ' 20170021
        C11Ider = wr.Item("C11IDER")
        C11Seq = wr.Item("C11Seq")
        C11Clt = wr.Item("C11Clt")
        C11Cia = wr.Item("C11CIA")
        C11Cod = wr.Item("C11Cod")
        C11Age = wr.Item("C11AGE")
        C11Que = wr.Item("C11QUE")
        C11Fac = wr.Item("C11Fac")
        C11Qud = wr.Item("C11Qud")
        C11Bco = wr.Item("C11Bco")
        C11Cta = wr.Item("C11Cta")
        C11Chq = wr.Item("C11Chq")
        C11Caja = wr.Item("C11Caja")
        C11TiPap = wr.Item("C11TiPap")
        C11Rojo1 = wr.Item("C11ROJO1")
        C11Rojo2 = wr.Item("C11ROJO2")
        C11Trn = wr.Item("C11TRN")
        C11Trn1 = wr.Item("C11Trn1")
        C11Ped = wr.Item("C11Ped")
        C11Rlc = wr.Item("C11Rlc")
        C11Ven = wr.Item("C11Ven")
        C11Div = wr.Item("C11Div")
        C11FEmi = wr.Item("C11FEmi")
        C11FVcm = wr.Item("C11FVcm")
        C11Bru = wr.Item("C11BRU")
        C11Dct = wr.Item("C11DCT")
        C11Isr = wr.Item("C11Isr")
        C11Net = wr.Item("C11Net")
        C11Dic1 = wr.Item("C11Dic1")
        C11Dic2 = wr.Item("C11Dic2")
        C11Mov = wr.Item("C11Mov")
        C11Sal = wr.Item("C11Sal")
        C11Mny = wr.Item("C11Mny")
        C11Tasa = wr.Item("C11Tasa")
        C11BruD = wr.Item("C11BruD")
        C11DctD = wr.Item("C11DctD")
        C11IsrD = wr.Item("C11IsrD")
        C11NetD = wr.Item("C11NetD")
        C11Dic1D = wr.Item("C11Dic1D")
        C11MovD = wr.Item("C11MovD")
        C11AjuD = wr.Item("C11AjuD")
        C11SalD = wr.Item("C11SalD")
        C11IsrP = wr.Item("C11IsrP")
        C11UPag = wr.Item("C11UPag")
        C11MovR = wr.Item("C11MovR")
        C11Cpb = wr.Item("C11Cpb")
        C11Cpb1 = wr.Item("C11Cpb1")
        C11Cpb2 = wr.Item("C11Cpb2")
        C11Clan = wr.Item("C11Clan")
        C11FMod = wr.Item("C11FMod")
        C11Hora = wr.Item("C11Hora")
        ' Rows from a query without the derived key fall back to the bare document number
        ' converted to text.
        Try
            C11QFac = wr.Item("C11QFac")
        Catch
            C11QFac = wr.Item("C11Fac")
        End Try
        ' A row read without the derived columns, such as one lacking C11Base, leaves all five
        ' totals at 0.
        Try
            C11Dic = wr.Item("C11Dic")
            C11Base = wr.Item("C11Base")
            C11Tot = wr.Item("C11Tot")
            C11BaseD = wr.Item("C11BaseD")
            C11TotD = wr.Item("C11TotD")
        Catch
            C11Dic = 0
            C11Base = 0
            C11Tot = 0
            C11BaseD = 0
            C11TotD = 0
        End Try
        ' When no Clt11t row exists the left join returns nulls, the first assignment fails and
        ' all six texts become a single space.
        Try
            C11Tx1 = wr.Item("C11Tx1")
            C11Tx2 = wr.Item("C11Tx2")
            C11Tx3 = wr.Item("C11Tx3")
            C11Tx4 = wr.Item("C11Tx4")
            C11Tx5 = wr.Item("C11Tx5")
            C11Tx6 = wr.Item("C11Tx6")
        Catch
            C11Tx1 = " "
            C11Tx2 = " "
            C11Tx3 = " "
            C11Tx4 = " "
            C11Tx5 = " "
            C11Tx6 = " "
        End Try
        Try
            C01Nam = wr.Item("C01Nam")
        Catch
            C01Nam = " "
        End Try
        Try
            I02Nam = wr.Item("I02Nam")
            I02Ini = wr.Item("I02Ini")
        Catch
            I02Nam = " "
            I02Ini = " "
        End Try
        Try
            I05Nom = wr.Item("I05Nom")
        Catch
            I05Nom = " "
        End Try
    End Sub
    ''' <summary>
    ''' Writes the fields as a new row, then on success creates the supplementary-text record.
    ''' IOerror carries the result of the write.
    ''' </summary>
    Public Sub GrabaReg()
        ' 
        ' *********************************************************************************************************************************************
        ' Graba un registro
        ' *********************************************************************************************************************************************
        ' 
        Pon_Auditoria()
        strTabla = tClt11a
        ' Column order here must match the order in which strValores is built below, one value per
        ' column.
        strCampos = "(C11IDER, C11SEQ, C11CLT, " + _
                     "C11CIA, C11COD, C11AGE, C11QUE, C11FAC, " + _
                     "C11QUD, C11BCO, C11CTA, C11CHQ, " + _
                     "C11CAJA, C11TIPAP, C11ROJO1, C11ROJO2, " + _
                     "C11TRN, C11TRN1, C11PED, C11RLC, " + _
                     "C11VEN, C11DIV, C11FEMI, C11FVCM, " + _
                     "C11BRU, C11DCT, C11ISR, C11NET, C11Dic1, C11Dic2, C11Mov, C11SAL, " + _
                     "C11MNY, C11TASA, " + _
                     "C11BRUD, C11DCTD, C11ISRD, C11NETD, C11DIC1D, C11MOVD, C11AJUD, C11SALD, " + _
                     "C11ISRP, C11UPAG, C11MOVR, " + _
                     "C11CPB, C11CPB1, C11CPB2, " + _
                     "C11Clan, C11FMod, C11Hora)"

        strValores = "(" & C11Ider & "; "
        strValores = strValores & C11Seq & "; "
        strValores = strValores & C11Clt & "; "
        strValores = strValores & C11Cia & "; "
        strValores = strValores & C11Cod & "; "
        strValores = strValores & C11Age & "; "
        strValores = strValores & C11Que & "; "
        strValores = strValores & C11Fac & "; "
        strValores = strValores & C11Qud & "; "
        strValores = strValores & C11Bco & "; "
        strValores = strValores & C11Cta & "; "
        strValores = strValores & C11Chq & "; "
        ' Text values are quoted with embedded quotes doubled; numeric values go in unquoted in
        ' culture format.
        strValores = strValores & "'" & Replace(C11Caja, "'", "''") & "'; "
        strValores = strValores & "'" & Replace(C11TiPap, "'", "''") & "'; "
        strValores = strValores & C11Rojo1 & "; "
        strValores = strValores & C11Rojo2 & "; "
        strValores = strValores & C11Trn & "; "
        strValores = strValores & C11Trn1 & "; "
        strValores = strValores & C11Ped & "; "
        strValores = strValores & C11Rlc & "; "
        strValores = strValores & C11Ven & "; "
        strValores = strValores & C11Div & "; "
        strValores = strValores & "'" & Replace(C11FEmi, "'", "''") & "'; "
        strValores = strValores & "'" & Replace(C11FVcm, "'", "''") & "'; "
        strValores = strValores & C11Bru & "; "
        strValores = strValores & C11Dct & "; "
        strValores = strValores & C11Isr & "; "
        strValores = strValores & C11Net & "; "
        strValores = strValores & C11Dic1 & "; "
        strValores = strValores & C11Dic2 & "; "
        strValores = strValores & C11Mov & "; "
        strValores = strValores & C11Sal & "; "
        strValores = strValores & C11Mny & "; "
        strValores = strValores & C11Tasa & "; "
        strValores = strValores & C11BruD & "; "
        strValores = strValores & C11DctD & "; "
        strValores = strValores & C11IsrD & "; "
        strValores = strValores & C11NetD & "; "
        strValores = strValores & C11Dic1D & "; "
        strValores = strValores & C11MovD & "; "
        strValores = strValores & C11AjuD & "; "
        strValores = strValores & C11SalD & "; "
        strValores = strValores & C11IsrP & "; "
        strValores = strValores & "'" & Replace(C11UPag, "'", "''") & "'; "
        strValores = strValores & C11MovR & "; "
        strValores = strValores & C11Cpb & "; "
        strValores = strValores & C11Cpb1 & "; "
        strValores = strValores & C11Cpb2 & "; "
        strValores = strValores & "'" & Replace(C11Clan, "'", "''") & "'; "
        strValores = strValores & "'" & Replace(C11FMod, "'", "''") & "'; "
        strValores = strValores & "'" & Replace(C11Hora, "'", "''") & "')"
        '
        strValores = Separadores(strValores)
        '
        ' *******************************************************************************************************************************************
        ' Graba el registro
        ' *******************************************************************************************************************************************
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        ' The text record is created only when the write succeeded.
        If IOerror Then
        Else
            ' Actualiza texto suplementario ***********************************************************
            ww11t = New clClt11t
            ' Keyed by C11Ider only, so every C11Seq of one document shares these texts.
            ww11t.Crea_Clt11t(C11Ider, C11Tx1, C11Tx2, C11Tx3, C11Tx4, C11Tx5, C11Tx6)
        End If
    End Sub
    ''' <summary>
    ''' Runs the UPDATE statement that callers put in strTabla, with strValores and strFiltro passed
    ''' alongside (both empty in the callers here). IOerror is set from the result.
    ''' </summary>
    Public Sub Modificar()
        ' 
        ' *******************************************************************************************************************************************
        ' Modifica registro seleccionado en el Programa.
        ' *******************************************************************************************************************************************
        ' 
        IOerror = False
        '
        If strTabla.Length > 0 Then
            ' Order matters: commas become dots first so decimal commas survive, then ';' becomes
            ' the real separator. "Set C11Sal = 1234,5; C11Mov = 0" becomes "Set C11Sal = 1234.5,
            ' C11Mov = 0". Any literal comma in the statement also turns into a dot, which is why
            ' the statements here separate assignments with ';'.
            strTabla = Replace(strTabla, ",", ".")
            strTabla = Replace(strTabla, ";", ",")
        End If
        ' strValores must not be Nothing here; every caller in this class sets it to "" first.
        If strValores.Length > 0 Then
            strValores = Replace(strValores, ",", ".")
            strValores = Replace(strValores, ";", ",")
        End If
        '
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    ''' <summary>
    ''' Deletes one sequence or, with TodasLasCuotas, every sequence of a document, then removes its
    ''' texts on success.
    ''' </summary>
    Public Sub EliminaReg()
        ' 
        ' *******************************************************************************************************************************************
        ' Elimina Documento
        ' *******************************************************************************************************************************************
        ' 
        IOerror = False
        strTabla = tClt11a
        If C11Ider > 0 Then
            strFiltro = "C11IdeR = " & C11Ider
            If Not TodasLasCuotas Then strFiltro = strFiltro & " and C11Seq=" & C11Seq
        Else
            ' Without an id the document is located by company, client, agency, type and number;
            ' zeros are compared literally, not treated as wildcards.
            strFiltro = "C11CIA=" & C11Cia & " and C11Clt=" & C11Clt & " and C11AGE=" & C11Age & " and C11Que=" & C11Que & " and C11Fac=" & C11Fac
            If Not TodasLasCuotas Then strFiltro = strFiltro & " and C11Seq=" & C11Seq
        End If
        '
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        ' Texts are removed only after a successful delete, and only when an id is known, since
        ' clClt11t is keyed by it.
        If IOerror Then
        Else
            ' Elimina Comentarios *************************************
            If C11Ider > 0 Then
                ww11t = New clClt11t
                ww11t.EliminaReg(C11Ider)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates a document from a clClt14 record with no collections applied yet, so the balance
    ''' equals the net amount, and writes it through GrabaReg.
    ''' </summary>
    Public Sub Crea_Clt11_Desde_Clt14(ByRef pww14 As clClt14)
        ' ****************************************************************************************************
        ' Crea un Documento de CxC desde la factura emitida en el C.xC.
        ' ****************************************************************************************************
        '
        C11Ider = pww14.C14Ider
        C11Seq = pww14.C14Seq
        C11Clt = pww14.C14Clt
        C11Cia = pww14.C14Cia
        ' The client number fills both C11Clt and C11Cod.
        C11Cod = pww14.C14Clt
        C11Age = pww14.C14Age
        C11Que = pww14.C14Que
        C11Fac = pww14.C14Fac
        C11Qud = pww14.C14Qud
        C11Bco = pww14.C14Bco
        C11Cta = pww14.C14Cta
        C11Chq = pww14.C14Chq
        C11Caja = pww14.C14Caja
        C11TiPap = pww14.C14TiPap
        C11Rojo1 = pww14.C14Rojo1
        C11Rojo2 = pww14.C14Rojo2
        C11Trn = pww14.C14Trn
        C11Trn1 = pww14.C14Trn1
        C11Ped = pww14.C14Ped
        C11Rlc = pww14.C14Rlc
        C11Ven = pww14.C14Ven
        C11Div = pww14.C14Div
        C11FEmi = pww14.C14FEmi
        C11FVcm = pww14.C14FVcm
        C11Bru = pww14.C14Bru
        C11Dct = pww14.C14Dct
        C11Isr = pww14.C14Isr
        ' Net and balance are recomputed rather than copied: Bru 100, Dct -10 and Isr 14.4 give
        ' Net 104.4, and with Dic1, Dic2 and Mov at zero, Sal is also 104.4.
        C11Net = C11Bru + C11Dct + C11Isr
        C11Dic1 = 0
        C11Dic2 = 0
        C11Mov = 0
        C11Sal = C11Net + C11Dic1 + C11Dic2 + C11Mov
        C11Mny = pww14.C14Mny
        C11Tasa = pww14.C14Tasa
        C11BruD = pww14.C14BruD
        C11DctD = pww14.C14DctD
        C11IsrD = pww14.C14IsrD
        C11NetD = C11BruD + C11DctD + C11IsrD
        C11MovD = 0
        C11AjuD = 0
        C11SalD = C11NetD + C11MovD + C11AjuD
        C11IsrP = pww14.C14IsrP
        '
        C11UPag = C11FEmi
        C11MovR = 0
        C11Cpb = 0
        C11Cpb1 = 0
        C11Cpb2 = 0
        '
        C11Tx1 = pww14.C14Tx1
        C11Tx2 = pww14.C14Tx2
        C11Tx3 = pww14.C14Tx3
        C11Tx4 = pww14.C14Tx4
        C11Tx5 = pww14.C14Tx5
        C11Tx6 = pww14.C14Tx6
        '
        GrabaReg()
    End Sub
    ''' <summary>
    ''' Creates a primary document from a clInv33 record, folding its discounts into the gross
    ''' amount, writes it, and then sets I43St3 = 1 on the Inv43 row with the same id.
    ''' </summary>
    Public Sub Crea_Clt11_Desde_Inv33(ByRef pww33 As clInv33)
        ' ****************************************************************************************************
        ' Genera un Documento Primario de CxC (Factura o NCR)
        ' ****************************************************************************************************
        '
        C11Ider = pww33.I33IDER
        C11Seq = 0
        C11Clt = pww33.I33Clt
        C11Cia = pww33.I33Cia
        C11Cod = pww33.I33Clt
        C11Age = pww33.I33Age
        C11Que = pww33.I33Que
        ' The document number comes from I33Aut and the order number from I33Doc; C11Seq is fixed
        ' at 0.
        C11Fac = pww33.I33Aut
        C11Qud = 0
        C11Bco = 0
        C11Cta = 0
        C11Chq = 0
        C11Caja = " "
        C11TiPap = " "
        C11Rojo1 = 0
        C11Rojo2 = 0
        C11Trn = pww33.I33Trn
        '
        If FacDTMem.ww05a.I05TRN <> C11Trn Then _
            FacDTMem.ww05a.UbicarEnDtTodas(C11Trn)
        '
        C11Trn1 = FacDTMem.ww05a.I05Trn1
        C11Ped = pww33.I33Doc
        C11Rlc = 0
        C11Ven = pww33.I33Ven
        C11Div = pww33.I33Div
        C11FEmi = pww33.I33Feh
        ' 20170021
        C11FVcm = pww33.I33Vcm
        '
        C11Bru = pww33.I33Bru
        ' Discounts are folded into the gross amount and C11Dct is zeroed: I33Bru 200, Dc1 -20 and
        ' Dc2 -5 give Bru 175 and Dct 0, and with I33Imv 28, Net and Sal are 203.
        C11Dct = pww33.I33Dc1 + pww33.I33Dc2
        C11Bru = C11Bru + C11Dct
        C11Dct = 0
        C11Isr = pww33.I33Imv
        C11Net = C11Bru + C11Dct + C11Isr
        C11Dic1 = 0
        C11Dic2 = 0
        C11Mov = 0
        C11Sal = C11Net + C11Dic1 + C11Dic2 + C11Mov
        ' C11Mny is always 2 for documents created here.
        C11Mny = 2
        C11Tasa = pww33.I33Taz
        ' *****************************************************************************************************************************************
        ' '20201016 - Rutina actualizada para aplicar IVD al precio en Divisas
        ' *****************************************************************************************************************************************
        C11BruD = pww33.I33BruD
        ' The same folding applies to the foreign-currency amounts, so C11DctD is also stored as
        ' 0.
        C11DctD = pww33.I33Dc1D + pww33.I33Dc2D
        C11BruD = C11BruD + C11DctD
        C11DctD = 0
        C11IsrD = pww33.I33ImvD
        C11NetD = C11BruD + C11DctD + C11IsrD
        C11MovD = 0
        C11AjuD = 0
        C11SalD = C11NetD + C11MovD + C11AjuD
        C11IsrP = 0
        '
        C11UPag = C11FEmi
        C11MovR = 0
        C11Cpb = 0
        C11Cpb1 = 0
        C11Cpb2 = 0
        ' These three are overwritten by Pon_Auditoria inside GrabaReg, so the row stores the
        ' current user, date and time instead.
        C11Clan = pww33.I33ClaN
        C11FMod = pww33.I33FMod
        C11Hora = pww33.I33Hora
        '
        GrabaReg()
        ' This update runs whatever GrabaReg returned, and Modificar replaces IOerror, so the
        ' caller sees only the result of this update.
        strTabla = "Update " + tInv43 + "Set I43St3 = 1 Where I43IdeR = " & C11Ider
        strValores = ""
        strFiltro = ""
        Modificar()
    End Sub
    ''' <summary>
    ''' Recomputes the collection fields of one document sequence from the totals in Clt12. First
    ''' every collection field is reset and the balance is restored to the full net amount; then, if
    ''' any collections exist, their totals are applied.
    ''' </summary>
    Public Sub Actualiza_Clt11_Con_Cobranza(ByVal pIde As Integer, ByVal pSeq As Integer)
        ' ****************************************************************************************************
        ' Actualiza Clt11 con la Cobranza
        ' ****************************************************************************************************
        '
        ww12a = New ClClt12
        ' Fills C12Mon1, C12Mon2, C12Mon, C12Mon1D, C12MonD and CanReg for this id and sequence.
        ww12a.Buscar_Total_Cobrado(pIde, pSeq)
        strValores = ""
        strFiltro = ""
        ' The reset runs even when nothing was collected, so such a document ends at full balance
        ' with C11MovR 0. Net and balance are both built from Bru+Dct+Isr, not from the stored
        ' Net.
        strTabla = "Update " + tClt11a + "Set C11Dic1=0; C11Dic2=0; C11Mov=0; " + _
                                "C11Dic1D=0; C11MovD=0; C11AjuD=0; " + _
                                "C11Net=(C11Bru+C11Dct+C11Isr);  " + _
                                "C11NetD=(C11BruD+C11DctD+C11IsrD);" + _
                                "C11Sal=(C11Bru+C11Dct+C11Isr);" + _
                                "C11SalD=(C11BruD+C11DctD+C11IsrD); " + _
                                "C11Upag = C11Femi; C11MovR = 0 Where C11IdeR = " & pIde & " And C11Seq = " & pSeq
        '
        Modificar()
        '
        If ww12a.CanReg > 0 Then
            ' Balance is the net plus the collected totals: Net 500, Mon1 -10, Mon2 0 and Mon -490
            ' give Sal 0, and C11MovR records how many collection rows were found.
            strTabla = "Update " + tClt11a + " Set C11Dic1 = " & ww12a.C12Mon1 & "; C11Dic2 = " & ww12a.C12Mon2 & "; C11Mov = " & ww12a.C12Mon & "; " + _
                                    "C11Dic1D = " & ww12a.C12Mon1D & "; C11MovD = " & ww12a.C12MonD & "; C11AjuD = 0; " + _
                                    "C11Sal = (C11Net+" & ww12a.C12Mon1 & "+" & ww12a.C12Mon2 & "+" & ww12a.C12Mon & "); " + _
                                    "C11SalD = (C11NetD+" & ww12a.C12Mon1D & "+" & ww12a.C12MonD & "); " + _
                                    "C11Upag = C11Femi; C11MovR = " & ww12a.CanReg & " " + _
                                    "Where C11IdeR = " & pIde & " And C11Seq = " & pSeq
            Modificar()
            ' When the main-currency balance is zero but a foreign-currency residue remains, the
            ' residue moves to the adjustment. SalD 0.37 gives AjuD -0.37 and SalD 0, because the
            ' SET takes the value SalD had before the statement.
            strTabla = "Update " + tClt11a + " Set C11AjuD = (C11SalD * -1); C11SalD = 0 " + _
                                    "Where C11IdeR = " & pIde & " And C11Seq = " & pSeq & _
                                    " And C11Sal = 0 And C11Sald <> 0 "
            Modificar()
        End If
    End Sub
    ''' <summary>
    ''' Overwrites the stored amounts of one sequence with the values currently held in the fields,
    ''' so they must be loaded and corrected first, for example through LeeReg.
    ''' </summary>
    Public Sub Repara_Clt11(ByVal pIde As Integer, ByVal pSeq As Integer)
        ' ****************************************************************************************************
        ' R E P A R A   Actualiza Clt11 con la Cobranza
        ' ****************************************************************************************************
        '
        strValores = ""
        strFiltro = ""
        strTabla = "Update " + tClt11a + " Set C11Bru = " & C11Bru & "; C11Dct = " & C11Dct & "; C11Isr = " & C11Isr & "; " + _
                                             "C11Net = " & C11Net & "; C11Sal = " & C11Sal & "; " + _
                                             "C11BruD = " & C11BruD & "; C11DctD = " & C11DctD & "; C11IsrD = " & C11IsrD & "; " + _
                                             "C11NetD = " & C11NetD & "; C11SalD = " & C11SalD & " " + _
                                     "Where C11IdeR = " & pIde & " And C11Seq = " & pSeq
        Modificar()
    End Sub
    '
    Public Sub Pon_Auditoria()
        ' 
        C11Clan = SegLanmedex.Wp03a.P03aNombre.Trim
        If C11Clan.Length > 20 Then C11Clan = C11Clan.Substring(0, 20)
        ' The date comes from I00Hoy in FacDTMem; the time is the machine's clock in 24-hour form
        ' with dots, such as 14.05.09.
        C11FMod = FacDTMem.ww00a.I00Hoy
        C11Hora = Date.Now.ToString("HH.mm.ss")
        '
    End Sub


End Class
