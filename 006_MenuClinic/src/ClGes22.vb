' Reads, inserts, updates and deletes Ges22Mon rows, each tying a service (G22Ide) and customer
' (G22Cod) to a paying customer (G22Pag) with minutes, amount and percentage. The public fields
' serve as both the query parts and the current record. Callers set key fields or a full strFiltro
' and call a read; the first row is loaded into the G22 fields and the whole result stays in Dt22.
' The string fields persist between calls, so a filter left by one method is reused by LeeReg or
' EliminarReg unless the caller clears it. Crear_Rate_Desde_Otro builds rate rows for processed
' services by copying the newest earlier pattern, pricing minutes through ClGes20 and inserting
' through GrabaReg22.
Imports HsBase.Utilitarios
Public Class ClGes22

#Region "Declaraciones"
    ' Comunes
    Public strTabla                 As String = ""
    Public strCampos                As String = ""
    Public strValores               As String = ""
    Public strFiltro                As String = ""
    Public strLibre                 As String = ""
    Public strOrden                 As String = ""

    ''' <summary>
    ''' Holds the last result set read by LeeReg or LeeReg_BuscarPatron; AgregarAlDt, GrabarTodoElDt
    ''' and RevisarPorcentajes work on it, so one of the reads must run first.
    ''' </summary>
    Public Dt22                     As DataTable = Nothing
    Public Dr()                     As DataRow
    Public Dw                       As DataRow
    Public Existe                   As Boolean = False
    Public IOerror                  As Boolean = False
    Public HayError                 As Boolean = False
    ''' <summary>
    ''' When True, LeeReg keeps only rows with G22Ide11 = 0, i.e. not yet invoiced.
    ''' </summary>
    Public SinFactura               As Boolean = False
    ''' <summary>
    ''' Tells CargarRegistro whether the row has the joined name columns; LeeReg_BuscarPatron turns
    ''' it off because its query does not select them.
    ''' </summary>
    Public ConNombre                As Boolean = True
    Public TxtError                 As String = ""

    ''' <summary>
    ''' Helper objects for Crear_Rate_Desde_Otro; wg21a is also reused by GrabaReg22, which creates
    ''' it only when still Nothing.
    ''' </summary>
    Private wg20a                   As ClGes20 = Nothing
    Private wg21a                   As ClGes21 = Nothing
    Private wg22a                   As ClGes22 = Nothing
    Private wg19a                   As ClGes19App = Nothing
    Dim SavIde                      As Integer = 0
    Dim SavCus                      As Integer = 0

    ' Especificos
    Private PrgTitulo               As String = "clGes22: Rate per Service"

    ''' <summary>
    ''' Optional G19Date range for LeeReg, compared as quoted text; an empty value adds no bound.
    ''' </summary>
    Public wFehDes                  As String = ""
    Public wFehHas                  As String = ""

    Public G21Mon                   As Decimal = 0
    Public G22Cia                   As Integer = 0
    Public G22Cod                   As Integer = 0
    Public G22Ide                   As Integer = 0
    Public G22Pag                   As Integer = 0
    Public G22Gru                   As String = ""
    Public G22Trn                   As String = ""
    Public G22Min                   As Integer = 0
    Public G22Mon                   As Decimal = 0
    Public G22Rat                   As Decimal = 0
    Public G22Ide11                 As Integer = 0
    Public G22Fac                   As Integer = 0
    Public G11NamCus                As String  = " "
    Public G11NamPag                As String  = " "

    Public G19Att                   As Integer = 0
    Public G19Date                  As String  = ""
    Public G19Tipo                  As String  = ""

    ''' <summary>
    ''' Set by LeeCanPag22 to the number of rate rows for one company, customer and service.
    ''' </summary>
    Public CanPag                   As Integer = 0

    ''' <summary>
    ''' Company comes from the shared clinic memory object, so every filter built here is scoped to
    ''' it unless a caller overwrites G22Cia.
    ''' </summary>
    Public Sub New()
        G22Cia = SaguComun.ClinDTMem.wg01.G01CIA
        strTabla     = ""
        strCampos    = ""
        strFiltro    = ""
        strOrden     = ""
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a SQL literal, e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal pValor As String) As String
        Return Replace(pValor, "'", "''")
    End Function
#End Region

#Region "Lee_Registro"
    ''' <summary>
    ''' Joins each rate row to its Ges21Mon header (same service and customer), its Ges19App
    ''' service, and Ges11 twice to build the customer and payer full names.
    ''' </summary>
    Public Sub LeeReg()
        strTabla = "Ges22Mon a Left Join Ges21Mon b on b.G21Ide = a.G22Ide and b.G21Cod = a.G22Cod " _
                 & "Left Join Ges19App c on c.G19Ide = a.G22Ide " _
                 & "Left Join Ges11    d on d.G11Cod = G22Cod " _
                 & "Left Join Ges11    e on e.G11Cod = G22Pag "

        strCampos = "a.*, b.*, c.G19Ide, c.G19Att, c.G19Date, Rtrim(c.G19Tipo) as G19Tipo, " _
                  & "(Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamCus, " _
                  & "(Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamPag "

        ' A filter of six or more characters left by a caller or earlier method is used as is;
        ' otherwise one is built from every non-zero or non-empty key, e.g. Ide 15 and Cod 7 give
        ' G22Cia = n and G22Ide = 15 and G22Cod = 7.
        If strFiltro.Length < 6 Then
            strFiltro = "G22Cia = " & G22Cia
            If G22Ide > 0 Then strFiltro &= " and G22Ide = " & G22Ide
            If G22Cod > 0 Then strFiltro &= " and G22Cod = " & G22Cod
            If G22Fac > 0 Then strFiltro &= " and G22Fac = " & G22Fac
            If G22Ide11 > 0 Then strFiltro &= " and G22Ide11 = " & G22Ide11
            If wFehDes.Length > 0 Then strFiltro &= " and G19Date >= '" & SqlTexto(wFehDes) & "'"
            If wFehHas.Length > 0 Then strFiltro &= " and G19Date <= '" & SqlTexto(wFehHas) & "'"
            If G22Pag > 0 Then strFiltro &= " and G22Pag = " & G22Pag
            If G22Trn.Length > 0 Then strFiltro &= " and G22Trn = '" & SqlTexto(G22Trn) & "'"
            ' Stacks with the G22Ide11 condition above, so setting both G22Ide11 > 0 and
            ' SinFactura yields no rows.
            If SinFactura Then strFiltro &= " and G22Ide11 = 0 "
        End If
        ' strOrden is set only when empty, so it too carries over to later calls.
        If strOrden.Length < 1 Then strOrden = " Order by G22Cia, G22Cod, G22Pag, G22Ide "

        Existe = False
        ' Existe and the G22 fields reflect only the first returned row; the rest are reachable
        ' through Dt22.
        Dt22 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt22.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(Dt22.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' Finds the rate pattern to copy: by service when G22Ide is set, otherwise the newest service
    ''' of the same company, customer, attendance and type, ordered by G19Date descending.
    ''' </summary>
    Public Sub LeeReg_BuscarPatron()
        strTabla = "Ges22Mon a Left Join Ges21Mon b on G21Ide=G22Ide and G21Cod = G22Cod " _
                 & "Left Join Ges19App c on c.G19Ide = a.G22Ide "
        ' No Ges11 join here, so the G11NamCus and G11NamPag columns are absent; ConNombre is
        ' cleared before loading for that reason.
        strCampos = "a.*, b.*, c.G19Att, c.G19Date, Rtrim(c.G19Tipo) as G19Tipo "

        If G22Ide > 0 Then
            strFiltro = "G22Ide = " & G22Ide
            If G22Cod > 0 Then strFiltro &= " and G22Cod = " & G22Cod
        Else
            strFiltro = "G22Cia = " & G22Cia & " and G22Cod = " & G22Cod &
                        " and G19Att = " & G19Att &
                        " and G19Tipo = '" & SqlTexto(G19Tipo) & "'"
        End If
        strOrden = "Order by G19Date desc, G22Ide"

        Existe = False
        Dt22 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt22.Rows.Count > 0 Then
            Existe = True
            ConNombre = False
            CargarRegistro(Dt22.Rows(0))
        End If
    End Sub
    ''' <summary>
    ''' LeerUnDato returns the Count(*) value, so CanPag counts the rate rows for the current
    ''' company, customer and service.
    ''' </summary>
    Public Sub LeeCanPag22()
        CanPag = 0
        strTabla = "Ges22Mon"
        strCampos = "Count(*) as wCanti "
        strFiltro = "G22Cia=" & G22Cia & " and G22Cod=" & G22Cod & " and G22Ide= " & G22Ide
        CanPag = SaguComun.Conex.LeerUnDato(strTabla, strCampos, strFiltro)
    End Sub


    ''' <summary>
    ''' Copies a row into the fields, writing defaults into the row itself where joined columns are
    ''' DBNull, so the caller's DataTable is altered.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G22Cia = wr.Item("G22Cia")
        G22Cod = wr.Item("G22Cod")
        G22Ide = wr.Item("G22Ide")
        G22Pag = wr.Item("G22Pag")
        G22Gru = wr.Item("G22Gru")
        G22Trn = wr.Item("G22Trn")
        G22Min = wr.Item("G22Min")
        G22Mon = wr.Item("G22Mon")
        G22Rat = wr.Item("G22Rat")
        G22Ide11 = wr.Item("G22Ide11")
        G22Fac = wr.Item("G22Fac")

        ' A missing Ges21Mon join leaves G21Mon null; zero is stored so the Decimal assignment
        ' does not fail.
        If IsDBNull(wr.Item("G21Mon")) Then wr.Item("G21Mon") = 0
        G21Mon = wr.Item("G21mon")

        ' Reading these columns when the query did not select them would throw, hence the
        ' ConNombre guard.
        If ConNombre Then
           If isDBNull(wr.Item("G11NamCus")) Then wr.item("G11NamCus") = " "
           G11NamCus = wr.Item("G11NamCus")

           If isDBNull(wr.Item("G11NamPag")) Then wr.item("G11NamPag") = " "
           G11NamPag = wr.Item("G11NamPag")
        End If

        ' A null G19Tipo means no Ges19App row matched, so attendance, date (today's date from the
        ' shared memory object) and type get defaults.
        If IsDBNull(wr.Item("G19Tipo")) Then
            wr.Item("G19Att") = 0
            wr.Item("G19Date") = SaguComun.ClinDTMem.wg00.G00Hoy
            wr.Item("G19Tipo") = " "
        End If
        G19Att = wr.Item("G19Att")
        G19Date = wr.Item("G19Date")
        G19Tipo = wr.Item("G19Tipo")
    End Sub
#End Region

#Region "Grabar_Registro"
    ''' <summary>
    ''' Inserts the current fields as a new Ges22Mon row, then makes sure the matching Ges21Mon
    ''' record exists for the same service and customer.
    ''' </summary>
    Public Sub GrabaReg22()
        HayError = False
        If Not HayError Then
            strTabla = "Ges22Mon"
            strCampos = "(G22Cia, G22Cod, G22Ide, G22Pag, G22Gru, G22Trn, G22Min, " _
                      & " G22Mon, G22Rat, G22Ide11, G22Fac)"
            ' Values are joined with semicols-as-separators using the current culture's number
            ' format, then passed through Separadores from HsBase.Utilitarios before WritDatos.
            strValores = "(" & G22Cia & "; "
            strValores &= G22Cod & "; "
            strValores &= G22Ide & "; "
            strValores &= G22Pag & "; "
            strValores &= "'" & SqlTexto(G22Gru) & "'; "
            strValores &= "'" & SqlTexto(G22Trn) & "'; "
            strValores &= G22Min & "; "
            strValores &= G22Mon & "; "
            strValores &= G22Rat & "; "
            strValores &= G22Ide11 & "; "
            strValores &= G22Fac & ")"
            strValores = Separadores(strValores)
            IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)

            ' If LeeReg finds no Ges21Mon record, one is saved with G21Mon taken from this row's
            ' amount.
            If wg21a Is Nothing Then wg21a = New ClGes21
            wg21a.LeeReg(G22Ide, G22Cod)
            If Not wg21a.Existe Then
                wg21a.G21Mon = G22Mon
                wg21a.GrabaReg()
            End If
        End If
    End Sub
#End Region

#Region "Modificar_Registro"
    ''' <summary>
    ''' Only amount, rate and invoice fields change; the row is matched on company, customer,
    ''' service, payer, transaction and minutes, so those six fields must still hold the loaded
    ''' row's values.
    ''' </summary>
    Public Sub ModificarReg22()
        strTabla = "Ges22Mon"
        strValores = "G22Mon = " & G22Mon & "; " &
                     "G22Rat = " & G22Rat & "; " &
                     "G22Ide11 = " & G22Ide11 & "; " &
                     "G22Fac = " & G22Fac
        ' Overwrites strFiltro, which a later LeeReg or EliminarReg will then reuse.
        strFiltro = "G22Cia = " & G22Cia &
                    " And G22Cod = " & G22Cod &
                    " And G22Ide = " & G22Ide &
                    " And G22Pag = " & G22Pag &
                    " And G22Trn = '" & SqlTexto(G22Trn) & "'" &
                    " And G22Min = " & G22Min
        Call ModificarInterno()
    End Sub

    ''' <summary>
    ''' Expects strValores to use semicolons between assignments, so commas can be taken as decimal
    ''' separators.
    ''' </summary>
    Public Sub ModificarInterno()
        IOerror = False
        ' Order matters: commas become dots first, then semicolons become commas, e.g. "G22Mon =
        ' 12,5; G22Rat = 50" becomes "G22Mon = 12.5, G22Rat = 50".
        strValores = Replace(strValores, ",", ".")
        strValores = Replace(strValores, ";", ",")
        IOerror = SaguComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
#End Region

#Region "Eliminar_Registro"
    ''' <summary>
    ''' Without a caller filter, deletes by company and customer, narrowed by each non-zero key; the
    ''' amount is written with invariant culture so a decimal comma cannot break the SQL.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges22Mon"
        If strFiltro.Length< 6 Then
            strFiltro = "G22Cia=" & G22Cia & " and G22Cod=" & G22Cod
            If G22Ide > 0 Then strFiltro &= " and G22Ide = " & G22Ide
            If G22Pag > 0 Then strFiltro &= " and G22Pag = " & G22Pag
            If G22Trn.Length > 0 Then strFiltro &= " and G22Trn = '" & SqlTexto(G22Trn) & "'"
            If G22Min > 0 Then strFiltro &= " and G22Min = " & G22Min
            If G22Mon <> 0 Then strFiltro &= " and G22Mon = " & G22Mon.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        EliminarComun()
    End Sub

    ''' <summary>
    ''' Skips the delete when the filter is shorter than six characters, so an empty filter never
    ''' deletes the whole table.
    ''' </summary>
    Public Sub EliminarComun()
        If Not strFiltro.Length < 6 Then
            IOerror = False
            IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub
#End Region

#Region "Manejo_del_Datatable"
    ''' <summary>
    ''' Adds the current fields as a row to Dt22 only; nothing reaches the database until
    ''' GrabarTodoElDt.
    ''' </summary>
    Public Sub AgregarAlDt()
        HayError = False
        Dim wNew As DataRow = Dt22.NewRow()
        wNew.Item("G22Cia") = G22Cia
        wNew.Item("G22Cod") = G22Cod
        wNew.Item("G22Ide") = G22Ide
        wNew.Item("G22Pag") = G22Pag
        wNew.Item("G22Gru") = G22Gru
        wNew.Item("G22Trn") = G22Trn
        wNew.Item("G22Min") = G22Min
        wNew.Item("G22Mon") = G22Mon
        wNew.Item("G22Rat") = G22Rat
        wNew.Item("G22Ide11") = G22Ide11
        wNew.Item("G22Fac") = G22Fac
        ' These columns exist only when Dt22 came from LeeReg; after LeeReg_BuscarPatron this
        ' assignment would fail.
        wNew.Item("G11NamCus") = G11NamCus
        wNew.Item("G11NamPag") = G11NamPag
        ' AcceptChanges marks the new row Unchanged, so row state cannot be used afterwards to
        ' tell new rows from loaded ones.
        Dt22.Rows.Add(wNew)
        Dt22.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Every row, loaded or added, is copied into the fields and inserted through GrabaReg22, which
    ''' also creates missing Ges21Mon records.
    ''' </summary>
    Public Sub GrabarTodoElDt()
        HayError = False
        If Not Dt22 Is Nothing Then
            If Dt22.Rows.Count > 0 Then
                For Each Dw In Dt22.Rows
                    G22Cia = Dw("G22Cia")
                    G22Cod = Dw("G22Cod")
                    G22Ide = Dw("G22Ide")
                    G22Pag = Dw("G22Pag")
                    G22Gru = Dw("G22Gru")
                    G22Trn = Dw("G22Trn")
                    G22Min = Dw("G22Min")
                    G22Mon = Dw("G22Mon")
                    G22Rat = Dw("G22Rat")
                    G22Ide11 = Dw("G22Ide11")
                    G22Fac = Dw("G22Fac")
                    GrabaReg22()
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Removes the first in-memory row matching the six key fields; the database is untouched.
    ''' </summary>
    Public Sub EliminarDelDt(ByRef pDTable As DataTable)
        Existe = False
        If Not pDTable Is Nothing Then
            If pDTable.Rows.Count > 0 Then
                ' Builds a DataTable.Select expression and leaves it in strFiltro for later calls.
                strFiltro = "G22Cia = " & G22Cia & " and " _
                          & "G22Cod = " & G22Cod & " and " _
                          & "G22Ide = " & G22Ide & " and " _
                          & "G22Pag = " & G22Pag & " and " _
                          & "G22Trn = '" & G22Trn & "' and " _
                          & "G22Min = " & G22Min
                Dr = pDTable.Select(strFiltro)
                If Dr.Length > 0 Then
                    Dr(0).Delete()
                    Existe = True
                    pDTable.AcceptChanges()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes an Object and uses late binding on Rows and Select, so any DataTable-like object
    ''' works; the first match is loaded into the fields.
    ''' </summary>
    Public Sub BuscarEnDt(ByRef pDTable As Object)
        Existe = False
        If Not pDTable Is Nothing Then
            If pDTable.Rows.Count > 0 Then
                strFiltro = "G22Cia = " & G22Cia & " and " _
                          & "G22Cod = " & G22Cod & " and " _
                          & "G22Ide = " & G22Ide & " and " _
                          & "G22Pag = " & G22Pag & " and " _
                          & "G22Trn = '" & G22Trn & "' and " _
                          & "G22Min = " & G22Min
                Dr = pDTable.Select(strFiltro)
                If Dr.Length > 0 Then
                    Existe = True
                    CargarRegistro(Dr(0))
                End If
            End If
        End If
    End Sub
#End Region

#Region "Rutinas_Especiales"
    ''' <summary>
    ''' Recomputes each row's G22Rat as its share of a total and saves the rows that differ, then
    ''' reloads Dt22.
    ''' </summary>
    Public Sub RevisarPorcentajes(pMonGlobal As Decimal)
        Dim wDifMon  As Decimal = 0
        Dim wDifRat  As Decimal = 0
        Dim wRatReg  As Decimal = 0
        Dim wExiReg  As Decimal = 0

        Dim wMonto   As Decimal = 0
        Dim wFaltante As Decimal = 0
        Dim wMonRat   As Decimal = 0
        Dim wSumFact As Decimal = 0
        Dim wRate    As Decimal = 0
        Dim wHayCambio As Boolean = False

        HayError=false
        If Not Dt22 Is Nothing Then
            If Dt22.Rows.count>0 Then
                ' A zero total means the sum of the rows' amounts is used, so the rates then add
                ' up to 100.
                wMonto = pMonGlobal
                wFaltante = Dt22.Compute("sum(G22Mon)", Nothing)
                If wMonto = 0 Then wMonto = wFaltante
                wFaltante = wMonto - wFaltante
                wDifMon = wFaltante
                wDifRat = Dt22.Compute("sum(G22Rat)", Nothing)

                ' Veo si el total de la ventana es igual a la sumatoria de las facturas
                If wMonto <> 0 Then
                    For Each Dw In Dt22.Rows
                        wDifMon = CType(Dw("G22Mon"), Decimal)
                        wDifRat = CType(Dw("G22Rat"), Decimal)
                        ' Percentage of the total, e.g. a row of 50 against a total of 200 gives
                        ' 25; ModificarReg22 stores it using the keys CargarRegistro just loaded.
                        wMonRat = (wDifMon * 100) / wMonto
                        If wMonRat <> wDifRat Then
                            CargarRegistro(Dw)
                            G22Rat = wMonRat
                            ModificarReg22()
                            wHayCambio = True
                        End If
                    Next
                End If
            End If
        End If

        ' Si hay cambios, leo nuevamente el DataTable
        If wHayCambio Then
            ' The filter uses the keys of the last changed row, so the reload covers one company,
            ' customer and service.
            strFiltro = "G22Cia = " & G22Cia & " and " _
                      & "G22Cod = " & G22Cod & " and " _
                      & "G22Ide = " & G22Ide
            Call LeeReg()
        End If
    End Sub
#End Region

#Region "Para_Delfos_conHIS"
    ' Rutina para traer conHIS
    Public Sub Crear_Rate_Desde_Otro(ByRef pClGes19 As ClGes19App)
        ' For each service in the caller's Ges19App table, loads it and runs lookup, pattern
        ' search and row creation; HayError is reset per row, so a failure skips only that
        ' service.
        HayError = False

        ' Traer los clientes en la Ges20 por servicio
        Call Crear_Rate_Desde_Otro_Grupos()
        If HayError Then Exit Sub

        ' Para cada procesado en el Ges19, ubicar el patron
        wg19a = pClGes19
        ' Stops earlier only when no Ges20 groups exist.
        For Each wRow As DataRow In wg19a.Dt19App.Rows
            HayError = False
            Call wg19a.CargarRegistro(wRow)

            ' Traer el procesado original
            HayError = False
            If Not HayError Then Call Crear_Rate_Desde_Otro_Procesado()
            If Not HayError Then Call Crear_Rate_Desde_Otro_UbicarPatron()
            If Not HayError Then Call Crear_Rate_Desde_Otro_ProcesarPatron()
        Next
    End Sub

    ''' <summary>
    ''' Loads all Ges20 groups once; ProcesarPatron later searches them in memory.
    ''' </summary>
    Private Sub Crear_Rate_Desde_Otro_Grupos()
        wg20a = New ClGes20
        wg20a.LeeReg()
        If wg20a.Dt20.Rows.Count < 1 Then HayError = True
    End Sub
    ''' <summary>
    ''' A service that already has a Ges21Mon record is treated as done and flagged, so its rates
    ''' are not created twice.
    ''' </summary>
    Private Sub Crear_Rate_Desde_Otro_Procesado()
        wg21a = New ClGes21
        wg21a.LeeReg(wg19a.G19Ide, wg19a.G19Cus)
        If wg21a.Existe Then HayError = True
    End Sub
    ''' <summary>
    ''' A fresh ClGes22 keeps G22Ide at 0, which sends LeeReg_BuscarPatron to the company, customer,
    ''' attendance and type search.
    ''' </summary>
    Private Sub Crear_Rate_Desde_Otro_UbicarPatron()
        ' Replaces the shared wg22a on each service, so ProcesarPatron always reads the pattern
        ' just found.
        wg22a = New ClGes22
        wg22a.G22Cia = wg19a.G19Cia
        wg22a.G22Cod = wg19a.G19Cus
        wg22a.G19Tipo = wg19a.G19Tipo.Trim
        wg22a.G19Att = wg19a.G19Att
        wg22a.LeeReg_BuscarPatron()
        ' No pattern marks the service as failed; otherwise Dt22 holds the pattern rows, newest
        ' service first.
        If wg22a.Dt22.Rows.Count < 1 Then
            HayError = True
        Else
            If wg22a.Dt22.Rows.Count=1 Then
                Exit Sub
            End If
            wg22a.LeeReg_BuscarPatron()
            If wg22a.Dt22.Rows.Count < 1 Then HayError = True
        End If
    End Sub

    ''' <summary>
    ''' Turns each pattern row into a new rate row for the current service, splitting the billed
    ''' minutes among payers in pattern order.
    ''' </summary>
    Private Sub Crear_Rate_Desde_Otro_ProcesarPatron()
        Dim wMinFacT As Integer = 0
        Dim wMinFacR As Integer = 0
        Dim wMonGru  As Decimal = 0

        Dim wFaltante As Integer = 0
        Dim wMoneda   As String = ""
        Dim wMinutos  As String = ""


        ' Running count of billed minutes still to assign; each saved row subtracts its minutes,
        ' e.g. 90 billed and a first row of 60 leaves 30 for the next.
        wMinFacT = wg19a.G19Min3                       ' Cantidad minutos Facturados Reales
        ' Cargo y verifico el patron
        For Each wRow As DataRow In wg22a.Dt22.Rows
            wg22a.CargarRegistro(wRow)
            wMoneda = ""
            wMinutos = ""

            ' Desde Ges19App
            G22Cia = wg19a.G19Cia                      ' Clinica
            G22Cod = wg19a.G19Cus                      ' Cliente
            G22Ide = wg19a.G19Ide                      ' Id Servicio

            ' Desde Ges22Mon (Patron del Cliente Pagador)
            G22Pag = wg22a.G22Pag                      ' Cliente Pagador
            G22Gru = wg22a.G22Gru.Trim
            G22Trn = wg22a.G22Trn.Trim

            ' Por defecto
            G22Min = 0                                 ' Memo o Cantidad Minutos Facturados en el Ratio
            G22Mon = 0                                 ' Monto calculado
            G22Rat = 0                                 ' Ratio calculado
            G22Ide11 = 0                               ' Inicialmente no esta facturado
            G22Fac = 0                                 ' Inicialmente no esta facturado

            ' Buscar Minutos Facturados y hacerles pagar
            If wg22a.G22Min = 0 Then

                ' Minutos facturando por Memo
                G22Min = 0
                ' A pattern with zero minutes is a fixed memo charge, so its amount is copied
                ' without touching the minute balance.
                G22Mon = wg22a.G22Mon

            Else

                ' Minutes still to pay equal to the pattern's take its minutes and amount; any
                ' other count is paid by the minutes, e.g. 30 against a 60-minute pattern of 80 pay 40.
                If wMinFacT = wg22a.G22Min Then
                    G22Min = wg22a.G22Min
                    G22Mon = wg22a.G22Mon

                Else

                    wg20a.HayError = False

                    ' Buscar el patron
                    wg20a.BuscarEnDt(G22Gru, wg19a.G19Tipo, G22Trn)
                    ' A group, type and transaction with no Ges20 entry skips only this pattern
                    ' row.
                    If wg20a.HayError Then
                        Continue For
                    End If

                    wMoneda = ""
                    ' The minutes are passed as text; the code then reads wMinutos and wMoneda
                    ' back, and empty strings leave the defaults of zero.
                    wMinutos = wMinFacT
                    wg20a.CalcularPagoMinutos(wMoneda, wMinutos, wMinFacT)
                    If wg20a.HayError Then
                        Continue For
                    End If

                    ' Minutos & Moneda
                    If wMinutos.Length > 0 Then G22Min = CInt(wMinutos)
                    If wMoneda.Length > 0 Then G22Mon = CDec(wMoneda)
                End If
            End If

            ' Rows with no positive amount are neither inserted nor counted against the remaining
            ' minutes.
            If G22Mon > 0 Then
                GrabaReg22()
                ' The remaining minutes shrink only after a row is saved, so later pattern rows
                ' are priced on what is left.
                wMinFacT = wMinFacT - G22Min
            End If
        Next
    End Sub
#End Region
End Class
