' Keeps the stock table INV22EXI in step with inventory documents: each row is keyed by I22CIA,
' I22TIP, I22COD, I22PRV and I22AGE and holds five quantity buckets, I22EX1, EX2, EX3, EX7 and
' EX9. Reads, inserts, updates and deletes all go through Conex, with SQL assembled in the public
' strTabla, strCampos, strValores and strFiltro fields, which the methods overwrite as they go.
' The document routines walk the lines of clInv42, clInv44 or clInv32 objects and move each line's
' quantity between buckets, either through Actualizar_Existencia or a direct UPDATE. Most of them
' then write a status flag on the line so that a later call skips it. Results come back in Existe,
' IOerror, HayError and TxtError, not as return values.
Imports SaguFact

Public Class clInv22

    ''' <summary>
    ''' Shared query pieces: each method sets the ones it needs, and Modificar sends whatever
    ''' strValores and strFiltro hold at that moment.
    ''' </summary>
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String

    Private ww31 As clInv31 = Nothing
    Private ww32 As clInv32 = Nothing

    ''' <summary>
    ''' ww41 and ww43 hold the caller's own objects, so changes made through them reach the caller,
    ''' such as the negated I44Can in Reversa_Uni_Venta; ww42 is always a fresh clInv42.
    ''' </summary>
    Private ww41 As clInv41 = Nothing
    Private ww42 As clInv42 = Nothing
    Private ww43 As clInv43 = Nothing

    Private wwDt As DataTable = Nothing
    Private wr1 As DataRow

    ''' <summary>
    ''' Column names of the two buckets Confirma_Mercancia_Recibida moves between: Acum1 receives
    ''' I32Can and Acum2 gives it up.
    ''' </summary>
    Private Acum1 As String
    Private Acum2 As String

    Private wSt1 As String = 0
    Private wst2 As String = 0

    ''' <summary>
    ''' Dt22 keeps every row LeeReg returned, while the I22 fields hold only the first one.
    ''' </summary>
    Public Dt22 As DataTable = Nothing
    ''' <summary>
    ''' These are the outputs callers check after each call, since the public routines return
    ''' nothing.
    ''' </summary>
    Public Existe As Boolean
    Public IOerror As Boolean
    Public HayError As Boolean

    ''' <summary>
    ''' When True, LeeReg keeps only rows with I22EX1 above zero, which also drops products with no
    ''' stock row, because a NULL comparison is never true in SQL.
    ''' </summary>
    Public SoloConExi As Boolean

    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv22 - Existencia "

    ''' <summary>
    ''' Image of one stock row: LeeReg and CargarRegistro fill it, GrabaReg inserts it, and
    ''' Actualizar_Existencia, ModificarExistencia and EliminaReg take their key from it.
    ''' </summary>
    Public I22Cia As Integer = 0
    Public I22Tip As Integer = 0
    Public I22Cod As Integer = 0
    Public I22Prv As Integer = 0
    Public I22Age As Integer = 0
    Public I22Fab As String = " " '--> En codigos se encuentra el Fabricante y la Parte Unica de venta
    Public I22Ex1 As Decimal = 0
    Public I22Ex2 As Decimal = 0
    Public I22Ex3 As Decimal = 0
    Public I22Ex7 As Decimal = 0
    Public I22Ex9 As Decimal = 0
    ''' <summary>
    ''' Date defaults are taken from FacDTMem.ww00a.I00Hoy when the object is built.
    ''' </summary>
    Public I22Dat1 As String = FacDTMem.ww00a.I00Hoy
    Public I22OrdC As Integer = 0
    Public I22OrdV As Integer = 0
    Public I22Min As Integer = 0
    Public I22Max As Integer = 0
    Public I22Dat2 As String = FacDTMem.ww00a.I00Hoy
    Public I22Ubi As String = "S/U"
    Public I22Ubi2 As String = " "
    Public I22Ubi3 As String = " "

    ''' <summary>
    ''' Sum of the five buckets as computed by LeeReg's query; it is not recomputed when the buckets
    ''' change in memory.
    ''' </summary>
    Public I22Ext As Decimal = 0

    Public I21Nam As String
    Public I21Fab As String

    Public I02Ini As String

    Public Unidades As Decimal
    ''' <summary>
    ''' Canti1, Canti2, Celda1 and Celda2 keep the amounts and column names used by the last
    ''' Actualizar_Existencia call.
    ''' </summary>
    Public Canti1 As Decimal = 0
    Public Canti2 As Decimal = 0
    Public I05Iex As String = ""
    Public I05Ixx As String = ""
    Public Celda1 As String = ""
    Public Celda2 As String = ""

    ''' <summary>
    ''' Table names end in a space so they can be joined straight to an alias or keyword, as in
    ''' tInv22e &amp; "a on" or tInv22e &amp; "Set".
    ''' </summary>
    Private tInv02a As String = "INV02AGE "
    Private tInv20p As String = "INV20PRD "
    Private tInv21f As String = "INV21FAB "
    Private tInv22e As String = "INV22EXI "
    Private tInv32m As String = "INV32MOV "
    Private tInv43h As String = "INV43HED "
    Private tInv44m As String = "INV44MOV "

    Sub New()
        ' With parCualMotor 3, each table name is prefixed with the trimmed P01LInvD value and a
        ' dot; any other value leaves the names unqualified.
        If Conex.parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv20p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv32m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv32m
            tInv43h = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv43h
            tInv44m = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv44m
        End If
    End Sub
    ''' <summary>
    ''' Reads from INV21FAB with left joins, so products with no stock row still come back, with
    ''' NULL in every I22 column.
    ''' </summary>
    Public Sub LeeReg()
        Existe = False

        strTabla = tInv21f & "b Left Join " & tInv22e & "a on I22Cia = I21Cia and I22Tip = I21Tip and I22Cod = I21Cod and I22Prv = I21Prv Left Join " & tInv02a & "c on I02Cia = I22Cia and I02Age = I22Age "
        ' The I22EXT sum is NULL when the stock row is missing; I02Ini joins the agency number, a
        ' dash and the first three characters of its name.
        strCampos = "a.*, (I22EX1+I22EX2+I22EX3+I22EX7+I22EX9) as I22EXT, Trim(I21Nam) as I21Nam, trim(I21Fab) as I21Fab, Concat(Digits(I02Age), Concat('-', SubStr(I02Nam, 1, 3))) as I02Ini "
        ' Only I22Cia is always applied; each other key narrows the filter only when it is above
        ' zero, so zero means all.
        strFiltro = "I21CIA = " & I22Cia

        If I22Age > 0 Then
            strFiltro = strFiltro & " And I21AGE = " & I22Age
        End If

        If I22Tip > 0 Then
            strFiltro = strFiltro & " And I21TIP = " & I22Tip
        End If

        If I22Cod > 0 Then
            strFiltro = strFiltro & " And I21COD = " & I22Cod
        End If

        If I22Prv > 0 Then
            strFiltro = strFiltro & " And I21PRV = " & I22Prv
        End If
        If SoloConExi Then
            strFiltro = strFiltro & " And I22EX1 > 0"
        End If

        strFiltro = strFiltro & " And I21Sor = 0 "

        strOrden = "Order by I21Cia, I21Tip, I21Cod, I21Prv, I22Age "

        Dt22 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Existe is set True here, but CargarRegistro turns it back to False when the first row
        ' has no stock record.
        If Dt22.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt22.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' Each Try covers rows that lack the joined columns or hold NULL there, falling back to a
    ''' blank or a zero.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        Try
            I21Nam = wr.Item("I21Nam")
            I21Fab = wr.Item("I21Fab")
        Catch ex As Exception
            I21Nam = " "
            I21Fab = " "
        End Try
        Try
            I22Ext = wr.Item("I22EXT")
        Catch ex As Exception
            I22Ext = 0
        End Try

        Try
            I02Ini = wr.Item("I02Ini")
        Catch ex As Exception
            I02Ini = " "
        End Try

        ' With no stock row, the I22 fields keep their previous values and only Existe changes.
        If IsDBNull(wr.Item("I22Cia")) Then
            Existe = False
        Else
            I22Cia = wr.Item("I22Cia")
            I22Tip = wr.Item("I22Tip")
            I22Cod = wr.Item("I22Cod")
            I22Prv = wr.Item("I22Prv")
            I22Age = wr.Item("I22Age")
            I22Fab = wr.Item("I22Fab")
            I22Ex1 = wr.Item("I22Ex1")
            I22Ex2 = wr.Item("I22Ex2")
            I22Ex3 = wr.Item("I22Ex3")
            I22Ex7 = wr.Item("I22Ex7")
            I22Ex9 = wr.Item("I22Ex9")
            I22Dat1 = wr.Item("I22Dat1")
            I22OrdC = wr.Item("I22Ordc")
            I22OrdV = wr.Item("I22Ordv")
            I22Min = wr.Item("I22Min")
            I22Max = wr.Item("I22Max")
            I22Dat2 = wr.Item("I22Dat2")
            I22Ubi = wr.Item("I22Ubi")
            I22Ubi2 = wr.Item("I22Ubi2")
            I22Ubi3 = wr.Item("I22Ubi3")
        End If
    End Sub

    Public Sub GrabaReg()
        I22Dat1 = FacDTMem.ww00a.I00Hoy
        I22Dat2 = FacDTMem.ww00a.I00Hoy

        strTabla = tInv22e
        strCampos = "(I22CIA, I22Tip, I22Cod, I22Prv, I22AGE, I22Fab, I22Ex1, I22Ex2, I22Ex3, I22Ex7, I22Ex9, I22Dat1, I22Ordc, I22Ordv, I22Min, I22Max, I22Dat2, I22Ubi, I22Ubi2, I22Ubi3)"
        ' Values are separated by "; " and text is quoted through Literal, following the same ";"
        ' convention that Modificar relies on.
        strValores = "(" & I22Cia & "; " & I22Tip & "; " & I22Cod & "; " & I22Prv & "; " & I22Age & "; '" & Literal(I22Fab) & "'; " & I22Ex1 & "; " & I22Ex2 & "; " & I22Ex3 & "; " & I22Ex7 & "; " & I22Ex9 & "; '" & Literal(I22Dat1) & "'; " & I22OrdC & "; " & I22OrdV & "; " & I22Min & "; " & I22Max & "; '" & Literal(I22Dat2) & "'; '" & Literal(I22Ubi) & "'; '" & Literal(I22Ubi2) & "'; '" & Literal(I22Ubi3) & "')"
        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    ''' <summary>
    ''' Doubles each single quote, so a'b is written as a''b inside the SQL literal; Nothing becomes
    ''' an empty string.
    ''' </summary>
    Private Shared Function Literal(ByVal valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Only I05Ixx values 1, 2, 3, 7 or 9 name a bucket; any other value, or an I41IdeR below 1,
    ''' leaves everything untouched.
    ''' </summary>
    Public Sub Mod_Exi_41(ByRef pw41 As clInv41)
        ww41 = pw41

        If ww41.I41IdeR < 1 Then Exit Sub
        Dim Ext As String = "I22EX"
        If ww41.I05Ixx = 1 Or ww41.I05Ixx = 2 Or ww41.I05Ixx = 3 Or ww41.I05Ixx = 7 Or ww41.I05Ixx = 9 Then
            Ext = Ext & ww41.I05Ixx.ToString
        Else
            Exit Sub
        End If

        ' A fresh clInv42 replaces the caller's ww42m, and the loop treats a NULL I22Cod in a
        ' returned line as a missing stock row.
        ww41.ww42m = New clInv42
        ww41.ww42m.I42IdeR = ww41.I41IdeR
        ww41.ww42m.Lee_Reg42_Con_22y29()

        If ww41.ww42m.Dt42m.Rows.Count < 1 Then Exit Sub

        For Each wr As DataRow In ww41.ww42m.Dt42m.Rows

            ww41.ww42m.CargarRegistro(wr)
            If Not ww41.ww42m.I42St1 = 1 Then
                If ww41.ww42m.I42Can <> 0 Then
                    ' A missing stock row is inserted with the whole quantity in I22EX1, whatever
                    ' bucket Ext names; an existing row gets it added to the Ext column. Example:
                    ' I05Ixx 3 and I42Can 5 give I22EX3 = (I22EX3 + 5).
                    If IsDBNull(wr.Item("I22Cod")) Then
                        I22Cia = ww41.ww42m.I42Cia
                        I22Tip = ww41.ww42m.I42Tip
                        I22Cod = ww41.ww42m.I42Cod
                        I22Prv = ww41.ww42m.I42Prv
                        I22Age = ww41.ww42m.I42Age
                        I22Fab = ww41.ww42m.I42Fab
                        I22Ex1 = ww41.ww42m.I42Can
                        I22Ex2 = 0
                        I22Ex3 = 0
                        I22Ex7 = 0
                        I22Ex9 = 0
                        GrabaReg()
                    Else
                        strTabla = tInv22e
                        strFiltro = "I22CIA = " & ww41.ww42m.I42Cia & " AND I22TIP = " & ww41.ww42m.I42Tip & " And I22COD = " & ww41.ww42m.I42Cod & " AND I22PRV = " & ww41.ww42m.I42Prv & " And I22AGE = " & ww41.ww42m.I42Age

                        strValores = Ext & " = (" & Ext & " + " & ww41.ww42m.I42Can & "); I22Dat1='" & FacDTMem.ww00a.I00Hoy & "' "
                        Modificar()
                    End If
                    ' Marking the line with I42St1 = 1 is what makes the check above skip it on a
                    ' later call.
                    ww41.ww42m.strValores = "I42St1 = 1 "
                    ww41.ww42m.strFiltro = "I42IdeR = " & ww41.ww42m.I42IdeR & " And I42IdeR1 = " & ww41.ww42m.I42IdeR1
                    ww41.ww42m.Modificar()
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Only the I42IdeR of pw42 is used. The buckets come from each line's own I05Iex and I05Ixx,
    ''' and zero costs are filled in before the line is closed.
    ''' </summary>
    Public Sub Mod_Exi_41_New(ByRef pw42 As clInv42, ByVal pRecibe As Boolean)
        Dim value As Integer = pw42.I42IdeR

        If value < 1 Then Exit Sub

        ww42 = New clInv42
        ww42.I42IdeR = value

        ww42.Lee_Reg42_Con_22y29()

        If ww42.Dt42m.Rows.Count < 1 Then Exit Sub

        For Each wr As DataRow In ww42.Dt42m.Rows
            ww42.CargarRegistro(wr)
            ' Closed lines and zero quantities are skipped, so they neither touch stock nor get
            ' rewritten.
            If ww42.I42St1 = 1 Then Continue For

            If ww42.I42Can = 0 Then Continue For

            If IsDBNull(wr.Item("I22Cod")) Then
                I22Cia = ww42.I42Cia
                I22Tip = ww42.I42Tip
                I22Cod = ww42.I42Cod
                I22Prv = ww42.I42Prv
                I22Age = ww42.I42Age
                I22Fab = ww42.I21Fab
                I22Ex1 = IIf(pRecibe, 0, ww42.I42Can)
                I22Ex2 = 0
                I22Ex3 = 0
                I22Ex7 = 0
                I22Ex9 = 0
                GrabaReg()
                ' Any other new row holds the quantity in I22EX1. A transfer's receiving line puts
                ' it in the Ixx bucket alone, from where the confirmation
                ' (Confirma_Mercancia_Recibida) moves it to Iex once.
                If pRecibe Then Actualizar_Existencia(ww42.I42Cia, ww42.I42Tip, ww42.I42Cod, ww42.I42Prv, ww42.I42Age, ww42.I42Can, 0, ww42.I05Ixx)
            Else
                ' Passing " " instead of the default "D" moves the quantity from Ixx into Iex,
                ' or adds it to Ixx when Iex is 0, which a transfer's receiving line passes.
                Actualizar_Existencia(ww42.I42Cia, ww42.I42Tip, ww42.I42Cod, ww42.I42Prv, ww42.I42Age, ww42.I42Can, IIf(pRecibe, 0, ww42.I05Iex), ww42.I05Ixx, " ")
            End If

            ' A zero cost is taken from I21Cop and the totals are redone; for example, I21Cop 2.50
            ' and I42Can 4 give I42Cot 10.00. The D columns are handled the same way from I21CopD.
            If ww42.I42Cos = 0 Then
                ww42.I42Cos = ww42.I21Cop
                ww42.I42Cot = ww42.I42Cos * ww42.I42Can
                ww42.I42Imt = ww42.I42Imp * ww42.I42Can
            End If

            If ww42.I42Cus = 0 Then
                ww42.I42Cus = ww42.I21CopD
                ww42.I42CotD = ww42.I42Cus * ww42.I42Can
                ww42.I42ImtD = ww42.I42ImpD * ww42.I42Can
            End If

            ' Writes St1 = 1 and St2 = 0 together with the quantities and costs, so the next call
            ' skips this line.
            ww42.strValores = "I42St1 = 1; I42St2 = 0; I42Can = " & ww42.I42Can & "; I42CanF = " & ww42.I42CanF & "; I42Cos = " & ww42.I42Cos & "; I42Imp = " & ww42.I42Imp & "; I42Cus = " & ww42.I42Cus & "; I42ImpD = " & ww42.I42ImpD & "; I42Cot = " & ww42.I42Cot & "; I42Imt = " & ww42.I42Imt & "; I42CotD = " & ww42.I42CotD & "; I42ImtD = " & ww42.I42ImtD
            ww42.strFiltro = "I42IdeR = " & ww42.I42IdeR & " And I42IdeR1 = " & ww42.I42IdeR1
            ww42.Modificar()
        Next

    End Sub

    ''' <summary>
    ''' Builds one UPDATE for the stock row keyed by the parameters. It adds pCan to one bucket and,
    ''' in a move, subtracts it from another. Validation failures set HayError and TxtError and skip
    ''' the write; a write failure shows only in IOerror.
    ''' </summary>
    Public Sub Actualizar_Existencia(ByVal pCia As Integer, ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer, ByVal pAge As Integer, ByVal pCan As Integer, ByVal pIex As Integer, ByVal pIxx As Integer, Optional ByVal wFun As String = "D")
        '--> wFun = "D" --> Afecta el Donde Disminuye(-) 
        '--> wFun = "M" --> Afecta el Donde Aumenta (+) 

        HayError = False
        TxtError = ""

        I22Cia = pCia
        I22Tip = pTip
        I22Cod = pCod
        I22Prv = pPrv
        I22Age = pAge
        Canti1 = pCan
        ' Canti2 is the negated quantity, so the SQL reads "+ -n".
        Canti2 = (Canti1 * -1)
        I05Iex = pIex.ToString
        I05Ixx = pIxx.ToString

        Celda1 = ""
        Celda2 = ""

        If pIxx = 0 Then
            TxtError = "clInv22: I05Ixx NO Puede ser Cero "
            HayError = True
            Exit Sub
        End If

        If pIxx = pIex Then
            TxtError = "clInv22: Iex y Ixx son iguales (Pueden ser Cero)"
            HayError = True
            Exit Sub
        End If

        ' With pIex 0 and with wFun "D", only the Ixx bucket gains pCan; any other wFun adds to
        ' Iex and subtracts from Ixx. Example: pCan 5, pIex 1, pIxx 2 and wFun "S" give I22EX1 =
        ' (I22EX1 + 5); I22EX2 = (I22EX2 + -5).
        If pIex = 0 Then
            Celda1 = "I22EX" & I05Ixx
            Celda2 = ""
        Else
            Celda1 = "I22EX" & I05Iex
            Celda2 = "I22EX" & I05Ixx
            '--> DISMINUYE
            If wFun = "D" Then
                Celda1 = Celda2
                Celda2 = ""
            End If
        End If

        ' When the stock row does not exist yet, the UPDATE matches nothing and no row is created,
        ' so callers that may meet new products insert first, as Mod_Exi_41_New does.
        strFiltro = "I22CIA=" & I22Cia & " AND I22TIP=" & I22Tip & " AND I22COD=" & I22Cod & " AND I22PRV=" & I22Prv & " AND I22AGE=" & I22Age

        strValores = ""
        If Celda1.Length > 0 Then
            strValores = strValores & Celda1 & " = (" & Celda1 & " + " & Canti1 & "); "
        End If
        If Celda2.Length > 0 Then
            strValores = strValores & Celda2 & " = (" & Celda2 & " + " & Canti2 & "); "
        End If

        strValores = strValores & " I22Dat1='" & FacDTMem.ww00a.I00Hoy & "'"
        Modificar()
    End Sub

    ''' <summary>
    ''' Applies a strValores built by the caller to the row keyed by the I22 fields and appends
    ''' today's I22Dat1; strValores must already hold at least one assignment, separated by ";".
    ''' </summary>
    Public Sub ModificarExistencia()
        strTabla = tInv22e
        strFiltro = "I22CIA=" & I22Cia & " AND I22TIP=" & I22Tip & " AND I22COD=" & I22Cod & " AND I22PRV=" & I22Prv & " AND I22AGE=" & I22Age
        strValores = strValores & "; I22Dat1='" & FacDTMem.ww00a.I00Hoy & "'"
        Modificar()
    End Sub

    Public Sub Modificar()
        strTabla = tInv22e
        IOerror = False

        ' Assignments are built with ";" between them so that decimal commas written by the
        ' current culture can first become dots. Only after that does ";" become the SQL
        ' comma. Callers must therefore separate assignments with ";". Text inside quotes is
        ' kept as typed.
        strValores = Separadores(strValores)

        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    Public Sub EliminaReg()
        IOerror = False

        strTabla = tInv22e
        strFiltro = "I22CIA=" & I22Cia & " AND I22TIP=" & I22Tip & " AND I22COD=" & I22Cod & " AND I22PRV=" & I22Prv
        ' With I22Age 0 the agency is left out of the filter, so the product's stock rows for
        ' every agency are deleted.
        If I22Age > 0 Then
            strFiltro = strFiltro & " AND I22AGE=" & I22Age
        End If

        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Moves each open line of a clInv43 document from its I05IXX bucket into I05IEX, or adds it to
    ''' I05IXX when I05IEX is 0. ww43.ww44.Dt44 is not loaded here; the caller must fill it.
    ''' </summary>
    Public Sub Separa_Uni_Venta(ByRef pww43 As clInv43)
        ww43 = pww43
        HayError = False
        TxtError = ""

        If ww43.I43St1 = 1 Then
            HayError = True
            TxtError = "ClInv22: El documento ya esta actualizado. Avise a SISTEMAS"
            Exit Sub
        End If
        If ww43.I43Doc = 0 Then
            HayError = True
            TxtError = "ClInv22: El Documento NO tiene numero. Avise a SISTEMAS"
            Exit Sub
        End If
        ' A zero I05IXX means the document moves no stock, so the routine exits without an error.
        If ww43.I05IXX = 0 Then Exit Sub

        If ww43.ww44.Dt44.Rows.Count < 1 Then
            HayError = True
            TxtError = "ClInv22: El Documento NO tiene PRODUCTOS Asociados. Avise a SISTEMAS"
            Exit Sub
        End If

        For Each wr As DataRow In ww43.ww44.Dt44.Rows

            ww43.ww44.CargarRegistro(wr)

            If ww43.ww44.I44St1 = 1 Then Continue For
            If ww43.ww44.I44St2 = 3 Then Continue For

            wSt1 = 0
            wst2 = 3
            ' Each call resets HayError, so after the loop it reflects only the last line
            ' processed.
            Inv44_Existencia_Uno("S")
        Next

        ' Every line of the document not yet at St1 = 1 gets St1 = 0 and St2 = 3, including
        ' the lines skipped above. St2 = 3 is what keeps a repeated call from moving the same line twice.
        wSt1 = 0
        wst2 = 3
        Inv44_Mod_Status_Todos(wSt1, wst2)

    End Sub

    ''' <summary>
    ''' Works on the single line currently loaded in ww43.ww44, with no guards. Negating I44Can runs
    ''' the same "S" move backwards: 4 becomes -4, so I05IEX loses 4 and I05IXX gains 4. The
    ''' caller's object keeps the negated value.
    ''' </summary>
    Public Sub Reversa_Uni_Venta(ByRef pww43 As clInv43)
        ww43 = pww43
        HayError = False
        TxtError = ""

        ww43.ww44.I44Can = ww43.ww44.I44Can * -1

        Inv44_Existencia_Uno("S")

        wSt1 = 0
        wst2 = 0
        ' Status 0/0 clears St2 = 3, so a later Separa_Uni_Venta moves the line again. The filter
        ' matches by document and product, so every line of that product in the document is reset.
        Inv44_Mod_Status_Uno(wSt1, wst2)

    End Sub

    ''' <summary>
    ''' Combines the header's bucket pair with the quantity of the line last loaded into ww44.
    ''' </summary>
    Public Sub Inv44_Existencia_Uno(pFun As String)
        Actualizar_Existencia(ww43.ww44.I44Cia, ww43.ww44.I44Tip, ww43.ww44.I44Cod, ww43.ww44.I44Prv, ww43.ww44.I44Age, ww43.ww44.I44Can, ww43.I05IEX, ww43.I05IXX, pFun)
    End Sub

    ''' <summary>
    ''' Touches only lines not yet at St1 = 1, chosen by the header's I43Cia, I43Age, I43Doc and
    ''' I43Clt.
    ''' </summary>
    Private Sub Inv44_Mod_Status_Todos(ByVal pSt1 As Integer, pSt2 As Integer)
        ww43.ww44.strFiltro = "I44Cia = " & ww43.I43Cia & " And I44Age = " & ww43.I43Age & " And I44Doc = " & ww43.I43Doc & " And I44Clt = " & ww43.I43Clt & " And I44St1 <> 1"
        ww43.ww44.strValores = "I44St1 = " & pSt1 & "; I44St2 = " & pSt2
        ww43.ww44.Modificar()
    End Sub

    Private Sub Inv44_Mod_Status_Uno(ByVal pSt1 As Integer, pSt2 As Integer)
        ww43.ww44.strFiltro = "I44Cia = " & ww43.ww44.I44Cia & " And I44Age = " & ww43.ww44.I44Age & " And I44Doc = " & ww43.ww44.I44Doc & " And I44Clt = " & ww43.ww44.I44Clt & " And I44TIP = " & ww43.ww44.I44Tip & " And I44COD = " & ww43.ww44.I44Cod & " And I44PRV = " & ww43.ww44.I44Prv
        ww43.ww44.strValores = "I44St1 = " & pSt1 & "; I44St2 = " & pSt2
        ww43.ww44.Modificar()
    End Sub

    ''' <summary>
    ''' Applies every line not yet at St1 = 1 with wFun "D", which only adds I44Can to the I05IXX
    ''' bucket when it writes. It then sets St1 = 1 on all of them, so a repeat call skips them.
    ''' </summary>
    Public Sub Venta_Definitiva(ByRef pww43 As clInv43)
        ww43 = pww43
        HayError = False
        TxtError = ""

        If ww43.I43St1 = 1 Then
            HayError = True
            TxtError = "ClInv22: El documento ya esta actualizado. Avise a SISTEMAS"
            Exit Sub
        End If

        If ww43.I43IDER = 0 Then
            HayError = True
            TxtError = "ClInv22: El Documento NO tiene IDE. Avise a SISTEMAS"
            Exit Sub
        End If

        If ww43.ww44.Dt44.Rows.Count < 1 Then
            HayError = True
            TxtError = "ClInv22: El Documento NO tiene PRODUCTOS Asociados. Avise a SISTEMAS"
            Exit Sub
        End If

        For Each wr As DataRow In ww43.ww44.Dt44.Rows

            ww43.ww44.CargarRegistro(wr)

            If ww43.ww44.I44St1 = 1 Then Continue For

            Inv44_Existencia_Uno("D")
        Next

        wSt1 = 1
        wst2 = 0
        Inv44_Mod_Status_Todos(wSt1, wst2)

    End Sub

    '-->    Cuando se confirma la Venta Temporal
    Public Sub Confirma_Mercancia_Recibida(ByVal p31Ide As Integer, p31Cia As Integer, p31Age As Integer, p31Que As Integer, p31Aut As Integer)

        ' HayError starts True with a not-found message, so every early exit below reports an
        ' error; only the final write sets it from IOerror.
        HayError = True
        TxtError = "ClInv22 - No Encontre Doc.: "
        If p31Ide > 0 Then
            TxtError = TxtError & p31Ide.ToString
        Else
            TxtError = TxtError & "Cia: " & p31Cia & ", Age: " & p31Age & ", Nro.: " & p31Que & "-" & p31Aut
        End If
        ww31 = New clInv31
        ww31.I31IDER = p31Ide
        ww31.I31Cia = p31Cia
        ww31.I31Age = p31Age
        ww31.I31Que = p31Que
        ww31.I31Aut = p31Aut

        ww31.LeeReg()

        If Not ww31.Existe Then Exit Sub
        ' The transaction table is loaded on first use, and the document's I31Trn then decides the
        ' two buckets, which must both be nonzero and differ.
        If FacDTMem.ww05a Is Nothing Then FacDTMem.CargarInv05(0)
        FacDTMem.ww05a.UbicarEnDtTodas(ww31.I31Trn)
        If Not FacDTMem.ww05a.Existe Then
            TxtError = FacDTMem.ww05a.TxtError
            Exit Sub
        End If

        If FacDTMem.ww05a.I05IEX = 0 Or FacDTMem.ww05a.I05IXX = 0 Or FacDTMem.ww05a.I05IEX = FacDTMem.ww05a.I05IXX Then
            TxtError = "ClInv22 - Transaccion: " & ww31.I31Trn.ToString & " NO Permite Transferencia entre celdas"
            Exit Sub
        End If

        ' Example: I05IEX 1 and I05IXX 7 move each line's I32Can out of I22EX7 into I22EX1.
        Acum1 = "I22EX" & FacDTMem.ww05a.I05IEX.ToString
        Acum2 = "I22EX" & FacDTMem.ww05a.I05IXX.ToString

        IOerror = False
        ' Engine 3 updates row by row through Update_UnaPorUna; the other path runs one UPDATE ...
        ' FROM joined to INV32MOV. Both take only lines with I32CLC = 0.
        If Conex.parCualMotor = 3 Then
            Update_UnaPorUna()
        Else
            strLibre = "Update " & tInv22e & "Set " & Acum1 & " = (" & Acum1 & "+a.I32Can), " & Acum2 & " = (" & Acum2 & "-a.I32Can) From " & tInv32m & "a Inner Join " & tInv22e & "b on b.I22Cia = a.I32Cia and
                                                   b.I22Tip = a.I32Tip and
                                                   b.I22Cod = a.I32Cod and
                                                   b.I22Prv = a.I32Prv and
                                                   b.I22Age = a.I32Age Where a.I32IdeR = " & ww31.I31IDER & " and a.I32CLC = 0"

            IOerror = Conex.UpdaDatos(strLibre, "", "")
        End If
        If IOerror Then
            TxtError = "ClInv22 - Error al actualizar existencia del Doc.: " & ww31.I31IDER.ToString
            Exit Sub
        End If

        ' Setting I32Clc = 1 keeps these lines out of any later confirmation of the same document.
        strLibre = "Update " & tInv32m & "Set I32Clc = 1 Where I32IdeR = " & ww31.I31IDER & " and I32CLC = 0"

        IOerror = Conex.UpdaDatos(strLibre, "", "")
        ' HayError follows IOerror, so a write failure also shows in HayError.
        HayError = IOerror

    End Sub

    ''' <summary>
    ''' IOerror holds only the result of the last line's update, and stays False when no line is
    ''' found.
    ''' </summary>
    Private Sub Update_UnaPorUna()
        ww32 = New clInv32
        ww32.I32IDER = ww31.I31IDER
        ww32.LeeReg()

        If Not ww32.Existe Then Exit Sub
        If ww32.Dt32m.Rows.Count < 1 Then Exit Sub

        For Each wr1 In ww32.Dt32m.Rows
            ww32.CargarRegistro(wr1)

            Update_UnaPorUna_Sigue()
        Next

    End Sub

    Private Sub Update_UnaPorUna_Sigue()
        ' Lines with I32Clc other than 0 are skipped; the key comes from the line itself, so each
        ' line updates its own stock row.
        If ww32.I32Clc = 0 Then
            strLibre = "Update " & tInv22e & "Set " & Acum1 & " = (" & Acum1 & "+" & ww32.I32Can & "), " & Acum2 & " = (" & Acum2 & "-" & ww32.I32Can & ") " & " Where " &
                        " I22Cia = " & ww32.I32Cia & " and I22Tip = " & ww32.I32Tip & " and I22Cod = " & ww32.I32Cod & " and I22Prv = " & ww32.I32Prv & " and I22Age = " & ww32.I32Age

            IOerror = Conex.UpdaDatos(strLibre, "", "")
        End If

    End Sub

End Class
