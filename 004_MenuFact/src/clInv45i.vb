' Reads, inserts and deletes the line records of a shipment of goods between agencies. Each line
' is joined to its product data (I21Fab, I21Nam) and to the stock (I22Ex1) of the sending agency.
' The read methods build a filter, fill Dt45i or Dt46p and copy the first row into the public
' fields through CargarRegistro. Grabar_Dt walks Dt45i, loading each row into those same fields
' before GrabaReg inserts it, so every call overwrites what the previous one left there. Write and
' validation failures are reported through IOerror, HayError and TxtError instead of exceptions.
Imports SaguFact

Public Class clInv45i
    ''' <summary>
    ''' Pieces of the last query built, reused and overwritten by every method.
    ''' </summary>
    Public strTabla, strCampos, strValores, strFiltro, strOrden As String
    Public strLibre As String = ""
    ''' <summary>
    ''' Rows matched by the last Ubicar_En_Dt search.
    ''' </summary>
    Private wra() As DataRow
    ''' <summary>
    ''' Filled by Lee_Comun_i; Grabar_Dt and Ubicar_En_Dt work on its rows.
    ''' </summary>
    Public Dt45i As DataTable = Nothing
    ''' <summary>
    ''' Filled by Lee_Pedido with order lines renamed to the I45 columns.
    ''' </summary>
    Public Dt46p As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv45i - Envio de Mercancia "

    Public I45Cia As Integer = 0
    Public I45DocS As Integer = 0
    Public I45AgeS As Integer = 0
    Public I45AgeD As Integer = 0
    Public I45Tip As Integer = 0
    Public I45Cod As Integer = 0
    Public I45Prv As Integer = 0
    Public I45Can As Integer = 0
    Public I45DocD As Integer = 0
    Public I45Que1 As Integer = 0
    Public I45Aut1 As Integer = 0
    ' A los demas datos
    Public I21Fab As String = " "
    Public I21Nam As String = " "
    Public I22Ex1 As Decimal = 0
    ' Para el pedido
    Public I45Ci3 As Integer = 0
    Public I45Ag3 As Integer = 0
    Public I45Doc As Integer = 0

    ''' <summary>
    ''' The trailing space keeps the table name apart from the alias appended in the joins, such as
    ''' "p" or "f".
    ''' </summary>
    Private tInv02a As String = "INV02AGE "
    Private tInv21f As String = "INV21FAB "
    Private tInv22e As String = "INV22EXI "
    Private tInv45h As String = "Inv45h "
    Private tInv45i As String = "INV45i "
    Private tInv45p As String = "INV45Ped "
    Private tInv46p As String = "INV46Ped "

    ''' <summary>
    ''' When parCualMotor is 3, each table name is qualified with the P01LInvD prefix and a dot. The
    ''' company then defaults to the current one in FacDTMem.
    ''' </summary>
    Public Sub New()
        If parCualMotor = 3 Then
            tInv02a = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv02a
            tInv21f = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv45h = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45h
            tInv45i = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45i
            tInv45p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv45p
            tInv46p = SegSagu.Wp01a.P01LInvD.Trim & "." & tInv46p
        End If
        I45Cia = FacDTMem.ww01a.I01Cia
    End Sub
#Region " Para el Origen: Cuando solo se pasa la cia y la tip "
#Region " I45DocS "
    Public Sub Lee_Uno_i()
        strFiltro = "I45CIA = " & I45Cia & " and I45DOCS = " & I45DocS
        Lee_Comun_i()
    End Sub
    ''' <summary>
    ''' A zero key adds no condition, e.g. I45AgeS=2 with the other keys 0 gives "I45CIA = n and
    ''' I45AgeS = 2".
    ''' </summary>
    Public Sub Lee_Reg_i()
        strFiltro = "I45CIA = " & I45Cia
        If I45AgeS > 0 Then
            strFiltro += " and I45AgeS = " & I45AgeS
        End If
        If I45DocS > 0 Then
            strFiltro += " and I45DOCS = " & I45DocS
        End If
        If I45Tip > 0 Then
            strFiltro += " and I45Tip = " & I45Tip
        End If
        If I45Cod > 0 Then
            strFiltro += " and I45Cod = " & I45Cod
        End If
        If I45Prv > 0 Then
            strFiltro += " and I45Prv = " & I45Prv
        End If
        Lee_Comun_i()
    End Sub
#End Region
    Public Sub Lee_Comun_i()
        Existe = False
        ' Left joins keep a line even without a catalog row (I21Sor=0) or a stock row. Stock is
        ' taken for whatever agency I45AgeS holds when this runs.
        strTabla = tInv45i & "p" _
                & " Left Join " & tInv21f & "f on f.I21Cia = p.I45Cia And f.I21Tip = p.I45Tip And f.I21Cod = p.I45Cod And f.I21Prv = p.I45Prv And f.I21Sor=0" _
                & " Left Join " & tInv22e & "e on e.I22Cia = p.I45Cia And e.I22Tip = p.I45Tip And e.I22Cod = p.I45Cod And e.I22Prv = p.I45Prv And e.I22Age=" & I45AgeS
        strCampos = "p.*, Trim(f.I21Fab) as I21Fab, Trim(f.I21Nam) as I21Nam, I22Ex1 "
        strOrden = "Order By I45AgeD, I21Fab "
        Dt45i = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' Only the first row is loaded into the fields; the rest stay in Dt45i.
        If Dt45i.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt45i.Rows(0))
        End If
    End Sub
    Public Sub Lee_Pedido(pCiaSal As Integer, pAgeSal As Integer, pAgeDst As Integer, pDocDst As Integer)
        Existe = False
        ' Order lines are aliased to the I45 column names so that CargarRegistro can load them.
        ' I45DocS comes back as 0, the value Grabar_Dt treats as a line not yet saved.
        strLibre = "Select I46Ci3 as I45Cia, 0 as I45DocS, I46Age as I45AgeS, I46Ag3 as I45AgeD, I46Tip as I45Tip, I46Cod as I45Cod, I46Prv as I45Prv, I46CanP as I45Can, I46Doc as I45DocD, h.I45Que1, h.I45Aut1" _
                & ", Trim(f.I21Fab) as I21Fab, Trim(f.I21Nam) as I21Nam, I22Ex1" _
                & " From " & tInv45p & "h Left Join " & tInv46p & "p on p.I46Ci3 = h.I45Ci3 And p.I46Doc = h.I45Doc And p.I46Ag3 = h.I45Ag3" _
                & " Left Join " & tInv21f & "f on f.I21Cia = p.I46Ci3 And f.I21Tip = p.I46Tip And f.I21Cod = p.I46Cod And f.I21Prv = p.I46Prv And f.I21Sor=0" _
                & " Left Join " & tInv22e & "e on e.I22Cia = p.I46Ci3 And e.I22Tip = p.I46Tip And e.I22Cod = p.I46Cod And e.I22Prv = p.I46Prv And e.I22Age=" & pAgeSal
        ' The filter carries its own Where and Order By because LeerLibre receives the whole
        ' statement. Only lines with pending quantity above zero are returned.
        strFiltro = " Where I46Ci3 = " & pCiaSal & " And I46CanP > 0 And I46Age = " & pAgeSal & " And I46Ag3 = " & pAgeDst & " and I46DOC = " & pDocDst _
            & " Order By f.I21Fab "
        strLibre += strFiltro
        Dt46p = Conex.LeerLibre(strLibre)
        If Dt46p.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt46p.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' The I21 and I22 columns come from left joins and can be null or absent, so they fall back to
    ''' " " and 0.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        I45Cia = wr("I45Cia")
        I45DocS = wr("I45DocS")
        I45AgeS = wr("I45AgeS")
        I45AgeD = wr("I45AgeD")
        I45Tip = wr("I45Tip")
        I45Cod = wr("I45Cod")
        I45Prv = wr("I45Prv")
        I45Can = wr("I45Can")
        I45DocD = wr("I45DocD")
        I45Que1 = wr("I45Que1")
        I45Aut1 = wr("I45Aut1")
        Try
            I21Fab = wr("I21Fab")
            I21Nam = wr("I21Nam")
        Catch ex As Exception
            I21Fab = " "
            I21Nam = " "
        End Try
        Try
            I22Ex1 = wr("I22Ex1")
        Catch ex As Exception
            I22Ex1 = 0
        End Try
    End Sub
#End Region
#Region " Actualizade Grabada  todo en I45DocS "
    ''' <summary>
    ''' Rows that already have I45DocS are skipped; only lines with 0 take pDoc and are inserted.
    ''' GrabaReg overwrites IOerror on each call, so failures are gathered in huboIOerror. If any
    ''' one line fails, the whole call reports an error.
    ''' </summary>
    Public Sub Grabar_Dt(pDoc As Integer)
        If Dt45i.Rows.Count < 1 Then
            TxtError = "ClInv45i: La Tabla Dt45i esta vacia"
            HayError = True
            Exit Sub
        End If
        If pDoc < 1 Then
            TxtError = "ClInv45i: El Numero de Documento Asignado es CERO"
            HayError = True
            Exit Sub
        End If
        Dim huboIOerror As Boolean = False
        For Each wr As DataRow In Dt45i.Rows
            CargarRegistro(wr)
            If I45DocS = 0 Then
                I45DocS = pDoc
                GrabaReg()
                If IOerror Then huboIOerror = True
            End If
        Next
        IOerror = huboIOerror
        If IOerror Then
            TxtError = "ClInv45i: No pude grabar las Lineas del Pedido"
            HayError = True
        End If
    End Sub
    Public Sub GrabaReg()
        strTabla = tInv45i
        strCampos = "(I45CIA, I45DOCs, I45AGEs, I45AGEd, I45TIP, I45COD, I45PRV, I45CAN, I45DocD, I45Que1, I45Aut1) "
        ' Values are first separated with ";". Any decimal commas are turned into dots, and only
        ' then do the ";" separators become commas, so "(1; 5)" ends as "(1, 5)". Doing it in the
        ' other order would turn the separators into dots.
        strValores = "(" & I45Cia & "; " _
            & I45DocS & "; " _
            & I45AgeS & "; " _
            & I45AgeD & "; " _
            & I45Tip & "; " _
            & I45Cod & "; " _
            & I45Prv & "; " _
            & I45Can & "; " _
            & I45DocD & "; " _
            & I45Que1 & "; " _
            & I45Aut1 & ") "
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    ''' <summary>
    ''' With pDocD at 0, every line of the shipment document is deleted and pTip is ignored. A
    ''' positive pDocD narrows the delete to one destination document, and a positive pTip narrows
    ''' it further to one product.
    ''' </summary>
    Public Sub Elimina_Reg45i(pCia As Integer, pDocS As Integer, pDocD As Integer, pTip As Integer, pCod As Integer, pPrv As Integer)
        strTabla = tInv45i
        strFiltro = "I45CIA = " & pCia & " And I45DocS = " & pDocS
        If pDocD > 0 Then
            strFiltro += " And I45DocD = " & pDocD
            If pTip > 0 Then
                strFiltro += " And I45Tip = " & pTip & " And I45Cod = " & pCod & " And I45Prv = " & pPrv
            End If
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
#End Region
#Region " Ubicar en el Data Table "
    ''' <summary>
    ''' Searches the in-memory Dt45i with DataTable.Select, without a database read, and loads the
    ''' first match.
    ''' </summary>
    Public Sub Ubicar_En_Dt(pDoc As Integer, pTip As Integer, pCod As Integer, pPrv As Integer)
        Existe = False
        If Dt45i Is Nothing Then Exit Sub
        If Dt45i.Rows.Count < 1 Then Exit Sub
        strFiltro = "I45DocS = " & pDoc & " and I45Tip = " & pTip & " and I45Cod = " & pCod & " and I45Prv = " & pPrv
        wra = Dt45i.Select(strFiltro)
        If wra.Count < 1 Then Exit Sub
        Existe = True
        CargarRegistro(wra(0))
    End Sub
#End Region
End Class
