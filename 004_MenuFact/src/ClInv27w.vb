Imports SaguFact

Public Class ClInv27w

#Region "Declaraciones"
    ''' <summary>
    ''' Holds the rows read back from the work table in the Coloca* methods, one row per distinct
    ''' key found, used to fill in the description columns.
    ''' </summary>
    Dim DTw As DataTable
    ''' <summary>
    ''' Holds the grouped movement totals for one period at a time; each ArmaProductos method
    ''' overwrites it before it loops over the rows.
    ''' </summary>
    Dim Dt34 As DataTable

    ''' <summary>
    ''' Date bounds of the three periods with single quotes doubled, so they can sit inside quoted
    ''' SQL literals; Des is the inclusive start and Has the inclusive end.
    ''' </summary>
    Dim SavDes1 As String = ""
    Dim SavHas1 As String = ""
    Dim SavDes2 As String = ""
    Dim SavHas2 As String = ""
    Dim SavDes3 As String = ""
    Dim SavHas3 As String = ""

    ''' <summary>
    ''' Set by every insert, update and delete from the value Conex returns; ArmaProductos2 and
    ''' ArmaProductos3 read it right after an update to decide whether to insert instead.
    ''' </summary>
    Dim HayError As Boolean = False

    ''' <summary>
    ''' Shared command buffers: each helper fills StrTabla, StrCampos, StrFiltro and StrValores
    ''' before calling BtnInsertar, BtnModificar or BtnEliminar, which read them. A step that skips
    ''' one reuses whatever the previous step left there.
    ''' </summary>
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    Dim StrValores As String
    Dim StrLibre As String

    ''' <summary>
    ''' Current work-table row being built. I27Opera, I27Desde and I27Hasta form the run key that
    ''' every filter on the work table starts with.
    ''' </summary>
    Dim I27Opera As String
    Dim I27Desde As String
    Dim I27Hasta As String
    Dim I27Cia As Integer
    Dim I27Age As Integer
    Dim I27Tip As Integer
    ''' <summary>
    ''' Starts at 0, so rows inserted by the ArmaProductos methods carry commodity 0 until
    ''' ColocaLinea writes the line's I11Cmt value.
    ''' </summary>
    Dim I27Comm As Integer = 0
    Dim I27Lin As Integer
    Dim I27Cant1 As Integer = 0
    Dim I27Neto1 As Decimal = 0
    Dim I27Cant2 As Integer = 0
    Dim I27Neto2 As Decimal = 0
    Dim I27Cant3 As Integer = 0
    Dim I27Neto3 As Decimal = 0

    ''' <summary>
    ''' Names start as a single space, so inserted rows get a blank name until the Coloca* methods
    ''' update them.
    ''' </summary>
    Dim I27CiaNam As String = " "
    Dim I27AgeNam As String = " "
    Dim I27TipNam As String = " "
    Dim I27ComNam As String = " "
    Dim I27LinNam As String = " "

    ''' <summary>
    ''' Each table name ends in a space, so concatenations such as "From " &amp; tInv34m &amp; "Left
    ''' Join" still produce separated SQL words.
    ''' </summary>
    Dim tInv02a As String = "INV02Age "
    Dim tInv10t As String = "INV10TIP "
    Dim tInv20p As String = "INV20PRD "
    Dim tInv21f As String = "INV21FAB "
    Dim tInv27w As String = "INV27WRK "
    Dim tInv34m As String = "INV34MOV "

#End Region

#Region "Carga Tablas"
    ''' <summary>
    ''' Builds one report run in the work table: it deletes the caller's earlier run, loads
    ''' per-period quantity and net totals, drops all-zero rows, then fills in names. Every row of
    ''' the run is keyed by the operator name plus the first period's dates.
    ''' </summary>
    Public Sub Crea_Tabla_Inv27Wrk(pCiaNro As Integer, pCiaNam As String,
                pFechaDes1 As String, pFechaHas1 As String,
                pFechaDes2 As String, pFechaHas2 As String,
                pFechaDes3 As String, pFechaHas3 As String)

        ' When parCualMotor is 3, each table name gets the P01LInvD value and a dot as a prefix.
        ' Because the fields themselves are changed, a second call on the same instance adds the
        ' prefix again.
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv10t = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv10t
            tInv20p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv27w = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv27w
            tInv34m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv34m
        End If

        I27Cia = pCiaNro
        ' Doubling single quotes keeps a name such as O'Neil from ending the SQL literal it is
        ' placed in.
        I27CiaNam = Replace(pCiaNam.Trim, "'", "''")
        SavDes1 = Replace(pFechaDes1, "'", "''")
        SavHas1 = Replace(pFechaHas1, "'", "''")
        SavDes2 = Replace(pFechaDes2, "'", "''")
        SavHas2 = Replace(pFechaHas2, "'", "''")
        SavDes3 = Replace(pFechaDes3, "'", "''")
        SavHas3 = Replace(pFechaHas3, "'", "''")

        I27Opera = Replace(SegSagu.Wp03a.P03aNombre.Trim, "'", "''")

        ' An empty operator name is replaced by a single space so the run key never holds an empty
        ' string; BorraCeros repeats the same guard.
        If I27Opera = "" Then I27Opera = " "

        ' Only period 1's dates become the key, so rows built from periods 2 and 3 are stored
        ' under period 1's Desde and Hasta too.
        I27Desde = SavDes1
        I27Hasta = SavHas1

        ' Order matters. ArmaProductos1 inserts every period-1 group, and periods 2 and 3 then
        ' update those rows or add new ones. BorraCeros runs last so it sees all six figures.
        BorraData()
        ArmaProductos1()
        ArmaProductos2()
        ArmaProductos3()
        BorraCeros()

        ' ColocaLinea runs before ColocaCommoditie because it writes I27Comm, and ColocaCommoditie
        ' matches on that column.
        ColocaAgencia()
        ColocaTipo()
        ColocaLinea()
        ColocaCommoditie()

    End Sub
#End Region

#Region "Carga Tablas"
    Private Sub BorraData()
        StrTabla = tInv27w
        ' Removes every work row left by an earlier run with the same operator and period-1 dates,
        ' so reloading the same range does not duplicate rows.
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta & "'"
        Call BtnEliminar()
    End Sub
#End Region

#Region "Arma Tablas"
    ''' <summary>
    ''' Builds a single SQL statement in StrLibre: one CTE per period (TEjr1..TEjr3) summing
    ''' quantity and two net amounts by company, type, agency and line. It then left-joins each CTE
    ''' onto the movements. The method only builds the text and runs nothing.
    ''' </summary>
    Private Sub Arma_Total_1()
        StrLibre = "With "
        ' Net per movement is Bru+Dc1+Dc2. A movement with Bru 100, Dc1 -5 and Dc2 -2 contributes
        ' 93 to I34NetBs1; the D-suffixed columns feed I34NetUs1 the same way.
        StrLibre = StrLibre & "TEjr1 as (Select I34Cia, I34Tip, I34Age, I21Lin, Sum(I34Can) as I34Cant1, Sum(I34Bru+I34Dc1+I34Dc2) as I34NetBs1,"
        StrLibre = StrLibre & " Sum(I34BruD+I34Dc1D+I34Dc2D) as I34NetUs1 "
        StrLibre = StrLibre & "From " & tInv34m & "Left Join " & tInv21f
        ' Only fabric rows with I21Sor=0 are joined, and the Left Join keeps movements that have
        ' no such row, giving them a null I21Lin.
        StrLibre = StrLibre & "On I21Cia=I34Cia and I21Tip=I34Tip and I21Cod=I34Cod and I21Prv=I34Prv and I21Sor=0 "
        StrLibre = StrLibre & "Where I34Cia=" & I27Cia
        StrLibre = StrLibre & " and I34Feh>='" & SavDes1 & "' and I34Feh<='" & SavHas1 & "' Group By I34Cia, I34Tip, I34Age, I21Lin), "

        StrLibre = StrLibre & "TEjr2 as (Select I34Cia, I34Tip, I34Age, I21Lin, Sum(I34Can) as I34Cant2, Sum(I34Bru+I34Dc1+I34Dc2) as I34NetBs2,"
        StrLibre = StrLibre & " Sum(I34BruD+I34Dc1D+I34Dc2D) as I34NetUs2 "
        StrLibre = StrLibre & "From " & tInv34m & "Left Join " & tInv21f
        StrLibre = StrLibre & "On I21Cia=I34Cia and I21Tip=I34Tip and I21Cod=I34Cod and I21Prv=I34Prv and I21Sor=0 "
        StrLibre = StrLibre & "Where I34Cia=" & I27Cia
        StrLibre = StrLibre & " and I34Feh>='" & SavDes2 & "' and I34Feh<='" & SavHas2 & "' Group By I34Cia, I34Tip, I34Age, I21Lin), "

        StrLibre = StrLibre & "TEjr3 as (Select I34Cia, I34Tip, I34Age, I21Lin, Sum(I34Can) as I34Cant3, Sum(I34Bru+I34Dc1+I34Dc2) as I34NetBs3,"
        StrLibre = StrLibre & " Sum(I34BruD+I34Dc1D+I34Dc2D) as I34NetUs3 "
        StrLibre = StrLibre & "From " & tInv34m & "Left Join " & tInv21f
        StrLibre = StrLibre & "On I21Cia=I34Cia and I21Tip=I34Tip and I21Cod=I34Cod and I21Prv=I34Prv and I21Sor=0 "
        StrLibre = StrLibre & "Where I34Cia=" & I27Cia
        StrLibre = StrLibre & " and I34Feh>='" & SavDes3 & "' and I34Feh<='" & SavHas3 & "' Group By I34Cia, I34Tip, I34Age, I21Lin) "

        StrLibre = StrLibre & "Select b.I34Cia, b.I34Tip, b.I34Age, a.I21Lin, s1.I34NetBs1, s1.I34NetUs1, "
        StrLibre = StrLibre & "s2.I34NetBs2, s2.I34NetUs2, s3.I34NetBs3, s1.I34NetUs3, "
        StrLibre = StrLibre & "From " & tInv21f & "a"
        StrLibre = StrLibre & " Inner Join " & tInv34m & "b On b.I34Cia=a.I21Cia and b.I34Tip=a.I21Tip and b.I34Cod=a.I21Cod and b.I34Prv=a.I21Prv and a.I21Sor=0 "
        StrLibre = StrLibre & "Left Join TEjr1 s1 On b.I34Cia=s1.I34Cia and b.I34Tip=s1.I34Tip and b.I34Age=s1.I34Age and s1.I21Lin=a.I21Lin "
        StrLibre = StrLibre & "Left Join TEjr2 s2 On b.I34Cia=s2.I34Cia and b.I34Tip=s2.I34Tip and b.I34Age=s2.I34Age and s2.I21Lin=a.I21Lin "
        StrLibre = StrLibre & "Left Join TEjr3 s3 On b.I34Cia=s3.I34Cia and b.I34Tip=s3.I34Tip and b.I34Age=s3.I34Age and s3.I21Lin=a.I21Lin "
        StrLibre = StrLibre & "Where b.I34Cia=" & I27Cia
        ' The outer filter runs from the first period's start to the third period's end, so it
        ' covers all three periods only when they are given in ascending order.
        StrLibre = StrLibre & " and b.I34Feh>='" & SavDes1 & "' and b.I34Feh<='" & SavHas3 & "' "
        StrLibre = StrLibre & "Group By b.I34Cia, b.I34Tip, b.I34Age, a.I21Lin, s1.I34NetBs1, s1.I34NetUs1, "
        StrLibre = StrLibre & "s2.I34NetBs2, s2.I34NetUs2, s3.I34NetBs3, s3.I34NetUs3 "
        StrLibre = StrLibre & "Order By b.I34Cia, b.I34Tip, b.I34Age, a.I21Lin "

    End Sub

    ''' <summary>
    ''' Reads period 1's movements joined to their product and inserts one work row per company,
    ''' agency, type and line, with period 1's quantity and net.
    ''' </summary>
    Private Sub ArmaProductos1()
        StrTabla = "Inv34Mov, Inv20Prd"
        StrCampos = "I34Cia, I34Age, I34Tip, I20Lin, Sum(I34Can) as I34Cant1, Sum(I34Bru+I34Dc1+I34Dc2) as I34Neto1"
        StrFiltro = "I34CIA = " & I27Cia & " and I34Feh>='" & SavDes1 & "' and I34Feh<='" & SavHas1 & "'"
        ' This join condition makes the two-table FROM an inner join, so movements without a
        ' matching Inv20Prd product are left out of the totals.
        StrFiltro = StrFiltro & " and I20CIA=I34CIA AND I20TIP=I34TIP AND I20COD=I34COD"
        StrOrden = "Group By I34Cia, I34Age, I34Tip, I20Lin"

        ' Conex.LeerDatos receives the table list, columns, filter and the Group By clause as
        ' separate strings.
        Dt34 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        StrCampos = "(I27Opera, I27Desde, I27Hasta, I27Cia, I27Age, I27Tip, I27Comm, I27Lin, " &
            "I27Cant1, I27Neto1, I27Cant2, I27Neto2, I27Cant3, I27Neto3, " &
            "I27CiaNam, I27AgeNam, I27TipNam, I27ComNam, I27LinNam)"

        ' Each row is inserted unconditionally because BorraData has already cleared this run's
        ' key.
        For Each FilaT In Dt34.Rows
            I27Cia = FilaT("I34Cia")
            I27Age = FilaT("I34Age")
            I27Tip = FilaT("I34Tip")
            I27Lin = FilaT("I20Lin")
            I27Cant1 = FilaT("I34Cant1")
            I27Neto1 = FilaT("I34Neto1")
            I27Cant2 = 0
            I27Neto2 = 0
            I27Cant2 = 0
            I27Neto2 = 0
            Call BtnInsertar()
        Next
    End Sub

    ''' <summary>
    ''' Merges period 2 into the rows from period 1. Each group updates the row with the same
    ''' company, agency, type and line, or is inserted as a new row.
    ''' </summary>
    Private Sub ArmaProductos2()
        StrTabla = "Inv34Mov, Inv20Prd"
        StrCampos = "I34Cia, I34Age, I34Tip, I20Lin, Sum(I34Can) as I34Cant2, Sum(I34Bru+I34Dc1+I34Dc2) as I34Neto2"
        StrFiltro = "I34CIA = " & I27Cia & " and I34Feh>='" & SavDes2 & "' and I34Feh<='" & SavHas2 & "'"
        StrFiltro = StrFiltro & " and I20CIA=I34CIA AND I20TIP=I34TIP AND I20COD=I34COD"
        StrOrden = "Group By I34Cia, I34Age, I34Tip, I20Lin"

        Dt34 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        StrCampos = "(I27Opera, I27Desde, I27Hasta, I27Cia, I27Age, I27Tip, I27Comm, I27Lin, " &
            "I27Cant1, I27Neto1, I27Cant2, I27Neto2, I27Cant3, I27Neto3, " &
            "I27CiaNam, I27AgeNam, I27TipNam, I27ComNam, I27LinNam)"
        For Each FilaT In Dt34.Rows
            I27Cia = FilaT("I34Cia")
            I27Age = FilaT("I34Age")
            I27Tip = FilaT("I34Tip")
            I27Lin = FilaT("I20Lin")
            I27Cant2 = FilaT("I34Cant2")
            I27Neto2 = FilaT("I34Neto2")

            ' The key uses period 1's dates in I27Desde and I27Hasta, not period 2's, so it
            ' matches the rows ArmaProductos1 wrote.
            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Cia=" & I27Cia & " and I27Age=" & I27Age
            StrFiltro = StrFiltro & " and I27Tip=" & I27Tip & " and I27Lin=" & I27Lin
            ' Assignments are separated by ";" and passed through Separadores in BtnModificar
            ' before the update is sent.
            StrValores = "I27Cant2=" & I27Cant2 & "; I27Neto2=" & I27Neto2

            Call BtnModificar()

            ' When the update returns True, the group is inserted with the other periods' figures
            ' set to 0. For example, a line sold only in period 2 ends up as Cant1=0, Neto1=0,
            ' Cant2=n.
            If HayError Then
                I27Cant1 = 0
                I27Neto1 = 0
                I27Cant3 = 0
                I27Neto3 = 0
                Call BtnInsertar()
            End If

        Next
    End Sub

    ''' <summary>
    ''' Same merge as ArmaProductos2, for period 3's quantity and net.
    ''' </summary>
    Private Sub ArmaProductos3()
        StrTabla = "Inv34Mov, Inv20Prd"
        StrCampos = "I34Cia, I34Age, I34Tip, I20Lin, sum(I34Can) as I34Cant3, Sum(I34Bru+I34Dc1+I34Dc2) as I34Neto3"
        StrFiltro = "I34CIA = " & I27Cia & " and I34Feh>='" & SavDes3 & "' and I34Feh<='" & SavHas3 & "'"
        StrFiltro = StrFiltro & " and I20CIA=I34CIA AND I20TIP=I34TIP AND I20COD=I34COD"
        StrOrden = "Group By I34Cia, I34Age, I34Tip, I20Lin"

        Dt34 = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        StrCampos = "(I27Opera, I27Desde, I27Hasta, I27Cia, I27Age, I27Tip, I27Comm, I27Lin, " &
            "I27Cant1, I27Neto1, I27Cant2, I27Neto2, I27Cant3, I27Neto3, " &
            "I27CiaNam, I27AgeNam, I27TipNam, I27ComNam, I27LinNam)"
        For Each FilaT In Dt34.Rows
            I27Cia = FilaT("I34Cia")
            I27Age = FilaT("I34Age")
            I27Tip = FilaT("I34Tip")
            I27Lin = FilaT("I20Lin")
            I27Cant3 = FilaT("I34Cant3")
            I27Neto3 = FilaT("I34Neto3")

            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Cia=" & I27Cia & " and I27Age=" & I27Age
            StrFiltro = StrFiltro & " and I27Tip=" & I27Tip & " and I27Lin=" & I27Lin
            StrValores = "I27Cant3=" & I27Cant3 & "; I27Neto3=" & I27Neto3

            Call BtnModificar()

            ' Zeroes periods 1 and 2 before inserting, so a group sold only in period 3 does not
            ' carry figures left over from the previous row.
            If HayError Then
                I27Cant1 = 0
                I27Neto1 = 0
                I27Cant2 = 0
                I27Neto2 = 0
                Call BtnInsertar()
            End If


        Next
    End Sub

    ''' <summary>
    ''' Deletes this run's rows in which all three periods have zero quantity and zero net. A row
    ''' with Cant1=0, Neto1=0 but Cant2=4 is kept.
    ''' </summary>
    Private Sub BorraCeros()
        If I27Opera = "" Then I27Opera = " "
        StrTabla = tInv27w
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
        StrFiltro = StrFiltro & "' and I27Cant1=0 and I27Neto1=0 and I27Cant2=0 and I27Neto2=0 and I27Cant3=0 and I27Neto3=0"
        Call BtnEliminar()
    End Sub


    ''' <summary>
    ''' Fills in agency names. It reads each distinct company and agency in the run joined to
    ''' Inv02Age, then updates all work rows of that pair.
    ''' </summary>
    Private Sub ColocaAgencia()
        StrTabla = "INV27Wrk, Inv02Age"
        StrCampos = "I27Cia, I27Age, I02Nam"
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
        StrFiltro = StrFiltro & "' and I02Cia=I27Cia and I02Age=I27Age"

        ' Grouping on the name returns one row per agency, so each pair is updated once instead of
        ' once per work row.
        StrOrden = "Group By I27Cia, I27Age, I02Nam"

        DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        ' Work rows whose agency has no Inv02Age match get no row here and keep their blank name.
        For Each FilaT In DTw.Rows
            I27Cia = FilaT("I27Cia")
            I27Age = FilaT("I27Age")
            I27AgeNam = FilaT("I02Nam")

            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Cia=" & I27Cia & " and I27Age=" & I27Age
            StrValores = "I27AgeNam='" & Replace(I27AgeNam.Trim, "'", "''") & "'"

            Call BtnModificar()
        Next
    End Sub

    ''' <summary>
    ''' Fills in type names from Inv10Tip. Because it matches on the type code alone, every work row
    ''' with that type gets the same name, whatever its company.
    ''' </summary>
    Private Sub ColocaTipo()
        StrTabla = "INV27Wrk, Inv10Tip"
        StrCampos = "I27Tip, I10Nam"
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
        StrFiltro = StrFiltro & "' and I10Tip=I27Tip"
        StrOrden = "Group By I27Tip, I10Nam"

        DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        For Each FilaT In DTw.Rows
            I27Tip = FilaT("I27Tip")
            I27TipNam = FilaT("I10Nam")

            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Tip=" & I27Tip
            StrValores = "I27TipNam='" & Replace(I27TipNam.Trim, "'", "''") & "'"

            Call BtnModificar()
        Next
    End Sub

    ''' <summary>
    ''' Fills in the line name and sets I27Comm from the line's I11Cmt, for every work row with that
    ''' line code.
    ''' </summary>
    Private Sub ColocaLinea()
        StrTabla = "INV27Wrk, Inv11Lin"
        StrCampos = "I27Lin, I11Nam, I11Cmt"
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
        StrFiltro = StrFiltro & "' and I11Lin=I27Lin"
        StrOrden = "Group By I27Lin, I11Nam, I11Cmt"

        DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        For Each FilaT In DTw.Rows
            I27Lin = FilaT("I27Lin")
            I27LinNam = FilaT("I11Nam")
            ' This value replaces the 0 written at insert time, and ColocaCommoditie then uses it
            ' as part of its match.
            I27Comm = FilaT("I11Cmt")

            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Lin=" & I27Lin
            StrValores = "I27LinNam='" & Replace(I27LinNam.Trim, "'", "''") & "'; I27Comm=" & I27Comm

            Call BtnModificar()
        Next
    End Sub

    ''' <summary>
    ''' Fills in the commodity name from Inv10TyC by type and commodity. It depends on ColocaLinea
    ''' having already set I27Comm.
    ''' </summary>
    Private Sub ColocaCommoditie()
        StrTabla = "INV27Wrk, Inv10TyC"
        StrCampos = "I27Tip, I27Comm, I10CNam"
        StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
        StrFiltro = StrFiltro & "' and I10CTip=I27Tip and I10Comm=I27Comm"
        StrOrden = "Group By I27Tip, I27Comm, I10CNam"

        DTw = Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)

        StrTabla = tInv27w
        For Each FilaT In DTw.Rows

            I27Tip = FilaT("I27Tip")
            I27Comm = FilaT("I27Comm")
            I27ComNam = FilaT("I10CNam")

            StrFiltro = "I27Opera='" & I27Opera & "' and I27Desde='" & I27Desde & "' and I27Hasta='" & I27Hasta
            StrFiltro = StrFiltro & "' and I27Tip=" & I27Tip & " and I27Comm=" & I27Comm
            StrValores = "I27comNam='" & Replace(I27ComNam.Trim, "'", "''") & "'"

            Call BtnModificar()
        Next
    End Sub



#End Region

#Region "Grabacion/Actualizacion Tabla Inv27Wrk"
    ''' <summary>
    ''' Inserts one work row from the I27 fields, in the column order set in StrCampos. Text values
    ''' are quoted and numbers are written bare.
    ''' </summary>
    Private Sub BtnInsertar()

        ' Values are separated with ";" here and converted by Separadores before the write.
        StrValores = "('" & I27Opera & "'; '" & I27Desde & "'; '" & I27Hasta & "'; "
        StrValores = StrValores & I27Cia & "; " & I27Age & "; " & I27Tip & "; " & I27Comm & "; " & I27Lin & "; "
        StrValores = StrValores & I27Cant1 & "; " & I27Neto1 & "; " & I27Cant2 & "; " & I27Neto2 & "; "
        StrValores = StrValores & I27Cant3 & "; " & I27Neto3 & "; '"
        StrValores = StrValores & I27CiaNam & "'; '" & I27AgeNam & "'; '" & I27TipNam & "'; '"
        StrValores = StrValores & I27ComNam & "'; '" & I27LinNam & "')"

        StrValores = Separadores(StrValores)

        ' The return value of WritDatos is kept in HayError; ArmaProductos1 ignores it, and
        ' ArmaProductos2 and ArmaProductos3 only read it after their updates.
        HayError = Conex.WritDatos(StrTabla, StrCampos, StrValores)

    End Sub

    ''' <summary>
    ''' Updates the rows matching StrFiltro with the assignments in StrValores, and keeps the result
    ''' in HayError for the caller to test.
    ''' </summary>
    Private Sub BtnModificar()
        StrValores = Separadores(StrValores)
        HayError = Conex.UpdaDatos(StrTabla, StrValores, StrFiltro)
    End Sub

    ''' <summary>
    ''' Deletes the rows in StrTabla that match StrFiltro, and keeps the result in HayError.
    ''' </summary>
    Private Sub BtnEliminar()
        HayError = Conex.DeltDatos(StrTabla, StrFiltro)
    End Sub
#End Region

End Class
