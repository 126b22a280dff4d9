' Reads, writes and repairs product cost layers kept in the Inv29Cap table. Each SQL statement is
' built as text in the shared fields strTabla, strCampos, strValores, strFiltro, strOrden or
' strLibre and handed to Conex. Readers fill Dt29c or Dt29g and copy the first row into the public
' column fields through CargarRegistro, while writers take their values from those same fields.
' Costo_Inv41 ties the parts together: it reads a document's movement lines, finds or creates a
' layer for each one, adds its quantity and writes the layer's cost back into the line.
' Repara_Capa deletes empty layers and merges duplicates, and Cal_Costo_Pro stores the
' stock-weighted average cost in Inv21Fab.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports LanmedexFact

Public Class clInv29

    ''' <summary>
    ''' Header passed to Costo_Inv41, kept here while its lines are costed and handed back through
    ''' the ByRef parameter.
    ''' </summary>
    Private ww41h As MenuFact.clInv41

    ''' <summary>
    ''' Statement parts shared by every read, write and delete. Each method leaves them set, so a
    ''' later call that builds its filter only when strFiltro is empty (LeeReg, EliminaReg,
    ''' Repara_Elim) reuses whatever the previous call left there.
    ''' </summary>
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public strLibre As String = ""
    ''' <summary>
    ''' Dt29c holds single-layer rows from LeeReg, Lee_Reg_29b, Lee_42m and Repara_Lee, and it is
    ''' what Ubicar_En_Dt searches in memory. Dt29g holds the grouped results of Lee_Reg_29g and
    ''' Lee_Reg_Capas.
    ''' </summary>
    Public Dt29c As DataTable
    Public Dt29g As DataTable
    ''' <summary>
    ''' Scratch rows: wra gets the matches of Ubicar_En_Dt. wrb is the loop row of Costo_Inv41 and
    ''' Repara_Loop, and the summary row of Cal_Costo_Pro.
    ''' </summary>
    Private wra() As DataRow
    Private wrb As DataRow
    ''' <summary>
    ''' Existe tells whether the last read found rows. IOerror receives the result of the last Conex
    ''' write, update or delete.
    ''' </summary>
    Public Existe As Boolean
    Public IOerror As Boolean
    Public HayError As Boolean
    ''' <summary>
    ''' Set by Repara_Loop whenever it merged something, so Repara_Capa runs another pass.
    ''' </summary>
    Public Repitelo As Boolean
    ''' <summary>
    ''' Message left by Cal_Costo_Pro. It stays empty when that method exits because no layer with
    ''' stock was found.
    ''' </summary>
    Public TxtError As String = ""
    Public PrgTitulo As String = " ClInv29 - Costo de Productos "
    ''' <summary>
    ''' Both flags add conditions to the read methods, and Con_Existencia also adds one to
    ''' EliminaReg.
    ''' </summary>
    Public Con_Existencia As Boolean    ' Presentar Solo Productos con Existencia
    Public Sin_Costo As Boolean         ' Presentar Solo Productos SIN Costo 

    '------------------- Tabla de Costo [Inv29Cap]
    '-------------------------------------------------------------------------------------------------------
    Public I29Cia As Integer = 0          ' Compania
    Public I29Tip As Integer = 0          ' Tipo Producto
    Public I29Cod As Integer = 0          ' Codigo Producto
    Public I29Prv As Integer = 0          ' Codigod del Proveedor de Costo
    Public I29Age As Integer = 0          ' Age del Identificador (Aut, Que, Age)
    Public I29Trn As String = 0          ' Trn del Identificador (Aut, Que, Age)
    Public I29Que As Integer = 0          ' Secuencial del Identificador (Aut, Que, Age)
    Public I29Aut As Integer = 0          ' Secuencial del Identificador (Aut, Que, Age)
    Public I29FInc As String = ""         ' Fecha de Ingreso
    Public I29Ex1 As Integer = 0          ' Existencia Inicial de Este Costo
    ''' <summary>
    ''' Cos and Cus, together with Age and Aut, tell apart layers of the same product and supplier.
    ''' Ubicar_En_Dt, Modifica_Reg29 and Repara_Loop all match on them.
    ''' </summary>
    Public I29Cos As Decimal = 0          ' Costo Bs del Producto
    Public I29Imp As Decimal = 0          ' Impuesto Bs del Costo del Producto
    Public I29Cus As Decimal = 0          ' Costo Us del Producto
    Public I29ImpD As Decimal = 0         ' Impuesto Us del Costo del Producto
    Public I29FVcm As String = ""         ' Fecha Ultimo Movimiento
    ''' <summary>
    ''' I29Ex2 is the stock still left in the layer. Modifica_Reg29 and Repara_Suma add to it,
    ''' Cal_Costo_Pro weights costs by it, and Repara_Capa deletes layers where it is 0.
    ''' </summary>
    Public I29Ex2 As Integer = 0          ' Existencia Actual 
    Public I29FUlm As String = ""         ' I29FUlm   Fecha Ultima Modificacion

    '------------------------------------------------------------------------------------------------------
    ' [Inv20Prd] Maestro de Productos
    Public I20Nam As String = ""          ' Nombre de Articulo

    '------------------------------------------------------------------------------------------------------
    '[Inv21Fab] Fabricas de Productos
    Public I21Cia As Integer = 0          ' Compania
    Public I21Tip As Integer = 0          ' Tipo de Producto
    Public I21Cod As Integer = 0          ' Codigo de Producto
    Public I21Prv As Integer = 0
    ''' <summary>
    ''' I21Fab and I21Nam double as search patterns for FiltroCodFab and FiltroNombre. A value left
    ''' from an earlier read therefore also filters the next Lee_Reg_29b or Lee_Reg_29g.
    ''' </summary>
    Public I21Fab As String = ""
    Public I21Nam As String = ""
    ''' <summary>
    ''' A non-zero I21Lin restricts Lee_Reg_29g to that line.
    ''' </summary>
    Public I21Lin As Integer = 0
    Public I21Cos As Decimal = 0
    Public I21Cus As Decimal = 0
    ''' <summary>
    ''' I21Cop and I21Copd receive the average costs computed by Cal_Costo_Pro.
    ''' </summary>
    Public I21Cop As Decimal = 0
    Public I21Copd As Decimal = 0


    ''' <summary>
    ''' Copy of the previous row in Repara_Loop. It is used to spot duplicates and, in Repara_Suma,
    ''' to find the row that keeps the merged stock.
    ''' </summary>
    Private DupAge As Integer = 0
    Private DupAut As Integer = 0
    Private DupEx2 As Integer = 0
    Private DupCus As Decimal = 0
    Private DupCos As Decimal = 0

    ''' <summary>
    ''' Table names end with a space so an alias or the next keyword can be appended directly, as in
    ''' tInv29c &amp; "a Left Join".
    ''' </summary>
    Public tInv05t As String = "Inv05Trn "
    Public tInv20p As String = "Inv20Prd "
    Public tInv21f As String = "Inv21Fab "
    Public tInv22e As String = "Inv22Exi "
    Public tInv29c As String = "Inv29Cap "
    Public tInv32m As String = "Inv32Mov "
    Public tInv34m As String = "Inv34Mov "
    Public tInv41h As String = "Inv41Hed "
    Public tInv42m As String = "Inv42Mov "

    Public Sub New()

        ' When parCualMotor is 3, each table name is qualified with the prefix from
        ' SegLanmedex.Wp01a.P01LInvD, giving prefix.Inv29Cap and so on.
        If parCualMotor = 3 Then

            tInv05t = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv05t
            tInv20p = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv20p
            tInv21f = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv21f
            tInv22e = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv22e
            tInv29c = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv29c
            tInv32m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv32m
            tInv34m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv34m
            tInv41h = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv41h
            tInv42m = SegLanmedex.Wp01a.P01LInvD.Trim & "." & tInv42m

        End If

        ' An empty filter and order let the first LeeReg or EliminaReg build their own.
        strTabla = ""
        strFiltro = ""
        strOrden = ""

    End Sub

    '----------------------------------------------------------------------------------------------
    Public Sub LeeReg()

        Dim wr As DataRow
        Existe = False

        ' The left join keeps layers that have no Inv20Prd row. Their I20Nam comes back null, and
        ' CargarRegistro then sets a blank.
        strTabla = tInv29c & "a Left Join " & tInv20p & "p on I20Cia=I29Cia And I20Tip=I29Tip And I20Cod=I29Cod "
        strCampos = "a.*,  Trim(I20Nam) as I20Nam "

        ' A filter already set by the caller or left by an earlier call is used unchanged.
        ' Otherwise zero keys and zero costs are left out, so only I29Cia is always present.
        ' Example: Cia 1, Tip 2, Cod 0 gives I29CIA = 1 And I29TIP=2, which selects all layers of
        ' type 2.
        If strFiltro.Length < 1 Then

            strFiltro = "I29CIA = " & I29Cia
            If I29Tip > 0 Then strFiltro += " And I29TIP=" & I29Tip
            If I29Cod > 0 Then strFiltro += " And I29COD=" & I29Cod
            If I29Prv > 0 Then strFiltro += " And I29PRV=" & I29Prv
            If I29Age > 0 Then strFiltro += " And I29AGE=" & I29Age
            If I29Cos <> 0 Then strFiltro += " And I29Cos=" & I29Cos
            If I29Cus <> 0 Then strFiltro += " And I29Cus=" & I29Cus
            If Con_Existencia = True Then strFiltro += " And I29Ex2 > 0 "
            If Sin_Costo = True Then strFiltro += " And (I29Cos = 0 or I29Cus = 0) "

        End If

        ' Costs are concatenated as text, so the filter is passed through Cambia_Coma_Por_Punto
        ' before it reaches the query.
        SegLanmedex.Cambia_Coma_Por_Punto(strFiltro)

        If strOrden.Length < 1 Then strOrden = "Order by I29Cia, I29Tip, I29Cod, I29Prv, I29Age, I29Ex2 "

        ' Only the first row is copied to the fields; the rest stay in Dt29c.
        Dt29c = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt29c.Rows.Count > 0 Then
            Existe = True
            wr = Dt29c.Rows(0)
            CargarRegistro(wr)
        End If

    End Sub


    '----------------------------------------------------------------------------------------------
    Public Sub Lee_Reg_29b()

        Dim wr As DataRow
        Existe = False

        ' A zero company falls back to FacDTMem.ww01a.I01Cia. The keys are then mirrored into the
        ' I21 fields that describe the joined Inv21Fab row.
        If I29Cia = 0 Then I29Cia = FacDTMem.ww01a.I01Cia
        I21Cia = I29Cia
        I21Tip = I29Tip
        I21Cod = I29Cod
        I21Prv = I29Prv

        ' Only the Inv21Fab row with I21Sor = 0 is joined.
        strTabla = tInv29c & "a Left Join " & tInv21f & "b on I21Cia=I29Cia And I21Tip=I29Tip And I21Cod=I29Cod And I21Prv=I29Prv And I21Sor=0 "
        strCampos = "a.*, I21Cia, I21Tip, I21Cod, I21Prv, I21Fab, Trim(I21Nam) as I21Nam, I21Sor, I21Cos, I21Cus, I21Cop, I21CopD "

        strFiltro = "I29CIA=" & I29Cia
        If I29Tip > 0 Then strFiltro += " And I29Tip=" & I29Tip
        If I29Cod > 0 Then strFiltro += " And I29Cod=" & I29Cod
        If I29Prv > 0 Then strFiltro += " And I29Prv=" & I29Prv
        If I29Age > 0 Then strFiltro += " And I29Age=" & I29Age & " "


        ' Con_Existencia goes into the join condition, not the filter. A layer with zero stock
        ' still comes out of the left join but with null I21 columns, and the I21Sor = 0 filter
        ' then drops it, just as it drops any layer with no Inv21Fab row.
        If Con_Existencia = True Then strTabla += " And I29Ex2 <> 0 "
        If Sin_Costo = True Then strFiltro += " And (I29Cos = 0 or I29Cus = 0) "

        strFiltro += " And I21Sor = 0"

        ' Code and name patterns are appended last; see FiltroCodFab for the matching rules.
        FiltroCodFab()
        FiltroNombre()

        ' With one product named, layers come by dollar cost and then bolivar cost, highest first,
        ' followed by Age, Que and Aut. For a wider search, products are grouped by I21Fab first.
        If I29Tip > 0 And I29Cod > 0 Then
            strOrden = "Order By I29Cia, I29Tip, I29Cod, I29Prv, I29Cus DESC, I29Cos DESC, I29Age, I29Que, I29Aut "
        Else
            strOrden = "Order By I29Cia, I29Tip, I21Fab, I29Cod, I29Prv, I29Cus DESC, I29Cos DESC, I29Age"
        End If

        Dt29c = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt29c.Rows.Count > 0 Then
            Existe = True
            wr = Dt29c.Rows(0)
            CargarRegistro(wr)
        Else
            ' When no layer is found, the Inv21Fab data is still loaded, but Existe stays False.
            Lee_Reg_21f()
        End If

    End Sub

    '----------------------------------------------------------------------------------------------
    Public Sub Lee_Reg_21f()

        Dim Dt As DataTable
        Existe = False

        If I29Cia = 0 Then I29Cia = FacDTMem.ww01a.I01Cia
        I21Cia = I29Cia
        I21Tip = I29Tip
        I21Cod = I29Cod
        I21Prv = I29Prv

        ' Without a product code nothing is read, and the I21 fields keep their old values.
        If I21Cod = 0 Then Exit Sub

        strTabla = tInv21f
        strCampos = "* "
        strFiltro = "I21CIA = " & I21Cia
        If I21Tip > 0 Then strFiltro += " And I21Tip=" & I21Tip
        If I21Cod > 0 Then strFiltro += " And I21Cod=" & I21Cod
        If I21Prv > 0 Then strFiltro += " And I21Prv=" & I21Prv

        strFiltro += " And I21Sor = 0 "

        strOrden = "Order By I21Cia, I21Tip, I21Cod, I21Prv "

        Dt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        ' Only the first matching row is used. Existe is left False even when a row is found, so
        ' callers see this as a miss.
        If Dt.Rows.Count > 0 Then

            I21Nam = Dt.Rows(0).Item("I21Nam")
            I21Fab = Dt.Rows(0).Item("I21Fab")
            I21Cos = Dt.Rows(0).Item("I21Cos")
            I21Cus = Dt.Rows(0).Item("I21Cus")
            I21Cop = Dt.Rows(0).Item("I21Cop")
            I21Copd = Dt.Rows(0).Item("I21CopD")

        End If

    End Sub


    '----------------------------------------------------------------------------------------------
    Public Sub Lee_Reg_29g()

        Existe = False

        If I29Cia = 0 Then I29Cia = FacDTMem.ww01a.I01Cia

        ' Built as one free statement in strLibre because it needs two common table expressions.
        strLibre = "With "

        ' Capas sums opening and remaining stock for each distinct cost pair, so a product with
        ' layers at two cost pairs gives two result rows.
        strLibre += "Capas as(Select I29Cia, I29Tip, I29Cod, I29Prv, I29Cos, I29Cus, Sum(I29Ex1) as I29Ex1, Sum(I29Ex2) as I29Ex2 From " & tInv29c & " Where I29Cia = " & I29Cia & " Group by I29Cia, I29Tip, I29Cod, I29Prv, I29Cos, I29Cus), "

        ' Exist totals five of the Inv22Exi stock columns per product and supplier. The inner join
        ' below keeps only products that have such a row.
        strLibre += "Exist as(Select I22Cia, I22Tip, I22Cod, I22Prv, Sum(I22EX1+I22EX2+I22EX3+I22EX7+I22EX9) as I22Ext " &
                                "From " & tInv22e & " " &
                                "Where I22Cia = " & I29Cia & " " &
                                "Group by I22Cia, I22Tip, I22Cod, I22Prv) "

        strLibre += "Select I21Cia, I21Tip, I21Cod, I21Prv, I21Fab, " &
                    "Trim(I21Nam) as I21Nam, I21Cos, I21Cus, I21Cop, I21CopD, " &
                    "I21Lin, Coalesce(I29Ex1, 0) as I29Ex1, Coalesce(I29Ex2, 0) as I29Ex2, " &
                    "Coalesce(I29Cos, 0) as I29Cos, Coalesce(I29Cus, 0) as I29Cus, I22Ext "

        ' Products without layers still appear through the left join, with zero stock and zero
        ' costs from Coalesce.
        strLibre += "From " & tInv21f & "b " &
                    "Inner Join Exist e on I22Cia=I21Cia And I22Tip=I21Tip And I22Cod=I21Cod And I22Prv=I21Prv " &
                    "Left  Join Capas a on I29Cia=I21Cia And I29Tip=I21Tip And I29Cod=I21Cod And I29Prv=I21Prv "

        ' This filter starts with Where because it is appended to strLibre directly, unlike the
        ' filters passed to LeerDatos.
        strFiltro = "Where I21CIA = " & I29Cia & " And I21Sor = 0 "
        If I29Tip > 0 Then strFiltro += " And I21Tip = " & I29Tip
        If I29Cod > 0 Then strFiltro += " And I21Cod = " & I29Cod
        If I29Prv > 0 Then strFiltro += " And I21Prv = " & I29Prv
        If I21Lin > 0 Then strFiltro += " And I21Lin = " & I21Lin

        ' These conditions test the raw columns, so products without layers (null I29Ex2) are left
        ' out. Sin_Costo likewise only matches products that have layers.
        If Con_Existencia = True Then strFiltro += " And I29Ex2 <> 0 "
        If Sin_Costo = True Then strFiltro += " And (I29Cos = 0 or I29Cus = 0) "

        ' Code and name patterns apply only when no single product is requested.
        If I29Cod = 0 Then
            FiltroCodFab()
            FiltroNombre()
        End If

        strLibre += strFiltro.Trim & " Group by I21Cia, I21Tip, I21Cod, I21Prv, I21Fab, I21Nam, I21Cos, I21Cus, I21Cop, I21CopD, I21Lin, I29Ex1, I29Ex2, I29Cos, I29Cus, I22Ext Order By I21Cia, I21Tip, I21Fab, I21Cod, I21Prv "

        ' Results stay in Dt29g; no row is copied to the fields.
        Dt29g = Conex.LeerLibre(strLibre)
        If Dt29g.Rows.Count > 0 Then
            Existe = True
        End If
    End Sub


    '----------------------------------------------------------------------------------------------
    Public Sub Lee_Reg_Capas()

        If I29Cia = 0 Then I29Cia = FacDTMem.ww01a.I01Cia

        strTabla = tInv29c & "a "
        strCampos = "I29Cia, I29Tip, I29Cod, I29Prv, I29Cos, I29Cus, Sum(I29Ex2) as I29Ex2 "
        ' All four keys are used as given, zeros included, so they must be set before the call.
        ' The Group By travels in strOrden ahead of the ordering, and rows come back with the
        ' highest dollar cost first.
        strFiltro = "I29CIA=" & I29Cia & " And I29Tip=" & I29Tip & " And I29Cod=" & I29Cod & " And I29Prv=" & I29Prv
        strOrden = " Group by I29Cia, I29Tip, I29Cod, I29Prv, I29Cos, I29Cus  Order By I29Cus Desc, I29Cos "
        Dt29g = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

    End Sub

    '----------------------------------------------------------------------------------------------
    Private Sub Lee_42m(ByVal pIde As Integer)

        Existe = False

        ' Returns one row per movement line of document pIde with I42St1 = 1, joined to the layer
        ' with the same product, supplier and Age. Lines without a layer keep null I29 columns, so
        ' Ubicar_En_Dt cannot match them.
        strTabla = tInv42m & "m Left Join " & tInv29c & "a on I29Cia = I42Cia And I29Tip = I42Tip And I29Cod = I42Cod And I29Prv = I42Prv And I29Age = I42Age "
        strCampos = "a.*, I42Ider, I42IdeR1 "
        strFiltro = "I42Ider = " & pIde & " And I42St1 = 1 "
        strOrden = "Order by I42IdeR1, I29Cia, I29Tip, I29Cod, I29Prv, I29Ex2 Desc "
        Dt29c = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If Dt29c.Rows.Count > 0 Then
            Existe = True
        End If

    End Sub

    '----------------------------------------------------------------------------------------------
    Public Sub CargarRegistro(ByRef wr As DataRow)

        ' Each Try block fails on its own. A missing column or a null in the first block stops it
        ' at that field, leaving the later I29 fields with their previous values.
        Try
            I29Cia = wr.Item("I29Cia")
            I29Tip = wr.Item("I29Tip")
            I29Cod = wr.Item("I29Cod")
            I29Prv = wr.Item("I29Prv")

            I29Age = wr.Item("I29Age")
            I29Trn = wr.Item("I29Trn")
            I29Que = wr.Item("I29Que")
            I29Aut = wr.Item("I29Aut")
            I29FInc = wr.Item("I29FInc")
            I29Ex1 = wr.Item("I29Ex1")
            I29Cos = wr.Item("I29Cos")
            I29Imp = wr.Item("I29Imp")
            I29Cus = wr.Item("I29Cus")
            I29ImpD = wr.Item("I29ImpD")
            I29FVcm = wr.Item("I29FVcm")
            I29Ex2 = wr.Item("I29Ex2")
            I29FUlm = wr.Item("I29FUlm")

        Catch ex As Exception

        End Try

        ' Rows without product or factory columns, or with nulls there, get blanks and zero costs
        ' instead.
        Try
            I20Nam = wr.Item("I20Nam")
        Catch
            I20Nam = " "
        End Try

        ' Keys that fail to load keep their previous values.
        Try
            I21Cia = wr.Item("I21Cia")
            I21Tip = wr.Item("I21Tip")
            I21Cod = wr.Item("I21Cod")
            I21Prv = wr.Item("I21Prv")

        Catch Ex As Exception

        End Try

        Try
            I21Nam = wr.Item("I21Nam")
            I21Fab = wr.Item("I21Fab")
        Catch
            I21Nam = " "
            I21Fab = " "
        End Try

        Try
            I21Cos = wr.Item("I21Cos")
            I21Cus = wr.Item("I21Cus")
            I21Cop = wr.Item("I21Cop")
            I21Copd = wr.Item("I21CopD")
        Catch
            I21Cos = 0
            I21Cus = 0
            I21Cop = 0
            I21Copd = 0
        End Try

    End Sub

    Private Sub FiltroCodFab()

        ' Patterns have their quotes doubled. A single character, or text without a leading or
        ' trailing asterisk, matches anywhere: AB gives '%AB%'. *AB matches the end ('%AB'), and
        ' AB* matches the start ('AB%').
        If I21Fab.Length < 1 Then Exit Sub

        Select Case I21Fab.Length

            Case Is = 1
                strFiltro += " And I21Fab Like '%" & Replace(I21Fab, "'", "''") & "%'"

            Case > 1

                ' The asterisk is removed from I21Fab itself, so the field keeps the shorter text
                ' after the call.
                If (I21Fab.Substring(0, 1)) = "*" Then
                    I21Fab = I21Fab.Remove(0, 1)
                    strFiltro += " And I21Fab Like '%" & Replace(I21Fab, "'", "''") & "'"

                ElseIf (I21Fab.Substring(I21Fab.Length - 1, 1)) = "*" Then
                    I21Fab = I21Fab.Remove(I21Fab.Length - 1, 1)
                    strFiltro += " And I21Fab Like '" & Replace(I21Fab, "'", "''") & "%'"

                Else
                    strFiltro += " And I21Fab Like '%" & Replace(I21Fab, "'", "''") & "%'"

                End If


        End Select

    End Sub

    Private Sub FiltroNombre()

        ' Same rules as FiltroCodFab, applied to the name.
        If I21Nam.Length < 1 Then Exit Sub

        Select Case I21Nam.Length

            Case Is = 1
                strFiltro += " And I21Nam Like '%" & Replace(I21Nam, "'", "''") & "%'"

            Case > 1

                If (I21Nam.Substring(0, 1)) = "*" Then
                    I21Nam = I21Nam.Remove(0, 1)
                    strFiltro += " And I21Nam Like '%" & Replace(I21Nam, "'", "''") & "'"

                ElseIf (I21Nam.Substring(I21Nam.Length - 1, 1)) = "*" Then
                    I21Nam = I21Nam.Remove(I21Nam.Length - 1, 1)
                    strFiltro += " And I21Nam Like '" & Replace(I21Nam, "'", "''") & "%'"

                Else
                    strFiltro += " And I21Nam Like '%" & Replace(I21Nam, "'", "''") & "%'"

                End If


        End Select

    End Sub

    '----------------------------------------------------------------------------------------------
    Public Sub Graba_Reg29()

        ' All three dates become today. This replaces any value the caller set, including the
        ' I41Feh dates from Costo_Inv41 and the dates of a row rebuilt in Repara_Loop.
        I29FInc = FacDTMem.ww00a.I00Hoy              ' Cambia Fecha Actual
        I29FVcm = FacDTMem.ww00a.I00Hoy              ' Cambia Fecha Actual
        I29FUlm = FacDTMem.ww00a.I00Hoy              ' Cambia Fecha Actual

        strTabla = tInv29c
        strCampos = "(I29CIA, I29Tip, I29Cod, I29Prv, I29AGE, I29Trn, I29QUE, I29AUT, I29FInc, I29Ex1, I29Cos, I29Imp, I29Cus, I29ImpD, I29FVcm, I29Ex2, I29FUlm) "
        ' Values are joined with semicolons, as in the other writes of this class, and Separadores
        ' is applied before the insert.
        strValores = "(" & I29Cia & "; " & I29Tip & "; " & I29Cod & "; " & I29Prv & "; " &
                                I29Age & "; " & I29Trn & "; " & I29Que & "; " & I29Aut & "; '" &
                                I29FInc & "'; " & I29Ex1 & "; " & I29Cos & "; " & I29Imp & "; " & I29Cus & "; " &
                                I29ImpD & "; '" & I29FVcm & "'; " & I29Ex2 & "; '" & I29FUlm & "')"

        strValores = Separadores(strValores)

        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)

    End Sub
    '----------------------------------------------------------------------------------------------
    Public Sub Modifica_Reg29(ByVal wCan As Decimal)

        IOerror = False         ' Comienza sin Error

        strTabla = tInv29c

        ' The filter names the layer by every identifying field plus its current stock, so the
        ' update only hits a row whose I29Ex2 still equals the loaded value.
        strFiltro = "I29CIA = " & I29Cia & " And I29TIP = " & I29Tip & " And I29COD = " & I29Cod &
                             " And I29PRV = " & I29Prv & " And I29AGE = " & I29Age & " And I29Cos = " & I29Cos &
                             " And I29Cus = " & I29Cus & " And I29AUT = " & I29Aut & " And I29EX2 = " & I29Ex2


        ' The quantity is added in the database: stock 10 with wCan 5 becomes 15, and a negative
        ' wCan lowers the stock.
        strValores = "I29Ex2 = (I29Ex2 + " & wCan & "); I29FUlm = '" & FacDTMem.ww00a.I00Hoy & "'"

        strValores = Separadores(strValores)

        Modifica()

    End Sub

    Public Sub Modifica()

        IOerror = False         ' Comienza sin Error

        ' Cal_Costo_Pro puts a whole Update statement in strTabla and empties the other two parts
        ' before calling this.
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)

    End Sub


    '-----------------------------------------------------------------------------------
    Public Sub EliminaReg()

        strTabla = tInv29c

        ' As in LeeReg, a filter already present is used unchanged. With every other key zero, the
        ' built filter is just I29CIA = company, which deletes all layers of that company.
        If strFiltro.Length < 1 Then

            strFiltro = "I29CIA = " & I29Cia
            If I29Tip > 0 Then strFiltro += " And I29TIP=" & I29Tip
            If I29Cod > 0 Then strFiltro += " And I29COD=" & I29Cod
            If I29Prv > 0 Then strFiltro += " And I29PRV=" & I29Prv
            If I29Age > 0 Then strFiltro += " And I29AGE=" & I29Age
            If I29Cos <> 0 Then strFiltro += " And I29Cos=" & I29Cos
            If I29Cus <> 0 Then strFiltro += " And I29Cus=" & I29Cus
            If Con_Existencia = True Then strFiltro += " And I29Ex2 > 0 "

        End If

        SegLanmedex.Cambia_Coma_Por_Punto(strFiltro)

        Elimina_Reg()

    End Sub
    '-----------------------------------------------------------------------------------
    Public Sub Elimina_Reg()

        IOerror = False

        ' Deletes every row that matches strFiltro.
        IOerror = Conex.DeltDatos(strTabla, strFiltro)

    End Sub

    '-----------------------------------------------------------------------------------
    Public Sub Ubicar_En_Dt(ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer, ByVal pCos As Decimal, ByVal pCus As Decimal)

        ' pTip = Tipo del Producto
        ' pCos = Costo del Producto
        ' pCus = Costo en Us$ del Producto

        Existe = False      ' Comienza sin Registro Encontrado

        ' Preguntar si la Tabla [Dt29c] con los Registros [Capas] Existe y Tiene Registros...
        If Dt29c Is Nothing Then Exit Sub
        ' Works only on rows already loaded into Dt29c by an earlier read, such as Lee_42m.
        If Dt29c.Rows.Count < 1 Then Exit Sub

        ' A cost of zero or less is left out, so any layer cost matches. This call also replaces
        ' strFiltro and strOrden.
        strFiltro = "I29Tip = " & pTip & " And I29Cod = " & pCod & " And I29Prv = " & pPrv

        If pCos > 0 Then strFiltro += " And I29Cos = " & pCos
        If pCus > 0 Then strFiltro += " And I29Cus = " & pCus

        SegLanmedex.Cambia_Coma_Por_Punto(strFiltro)

        ' Highest remaining stock comes first, so among several matches the fullest layer is
        ' loaded.
        strOrden = "I29Ex2 DESC"

        wra = Dt29c.Select(strFiltro, strOrden)
        If wra.Count < 1 Then Exit Sub

        Existe = True
        CargarRegistro(wra(0))

    End Sub
    '---------------------------------------------------------------------------------
    Public Sub Cal_Costo_Pro(ByVal pCia As Integer, ByVal pTip As Integer, ByVal pCod As Integer, ByVal pPrv As Integer)

        Dim dt As DataTable
        Dim wi1 As Integer = 0
        Dim wi2 As Integer = 0
        Dim wi3 As Decimal = 0
        Dim wi4 As Decimal = 0
        Dim wc1 As Decimal = 0
        Dim wc2 As Decimal = 0

        TxtError = ""
        HayError = False
        ' Computes, per product and supplier and over layers with stock only, the layer count,
        ' total stock and stock-weighted cost sums.
        strLibre = "Select I29Cia, I29Tip, I29Cod, I29Prv, " &
                   "Count(*) as I29CanReg, Sum(I29Ex2) as I29CanExi, " &
                   "Sum(I29Ex2 * I29Cos) as I29CosBs, " &
                   "Sum(I29Ex2 * I29Cus) as I29CosUs " &
                   "From " & tInv29c & "Where I29Cia = " & pCia &
                   " And I29Tip = " & pTip & " And I29Cod = " & pCod & " And I29Prv = " & pPrv &
                   " And I29Ex2<>0 " &
                   "Group by I29Cia, I29Tip, I29Cod, I29Prv "

        dt = Conex.LeerLibre(strLibre)
        ' No layer with stock returns no row. The method then ends with TxtError empty and nothing
        ' written.
        If dt.Rows.Count < 1 Then Exit Sub

        wrb = dt.Rows(0)

        Try
            wi1 = wrb.Item("I29CanReg")             ' Cantidad de Registros de Costos
        Catch ex As Exception
            TxtError = "No hay Registros de Costo"
            Exit Sub
        End Try

        Try
            wi2 = wrb.Item("I29CanExi")             ' Cantidad Total de Existencia
        Catch ex As Exception
            TxtError = "Producto SIN Existencia (1)"
            Exit Sub
        End Try

        Try
            wi3 = wrb.Item("I29CosBs")             ' Acumulado de Costo en Bs
            wi4 = wrb.Item("I29CosUs")             ' Acumulado de Costo en Us
        Catch ex As Exception
            TxtError = "Costo Total Errado"
            Exit Sub
        End Try

        ' Total stock below 1 is not averaged, which also avoids dividing by zero.
        If wi2 < 1 Then
            TxtError = "Producto SIN Existencia (2)"
            Exit Sub
        End If

        ' Average = sum(stock × cost) / total stock. Example: 4 units at 10 and 6 units at 20 give
        ' (40 + 120) / 10 = 16.
        If wi3 <> 0 Then wc1 = wi3 / wi2        ' Calcula Costo Promedio en Bs.D
        If wi4 <> 0 Then wc2 = wi4 / wi2        ' Calcula Costo Promedio en Us$

        ' The averages and today's date go to the I21Sor = 0 row of Inv21Fab. The Update text uses
        ' semicolons and is passed through Separadores, as the inserts are.
        strTabla = "Update " & tInv21f & "SET I21COP = " & wc1 &
                   "; I21COPD = " & wc2 & "; I21COPF = '" & FacDTMem.ww00a.I00Hoy & "' " &
                   "Where I21Cia = " & pCia & " And I21Tip = " & pTip & " And I21Cod = " & pCod &
                   " And I21Prv = " & pPrv & " And I21Sor=0 "

        strValores = ""
        strFiltro = ""

        strTabla = Separadores(strTabla)

        Modifica()

        TxtError = "Costo Promedio Recalculado"

    End Sub

    '---------------------------------------------------------------------------------
    Public Sub Costo_Inv41(ByRef PCl41h As MenuFact.clInv41)

        ' A fresh clInv42 reads the document's lines, and Lee_Reg42_Con_22y29 fills its Dt42m.
        ww41h = PCl41h
        ww41h.ww42m = New clInv42
        ww41h.ww42m.I42IdeR = ww41h.I41IdeR
        ww41h.ww42m.strOrden = "Order by I42Ider, I42IdeR1 "

        ww41h.ww42m.Lee_Reg42_Con_22y29()        ' Ve si Hay Registro de Movimiento

        If ww41h.ww42m.Dt42m.Rows.Count < 1 Then Exit Sub

        ' Dt29c now holds the layers linked to this document's lines, and it is searched for each
        ' line below.
        Lee_42m(ww41h.I41IdeR)                  ' Lee Arreglo de Costos

        For Each wrb In ww41h.ww42m.Dt42m.Rows

            ww41h.ww42m.CargarRegistro(wrb)

            ' Only lines with I42St1 = 1 are costed, the same condition Lee_42m uses.
            If ww41h.ww42m.I42St1 = 1 Then

                ' Ubicar en la Tabla [Dt29c] el Registro del Costo Correspondiente al Movimiento
                Ubicar_En_Dt(ww41h.ww42m.I42Tip, ww41h.ww42m.I42Cod, ww41h.ww42m.I42Prv, ww41h.ww42m.I42Cos, ww41h.ww42m.I42Cus)

                ' Example: a line with cost 0, and layers at 10 (stock 4) and 12 (stock 9) in
                ' Dt29c. Zero cost is not filtered and the fullest layer comes first, so the 12
                ' layer is loaded. The quantity is added there and the line gets cost 12.
                If Existe = False Then

                    ' Crea Nuevo Registros de Costo
                    I29Cia = ww41h.I41Cia
                    I29Tip = ww41h.ww42m.I42Tip
                    I29Cod = ww41h.ww42m.I42Cod
                    I29Prv = ww41h.ww42m.I42Prv
                    I29Age = ww41h.ww42m.I42Age
                    I29Trn = ww41h.I41Trn
                    I29Que = ww41h.I41Que
                    I29Aut = ww41h.I41Aut
                    I29FInc = ww41h.I41Feh
                    I29Ex1 = ww41h.ww42m.I42Can
                    I29Cos = ww41h.ww42m.I42Cos
                    I29Imp = ww41h.ww42m.I42Imp
                    I29Cus = ww41h.ww42m.I42Cus
                    I29ImpD = ww41h.ww42m.I42ImpD
                    I29FVcm = ww41h.I41Feh
                    I29Ex2 = ww41h.ww42m.I42Can
                    I29FUlm = ww41h.I41Feh
                    ' Zero costs become 0.01, so a new layer and its line always carry a non-zero
                    ' cost.
                    If I29Cos = 0 Then I29Cos = 0.01
                    If I29Cus = 0 Then I29Cus = 0.01

                    ' Crea Registro 29c
                    Graba_Reg29()

                Else

                    ' Modifica Registro de Movimiento
                    Modifica_Reg29(ww41h.ww42m.I42Can)

                End If

                ' Rereads the layers so the next line sees this write.
                Lee_42m(ww41h.I41IdeR)

                ' The line takes the cost of the loaded or new layer, and its totals are quantity
                ' × unit cost: 3 units at 12 give 36.
                ww41h.ww42m.I42Cos = I29Cos         ' Costo Bs del Registro de Cost
                ww41h.ww42m.I42Cus = I29Cus         ' Costo Us del Registro de Cost
                ww41h.ww42m.I42Cot = ww41h.ww42m.I42Can * ww41h.ww42m.I42Cos
                ww41h.ww42m.I42CotD = ww41h.ww42m.I42Can * ww41h.ww42m.I42Cus
                ww41h.ww42m.I42Imt = ww41h.ww42m.I42Can * ww41h.ww42m.I42Imp
                ww41h.ww42m.I42ImtD = ww41h.ww42m.I42Can * ww41h.ww42m.I42ImpD

                ' Modifica los Valores en el Movimiento
                ww41h.ww42m.Modificar_Costo()

            End If

        Next

        ' The header goes back to the caller with its line object ww42m replaced by the one built
        ' here.
        PCl41h = ww41h

    End Sub

    Public Sub Repara_Capa()

        ' Deletes every layer with zero stock for this product and supplier first. Repara_Elim
        ' uses this filter because it is not empty, then clears it.
        strFiltro = "I29CIA = " & I29Cia & " And I29TIP = " & I29Tip & " And I29COD = " & I29Cod &
                    " And I29PRV = " & I29Prv & " And I29Ex2 = 0"

        Repara_Elim()

        ' Each pass merges one layer (with its equals) and then rereads, so k duplicates take at
        ' most k + 1 passes.
        Repitelo = True
        While Repitelo

            Repara_Loop()

        End While

    End Sub

    Private Sub Repara_Loop()

        Dim Iguales As Boolean
        Repitelo = False
        DupAge = 0
        DupAut = 0
        DupEx2 = 0
        DupCus = 0
        DupCos = 0

        ' Age 0 makes Repara_Lee read all ages of the product and supplier. With fewer than two
        ' layers there is nothing to merge.
        I29Age = 0
        Repara_Lee()

        If Dt29c.Rows.Count < 2 Then Exit Sub

        For Each wrb In Dt29c.Rows

            CargarRegistro(wrb)

            ' Rows are ordered by Age, Cus, Cos and Aut, so duplicates sit next to each other, and
            ' layers equal in Aut and stock as well sit together. Example:
            ' two layers with Age 1, the same costs and stock 4 and 6: the 6 is added to the 4
            ' row, giving 10, and the 6 row is deleted.
            If DupAge = I29Age And DupCus = I29Cus And DupCos = I29Cos Then

                ' Layers equal in every filtered field can't be told apart, so Repara_Elim deletes
                ' the current row with all its equals (CantRegAct of them) and their whole stock
                ' is added to the kept row. When the kept row is one of those equals, it is gone
                ' too and one layer with that stock is written in their place.
                Iguales = DupAut = I29Aut And DupEx2 = I29Ex2
                Repara_Elim()
                I29Ex2 = I29Ex2 * Conex.CantRegAct
                If Not IOerror And Iguales Then Graba_Reg29()
                If Not IOerror And Not Iguales Then Repara_Suma()
                Repitelo = True
                Exit For

            End If

            ' The current row becomes the one the next row is compared with.
            Repara_SavD()

        Next


    End Sub

    Private Sub Repara_Lee()

        ' Reads all layers of one product and supplier, or only those of one Age when I29Age is
        ' set.
        strLibre = "Select * From " & tInv29c & "Where I29Cia = " & I29Cia & " And I29Tip = " & I29Tip &
                   " And I29Cod = " & I29Cod & " And I29Prv = " & I29Prv

        If I29Age > 0 Then strLibre += " And I29Age = " & I29Age
        strLibre += " Order By I29Age, I29Cus, I29Cos, I29Aut, I29Ex2 "

        Dt29c = Conex.LeerLibre(strLibre)

    End Sub

    Private Sub Repara_SavD()

        DupAge = I29Age
        DupAut = I29Aut
        DupEx2 = I29Ex2
        DupCus = I29Cus
        DupCos = I29Cos

    End Sub


    '-----------------------------------------------------------------------------------
    Private Sub Repara_Elim()

        strTabla = tInv29c

        ' Solo si los filtros no los Especifico alguna Clase Derivada
        If strFiltro.Length < 1 Then

            strFiltro = "I29CIA = " & I29Cia & " And I29TIP = " & I29Tip & " And I29COD = " & I29Cod &
                        " And I29PRV = " & I29Prv & " And I29AGE = " & I29Age &
                        " And I29Aut = " & I29Aut & " And I29Cos = " & I29Cos & " And I29Cus = " & I29Cus &
                        " And I29Ex2 = " & I29Ex2

        End If

        SegLanmedex.Cambia_Coma_Por_Punto(strFiltro)

        Elimina_Reg()

        ' Cleared so the next Repara_Elim, EliminaReg or LeeReg builds its own filter.
        strFiltro = ""

    End Sub

    Private Sub Repara_Suma()

        strTabla = tInv29c

        ' Finds the kept row by the values saved in the Dup fields, stock included. At this point
        ' I29Ex2 already holds the total of the deleted rows.
        strFiltro = "I29CIA = " & I29Cia & " And I29TIP = " & I29Tip & " And I29COD = " & I29Cod &
                    " And I29PRV = " & I29Prv & " And I29AGE = " & DupAge &
                    " And I29Aut = " & DupAut & " And I29Cos = " & DupCos & " And I29Cus = " & DupCus &
                    " And I29Ex2 = " & DupEx2

        SegLanmedex.Cambia_Coma_Por_Punto(strFiltro)

        strValores = "I29Ex2 = (I29Ex2 + " & I29Ex2 & ")"

        SegLanmedex.Cambia_Coma_Por_Punto(strValores)

        Modifica()

        strFiltro = ""

    End Sub


End Class
