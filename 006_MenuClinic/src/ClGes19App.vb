' Builds SQL text for appointments kept in Ges19App (one row per appointment), Ges19Cus (its
' customers) and Ges19Att (its attendants), runs it through the shared Conex reader and writer,
' and keeps the current record in the public G19 fields. Query methods assemble the shared
' strTabla, strCampos, strFiltro and strOrden strings through the Arma_ helpers, fill Dt19App or a
' work table, and load the first row into the fields with CargarRegistro. Write methods go the
' other way: callers set the fields, then an insert or update copies them into a value list
' separated by semicolons, which passes through Separadores before reaching WritDatos or
' UpdaDatos. The string fields and flags persist between calls, so a filter or order left by one
' call can steer the next. Several readers build their own filter only when strFiltro is short or
' empty.
Option Strict Off
Option Explicit On
Imports System
Imports System.Data

Public Class ClGes19App

    'strSQL
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strDelete As String = ""
    Public strUnion As String = ""
    Public strTimeOff As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""
    ''' <summary>
    ''' Holds the step condition made by AnalisisDeCitas, such as " and b.G19Step &lt; 10". Once it
    ''' is set, later calls reuse it as it stands until a caller clears it.
    ''' </summary>
    Public strCitas As String = ""
    'SQL DataSet
    Public Dt19App As DataTable = Nothing
    ''' <summary>
    ''' Dt19wApp1 to Dt19wApp3 are filled by LlenaTablasDeCitas with customer rows at steps 0, 1 and
    ''' 2. LlenaTablasDeCitasVencidas reuses Dt19wApp1.
    ''' </summary>
    Public Dt19wApp1 As DataTable = Nothing
    Public Dt19wApp2 As DataTable = Nothing
    Public Dt19wApp3 As DataTable = Nothing
    ''' <summary>
    ''' Work table for LeePagosPorServicio and for the step lookup in MarcarCita_Cancelada.
    ''' </summary>
    Public Dt19workE As DataTable = Nothing
    ''' <summary>
    ''' Rows found by the DataTable.Select calls in BuscarEnDt, EliminarDelDt,
    ''' Borrar_Minutos_Duplicados and Ubicar_Clash.
    ''' </summary>
    Public Dr() As DataRow
    'Working Fields
    Private wg00 As ClGes00
    Public wg19Att As ClGes19Att = Nothing             'Working: Para Ubicar CodAtte yo CodPater
    Public wg19Cus As ClGes19Cus = Nothing
    'Working Variables
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    ''' <summary>
    ''' When True, Arma_Tablas joins only the attendant row whose code equals a.G19Att, instead of
    ''' every attendant of the appointment.
    ''' </summary>
    Public ApxAttUno As Boolean = False
    ''' <summary>
    ''' When True, Arma_Tablas joins only the customer row for G19Cus. With G19Cus at 0 it joins
    ''' rows with customer code 0.
    ''' </summary>
    Public ApxCusUno As Boolean = False
    ''' <summary>
    ''' ApxSinFac keeps only rows with G19Fact = 0 and wins over ApxConFac, which keeps only rows
    ''' with G19Fact &gt; 0. With both False, a positive G19Fact selects that one value.
    ''' </summary>
    Public ApxSinFac As Boolean = False
    Public ApxConFac As Boolean = False
    ''' <summary>
    ''' Used by the payment readers. While True, only rows with G19Fact = 0 are read.
    ''' </summary>
    Public FiltroFactura As Boolean = True
    ''' <summary>
    ''' Used by LeePagosPor21. While True, only rows whose G21Mon is 0 or NULL are read.
    ''' </summary>
    Public SinValorizar As Boolean = True
    ''' <summary>
    ''' Asks LeeApp to add the time-off rows from Ges19Blk. Arma_TimeOff resets it to False when
    ''' wFehDes is not exactly 10 characters, and the reset lasts for later calls.
    ''' </summary>
    Public AddTimeOff As Boolean = False
    Public TxtError As String = ""
    ''' <summary>
    ''' Date bounds compared as text with a.G19Date. Most filters ignore a bound shorter than 10
    ''' characters.
    ''' </summary>
    Public wFehDes As String = ""
    Public wFehHas As String = ""
    ''' <summary>
    ''' An appointment id range. When either bound is positive and G19Ide is 0, Arma_Filtro uses
    ''' only this range and skips every other condition.
    ''' </summary>
    Public wIdeDes As Integer = 0
    Public wIdeHas As Integer = 0
    ''' <summary>
    ''' Step selector read by AnalisisDeCitas. 99 or more adds no step condition. 9, 10, 11 and 98
    ''' pick preset ranges, and any other value asks for that exact step.
    ''' </summary>
    Public wCualApp As Integer = 99
    Public wDpt As String = ""
    ''' <summary>
    ''' Counted by LeePagosPor21: ConMon21 counts rows with a nonzero G21Mon and ConFactu counts
    ''' rows with a nonzero G19Fact.
    ''' </summary>
    Public ConMon21 As Integer = 0
    Public ConFactu As Integer = 0
    Dim PrgTitulo As String = "clGes19: Customers Chain"
    Dim strCamApp As String = ""
    Dim strCamCus As String = ""
    Dim strCamAtt As String = ""
    'Campos del Registro
    Public G19Ide As Integer = 0
    Public G19Cia As Integer = 0
    Public G19Att As Integer = 0
    Public G19Date As String = ""
    Public G19Tim1 As String = "00:00"
    Public G19Min1 As Integer = 0
    Public G19Tim1E As String = "00:00"
    Public G19StepG As Integer = 0
    Public G19Tex0G As String = " "
    Public G19Tex1 As String = " "
    Public G19Tipo As String = " "
    Public G19Lugar As String = " "
    Public G19CanAtt As Integer = 0
    Public G19CanCus As Integer = 0
    Public G19Cus As Integer = 0
    Public G19Tim2 As String = "00:00"
    Public G19Tim3 As String = "00:00"
    Public G19Tim4 As String = "00:00"
    Public G19Min2 As Integer = 0
    Public G19Min2a As Integer = 0
    Public G19Min3 As Integer = 0
    Public G19Fact As Integer = 0
    Public G19Step As Integer = 0
    Public G19Tex0 As String = " "
    Public G19Tex2 As String = " "
    Public G19User As String = " "
    Public G19FMod As String = ""
    Public G11NamCus As String = " "
    Public G11NamAtt As String = " "
    Public G11NamPag As String = " "
    Public G19AttGru As Integer = 0
    Public G19AttSeq As Integer = 0
    ''' <summary>
    ''' Defaults to 99 until a row with an attendant G19PagoC column is loaded. CargarRegistro sets
    ''' it to 0 when that column is absent.
    ''' </summary>
    Public G19PagoC As Integer = 99
    ''' <summary>
    ''' Id of an appointment that overlaps a time-off block. It is filled only from the query built
    ''' by Arma_TimeOff and is 0 otherwise.
    ''' </summary>
    Public G19Clash As Integer = 0
    Public G10Color As String = " "
    Public G10Dpt As String = " "

    Public Sub New()
        ' The company and today's date come from the shared in-memory setup, so a new record
        ' starts on the current company and day.
        G19Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        G19Date = LanmedexComun.ClinDTMem.wg00.G00Hoy
        G19FMod = LanmedexComun.ClinDTMem.wg00.G00Hoy
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
        ' The attendant and customer helpers are created up front, so ModificarNewLead and
        ' GrabaTodaLaCita can use wg19Att before anything replaces it.
        wg19Att = New ClGes19Att
        wg19Cus = New ClGes19Cus
    End Sub

    Private Sub Arma_Campos_App()
        ' Appointment columns under alias a. G19Clash is a constant 0 here so this list lines up
        ' with the time-off SELECT, which fills it from a join.
        strCamApp = "a.G19Ide, a.G19Cia, a.G19Date, a.G19Tim1, a.G19Min1, a.G19Tim1E, a.G19StepG, G19CanAtt, G19CanCus, 
                       RTrim(a.G19Tex0G) as G19Tex0G,  
                       RTrim(a.G19Tex1) as G19Tex1,  
                       RTrim(a.G19Tipo) as G19Tipo, 
                       RTrim(a.G19Lugar) as G19Lugar,  
                       0 as G19Clash"
    End Sub
    Private Sub Arma_Campos_Cus()
        strCamCus = "b.G19Cus, b.G19Tim2,  b.G19Tim3,  b.G19Tim4, b.G19Min2, b.G19Min2a, b.G19Min3, 
                     b.G19Fact, b.G19Step, 
                       RTrim(b.G19Tex0) as G19Tex0, 
                       RTrim(b.G19Tex2) as G19Tex2,
                       RTrim(b.G19User) as G19User, b.G19FMod"
    End Sub
    Private Sub Arma_Campos_Att()
        strCamAtt = "c.G19Att, c.G19AttSeq, c.G19PagoC"
    End Sub
    Private Sub Arma_Tablas()
        ' Both joins are left joins, so an appointment with no customer or attendant row still
        ' returns, with NULLs in the b and c columns. Ges11 is joined twice, as d for the
        ' attendant name and e for the customer name.
        strTabla = "Ges19App a "
        If ApxCusUno = False Then
            strTabla = strTabla & "Left Join Ges19Cus b On b.G19Ide = a.G19Ide "
        Else
            If G19Cus > 0 Then
                strTabla = strTabla & "Left Join Ges19Cus b On b.G19Ide = a.G19Ide And b.G19Cus = " & G19Cus & " "
            Else
                strTabla = strTabla & "Left Join Ges19Cus b On b.G19Ide = a.G19Ide And b.G19Cus = 0 "
            End If
        End If
        If ApxAttUno = False Then
            strTabla = strTabla & "Left Join Ges19Att c On c.G19Ide = a.G19Ide "
        Else
            strTabla = strTabla & "Left Join Ges19Att c On c.G19Ide = a.G19Ide And c.G19Att = a.G19Att "
        End If
        strTabla = strTabla & "Left Join Ges11 d On d.G11Cod = c.G19Att " &
                           "Left Join Ges11 e On e.G11Cod = b.G19Cus "
    End Sub
    Private Sub Arma_Filtro()
        ' A single id takes precedence. Only the attendant, customer and invoice conditions are
        ' added to it, with no company, date, department or step condition.
        If Me.G19Ide > 0 Then
            strFiltro = "a.G19Ide = " & Me.G19Ide
            Arma_Filtro_Att()
            Arma_Filtro_Cus()
            Arma_Filtro_Fac()
        Else
            If wIdeDes > 0 Or wIdeHas > 0 Then
                strFiltro = "a.G19Ide >= " & wIdeDes & " And a.G19Ide <= " & wIdeHas
                Exit Sub
            End If
            Arma_Filtro_Cia()
            Arma_Filtro_Att()
            Arma_Filtro_Cus()
            Arma_Filtro_Des()
            Arma_Filtro_Has()
            Arma_Filtro_Fac()
            ' G10Dpt exists only when a caller has joined Ges10. LeeApp joins it as g and
            ' LeeAppPorDpt joins it as f.
            If wDpt.Length > 0 Then
                strFiltro = strFiltro & " And G10Dpt = '" & SqlTexto(wDpt) & "'"
            End If
            ' The step condition is applied to the customer row, b.G19Step, not to the appointment
            ' step G19StepG.
            AnalisisDeCitas("b.G19Step")
            strFiltro = strFiltro & strCitas
        End If
    End Sub
    Private Sub Arma_Filtro_Cia()
        ' Replaces strFiltro outright, which is why it runs first and the other Arma_Filtro_
        ' helpers only append to it.
        strFiltro = "a.G19Cia = " & Me.G19Cia
    End Sub
    Private Sub Arma_Filtro_Cus()
        If Me.G19Cus > 0 Then
            strFiltro = strFiltro & " and b.G19Cus = " & Me.G19Cus
        End If
    End Sub
    Private Sub Arma_Filtro_Att()
        If Me.G19Att > 0 Then
            strFiltro = strFiltro & " and c.G19Att = " & Me.G19Att
        End If
    End Sub
    Private Sub Arma_Filtro_Des()
        ' A date shorter than 10 characters is treated as no bound, so a partly typed date adds no
        ' condition.
        If wFehDes.Length < 10 Then Exit Sub
        strFiltro = strFiltro & " and a.G19Date >= '" & SqlTexto(wFehDes) & "'"
    End Sub
    Private Sub Arma_Filtro_Has()
        If wFehHas.Length < 10 Then Exit Sub
        strFiltro = strFiltro & " and a.G19Date <= '" & SqlTexto(wFehHas) & "'"
    End Sub


    Private Sub Arma_Filtro_Fac()
        ' Only one invoice condition is added, checked in this order: ApxSinFac, then ApxConFac,
        ' then a specific G19Fact.
        If ApxSinFac = True Then
            strFiltro = strFiltro & " and G19Fact = 0 "
        Else
            If ApxConFac = True Then
                strFiltro = strFiltro & " and G19Fact > 0 "
            Else
                If Me.G19Fact > 0 Then
                    strFiltro = strFiltro & " and G19Fact = " & Me.G19Fact
                End If
            End If
        End If
    End Sub
    Private Sub Arma_Orden()
        ' "Order by" alone is 8 characters, so any real clause a caller has set is kept, and only
        ' an empty or too short value gets the default.
        If strOrden.Length < 9 Then
            strOrden = "Order by G19Att, G19Date, G19Tim1, G19Ide, G19Cus "
        End If
    End Sub
    Public Sub Arma_TimeOff()
        strTimeOff = ""
        ' Time-off rows need a full start date, because the SELECT below is bounded by both
        ' wFehDes and wFehHas.
        If wFehDes.Length <> 10 Then AddTimeOff = False
        If AddTimeOff = False Then Exit Sub
        ' This SELECT is joined by UNION to the one from Arma_Campos, and UNION pairs columns by
        ' position. Keep the same count and order as strCamApp, strCamCus, strCamAtt and the two
        ' name columns. Time-off rows carry G19Cus 0 and 'N/A' as the customer name. G19Clash gets
        ' the id of an appointment of the same attendant and date that either starts at or before
        ' the block start and ends after it, or starts before the block end and ends after the block
        ' start. Each such appointment gives its own row.
        strTimeOff = "Select 
                      a.G19Ide, a.G19Cia, a.G19Date, a.G19Tim1, a.G19Min1, a.G19Tim1E, a.G19StepG, a.G19CanAtt, a.G19CanCus, 
                      RTrim(a.G19Tex0G) as G19Tex0G,  
                      RTrim(a.G19Tex1) as G19Tex1,  
                      RTrim(a.G19Tipo) as G19Tipo, 
                      RTrim(a.G19Lugar) as G19Lugar,  
                      b.G19Ide as G19Clash,  
                      0 as G19Cus, ' ' as G19Tim2, ' ' as G19Tim3,  ' ' as G19Tim4, 
                      0 as G19Min2, 0 as G19Min2a, 0 as G19Min3, 
                      0 as G19Fact, 
                      a.G19StepG as G19Step, 
                      a.G19Tex0G as G19Tex0, 
                      ' ' as G19Tex2, 
                      ' ' as G19User, ' ' as G19FMod,  
                      a.G19Att, 0 as G19AttSeq, 0 as G19PagoC,  
                      RTrim(G11Nam) + ' ' + Rtrim(G11Ape) as G11NamAtt, 
                      'N/A' as G11NamCus  
                      From Ges19Blk a 
                           Left Join Ges19App b on b.G19Att = a.G19Att and b.G19Date = a.G19Date and 
                                                 ((b.G19Tim1 <= a.G19Tim1  and b.G19Tim1E > a.G19Tim1)  or
							                      (b.G19Tim1 <  a.G19Tim1E and b.G19Tim1E > a.G19Tim1))
                           Left Join Ges11  On G11Cod = a.G19Att "
        ' The company filter is always present. The attendant filter applies only when G19Att is
        ' positive, and the date filter is always both-sided.
        strTimeOff = strTimeOff & "Where a.G19Cia = " & Me.G19Cia
        If Me.G19Att > 0 Then strTimeOff = strTimeOff & " And a.G19Att = " & Me.G19Att
        strTimeOff = strTimeOff & " And a.G19Date >= '" & SqlTexto(wFehDes) & "' and a.G19Date <= '" & SqlTexto(wFehHas) & "' "
    End Sub
    Public Sub LeeApp()
        ' The caller's wCualApp and wFehDes are saved because mode 98 rewrites them for the two
        ' passes and they must be restored afterwards.
        Dim wCualApp1 As Integer = Me.wCualApp
        Dim wFecDes1 As String = Me.wFehDes
        ' Mode 98 runs two SELECTs joined by UNION. The first uses mode 99 with wFehDes set to
        ' wFehHas, so it reads every step on day wFehHas alone. The second uses mode 98 with no
        ' lower date, so it reads steps below 5 up to wFehHas.
        If Me.wCualApp = 98 Then
            Me.wCualApp = 99
            Me.wFehDes = Me.wFehHas
        End If
        Arma_Campos()
        Arma_Tablas()
        ' Added only when a department is asked for, so that the G10Dpt condition from Arma_Filtro
        ' has a column to refer to.
        If wDpt.Length > 0 Then strTabla = strTabla & "Left Join Ges10 g On g.G10Cia = a.G19Cia And g.G10Cod = c.G19Att "
        Arma_Filtro()
        Arma_Orden()
        ' strCampos and strTabla are each built with a trailing space or line break, which is what
        ' separates them from the next keyword here.
        strLibre = "Select " & strCampos & "From " & strTabla & "Where " & strFiltro
        If wCualApp1 = 98 Then
            Me.wCualApp = wCualApp1
            Me.wFehDes = ""
            ' Rebuilds the filter with the restored mode 98 and the emptied lower bound.
            ' AnalisisDeCitas makes the step condition on this pass, because mode 99 left strCitas
            ' empty on the first.
            Arma_Filtro()
            strLibre = strLibre & " UNION Select " & strCampos & "From " & strTabla & "Where " & strFiltro
        End If
        ' Restored before Arma_TimeOff, which needs the caller's own start date to bound the
        ' time-off rows.
        Me.wFehDes = wFecDes1
        If Me.AddTimeOff = True Then
            Arma_TimeOff()
            If strTimeOff.Length > 0 Then strLibre = strLibre & " UNION " & strTimeOff
        End If
        ' The ORDER BY is appended after every UNION part, so it sorts the combined result and
        ' names columns by their output names.
        If strOrden.Length > 0 Then
            strLibre = strLibre & " " & strOrden
        End If
        Existe = False
        ' Existe and the G19 fields reflect only the first row. Callers walk Dt19App for the rest.
        Me.Dt19App = LanmedexComun.Conex.LeerLibre(strLibre)
        If Me.Dt19App.Rows.Count > 0 Then
            Me.Existe = True
            Me.CargarRegistro(Me.Dt19App.Rows(0))
        End If
    End Sub
    Private Sub Arma_Campos()
        Arma_Campos_App()
        Arma_Campos_Cus()
        Arma_Campos_Att()
        ' The two name columns come last, matching the positions of G11NamAtt and G11NamCus in the
        ' time-off SELECT.
        strCampos = strCamApp & ", " & strCamCus & ", " & strCamAtt & ", RTrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape) as G11NamAtt, 
                     RTrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape) as G11NamCus "
    End Sub
    Public Sub LeeAppPorDpt()
        ' Ge1909b: the appointments of each attendant (G19AttGru) with the attendant's colour and
        ' department from Ges10, so wDpt keeps one department.
        Arma_Campos()
        ' G19AttGru repeats the attendant code as a separate column, and f.G10Color and f.G10Dpt
        ' come from the Ges10 join added just below.
        strCampos = strCampos & ", (c.G19Att) as G19AttGru, f.G10Color, f.G10Dpt "
        Arma_Tablas()
        strTabla = strTabla & "Left Join Ges10 f On f.G10Cia = a.G19Cia And f.G10Cod = c.G19Att "
        Arma_Filtro()
        Arma_Orden()
        Existe = False
        ' Goes through LeerDatos with the four parts separately instead of a single free
        ' statement, so no UNION or time-off rows are possible here.
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Me.Dt19App.Rows.Count > 0 Then
            Me.Existe = True
            Me.CargarRegistro(Me.Dt19App.Rows(0))
        End If
    End Sub
    Public Sub LeeSinAtt()
        ' Names the attendant from a.G19Att on the appointment row itself, with no Ges19Att join.
        ' Rows are one per customer.
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges11    d on d.G11Cod = a.G19Att Left Join Ges11    e on e.G11Cod = b.G19Cus "
        strCampos = " a.*, b.*, (a.G19Att) as G19AttGru, (b.G19Min3-b.G19Min2) as G19Min2A, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamCus "
        ' A filter of 6 or more characters left by a caller is used as it stands. Otherwise each
        ' condition is appended with a leading " and ", and the first five characters are removed
        ' at the end.
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If G19Ide > 0 Then
                strFiltro = "a.G19Ide = " & G19Ide
            Else
                If G19Cia > 0 Then strFiltro = strFiltro & " and a.G19Cia = " & G19Cia
                If G19Cus > 0 Then strFiltro = strFiltro & " and b.G19Cus = " & G19Cus
                If G19Att > 0 Then strFiltro = strFiltro & " and a.G19Att = " & G19Att
                If wFehDes.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date >= '" & SqlTexto(wFehDes) & "'"
                If wFehHas.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date <= '" & SqlTexto(wFehHas) & "'"
                AnalisisDeCitas("b.G19Step")
                strFiltro = strFiltro & strCitas
                ' Example: only G19Cia = 3 set gives " and a.G19Cia = 3", which becomes "a.G19Cia
                ' = 3". With nothing set, the filter stays empty.
                If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
            End If
        End If
        LeeComun()
    End Sub
    Public Sub LeePagosPorCust()
        ' Joins the customer amount from Ges21Mon and the payer rows from Ges22Mon, so one
        ' customer can produce several rows, one per payer in G22Pag.
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges21Mon c on c.G21Ide = a.G19Ide and c.G21Cod = b.G19Cus Left Join Ges22Mon d on d.G22Ide = a.G19Ide and d.G22Cod = b.G19Cus Left Join Ges11    e on e.G11Cod = d.G22Pag Left Join Ges11    f on f.G11Cod = b.G19Cus "
        strCampos = " a.*, b.*, G21Mon, G22Pag, G22Mon, G22Rat, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamPag, (Rtrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as G11NamCus "
        ' Built only when strFiltro is empty. Any text left in it, even from another reader, is
        ' used unchanged.
        If strFiltro.Length < 1 Then
            If G19Ide > 0 Then
                strFiltro = "a.G19Ide = " & G19Ide
                If G19Cus > 0 Then strFiltro = strFiltro & " and G19Cus = " & G19Cus
                If FiltroFactura = True Then strFiltro = strFiltro & " and G19Fact = 0"
            Else
                strFiltro = "a.G19Cia = " & G19Cia
                If G19Cus > 0 Then strFiltro = strFiltro & " and G19Cus = " & G19Cus
                ' Both the appointment step and the customer step must be between 5 and 8. This is
                ' the same range as mode 9 in AnalisisDeCitas.
                strFiltro = strFiltro & " and G19StepG >= 5 and G19StepG < 9"
                strFiltro = strFiltro & " and G19Step  >= 5 and G19Step  < 9"
                If FiltroFactura = True Then strFiltro = strFiltro & " and G19Fact = 0"
                If wFehHas.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date <= '" & SqlTexto(wFehHas) & "'"
            End If
        End If
        strOrden = "Order by G19Cus, G19Date, a.G19Ide, G22Pag "
        Existe = False
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Me.Dt19App.Rows.Count > 0 Then
            ' Text columns are trimmed in the table itself, and a value that would be empty
            ' becomes a single space. G11NamPag is set to a space when it is NULL, because a payer
            ' row may be missing.
            For Each wr As DataRow In Dt19App.Rows
                Dim r As String
                r = wr("G19Tex0G") : Me.QuitaBlanco(r) : wr("G19Tex0G") = r
                r = wr("G19Tex1") : Me.QuitaBlanco(r) : wr("G19Tex1") = r
                r = wr("G19Tipo") : Me.QuitaBlanco(r) : wr("G19Tipo") = r
                r = wr("G19Lugar") : Me.QuitaBlanco(r) : wr("G19Lugar") = r
                r = wr("G19Tex0") : Me.QuitaBlanco(r) : wr("G19Tex0") = r
                r = wr("G19Tex2") : Me.QuitaBlanco(r) : wr("G19Tex2") = r
                r = wr("G11NamCus") : Me.QuitaBlanco(r) : wr("G11NamCus") = r
                If IsDBNull(wr("G11NamPag")) Then wr("G11NamPag") = " "
                r = wr("G11NamPag") : Me.QuitaBlanco(r) : wr("G11NamPag") = r
            Next
            ' AcceptChanges keeps these edits from appearing as pending row changes to any later
            ' caller.
            Me.Dt19App.AcceptChanges()
            Me.Existe = True
            Me.CargarRegistro(Me.Dt19App.Rows(0))
        End If
    End Sub
    Public Sub LeePagosPor21()
        ' Starts from the customer rows, alias h, so each returned row is one customer of an
        ' appointment, with its amount from Ges21Mon when one exists.
        strTabla = "Ges19Cus h Left Join Ges19App b on b.G19Ide = h.G19Ide Left Join Ges21Mon c on c.G21Ide = h.G19Ide and c.G21Cod = h.G19Cus Left Join Ges11    f on f.G11Cod = h.G19Cus Left Join Ges11    g on g.G11Cod = b.G19Att "
        strCampos = "b.*, h.*, (Rtrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as G11NamCus, (Rtrim(g.G11Nam) + ' ' + Rtrim(g.G11Ape)) as G11NamAtt, G21Mon "
        If strFiltro.Length < 1 Then
            If G19Ide > 0 Then
                strFiltro = "h.G19Ide = " & G19Ide
                If G19Cus > 0 Then strFiltro = strFiltro & " and G19Cus = " & G19Cus
            Else
                strFiltro = "b.G19Cia = " & G19Cia
                If G19Cus > 0 Then strFiltro = strFiltro & " and G19Cus = " & G19Cus
                If wFehHas.Length >= 10 Then strFiltro = strFiltro & " and b.G19Date <= '" & SqlTexto(wFehHas) & "'"
            End If
            ' The step and invoice conditions are appended on both paths, so even a single-id read
            ' returns only customers in steps 5 to 8.
            strFiltro = strFiltro & " and G19StepG >= 5 and G19StepG < 9"
            strFiltro = strFiltro & " and G19Step  >= 5 and G19Step  < 9"
            If SinValorizar = True Then strFiltro = strFiltro & " and (G21Mon = 0 or G21Mon is NULL) "
            If FiltroFactura = True Then strFiltro = strFiltro & " and G19Fact = 0"
        End If
        strOrden = "Order by G19Cus, G19Date, b.G19Ide "
        Existe = False
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ConMon21 = 0
        ConFactu = 0
        If Me.Dt19App.Rows.Count > 0 Then
            Me.Existe = True
            For Each wr As DataRow In Dt19App.Rows
                ' A missing amount row counts as 0. That value is written back so the comparison
                ' below never meets DBNull.
                If IsDBNull(wr("G21Mon")) Then wr("G21Mon") = 0
                If wr("G21Mon") <> 0 Then ConMon21 = ConMon21 + 1
                If wr("G19Fact") <> 0 Then ConFactu = ConFactu + 1
            Next
            Me.Dt19App.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Reads every row of invoice pFac for the current company. A positive pPag limits it to that
    ''' payer. Results are left only in Dt19App, with no record loaded into the fields.
    ''' </summary>
    Public Sub LeeCitasFacturadas(ByVal pFac As Integer, ByVal pPag As Integer)
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges22Mon c on c.G22Ide = a.G19Ide and c.G22Cod = b.G19Cus Left Join Ges11    f on f.G11Cod = b.G19Cus Left Join Ges11    g on g.G11Cod = a.G19Att Left Join Ges11    h on h.G11Cod = c.G22Pag "
        strCampos = "a.*, b.*, c.*, (Rtrim(f.G11Nam) + ' ' + Rtrim(f.G11Ape)) as G11NamCus, (Rtrim(g.G11Nam) + ' ' + Rtrim(g.G11Ape)) as G11NamAtt, (Rtrim(h.G11Nam) + ' ' + Rtrim(h.G11Ape)) as G11NamPag "
        strFiltro = "a.G19Cia = " & Me.G19Cia & " and G19Fact = " & pFac
        If pPag > 0 Then strFiltro = strFiltro & " and G22Pag = " & pPag
        strOrden = "Order by G19Cus, G19Date, a.G19Ide "
        Existe = False
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub

    Public Sub LeePagosPorServicio()
        ' Inner joins, so only services that have an amount row, a payer row, a customer row and
        ' an appointment are returned.
        strTabla = "Ges21Mon a Join Ges22Mon b on G22Cia = G21Cia and G22Cod = G21Cod and G22Ide = G21Ide Join Ges19Cus d on d.G19Ide = G21Ide and d.G19Cus = G21Cod Join Ges19App e on e.G19Ide = G21Ide "
        strCampos = "a.*, b.*, d.*, e.* "
        strFiltro = "G21Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " and G21Cod = " & Me.G19Cus & " and e.G19Tipo = '" & SqlTexto(Me.G19Tipo) & "'"
        ' Within the company and customer, the highest G21Ide comes first.
        strOrden = "Order by G21Cia, G21Cod, G21Ide desc "
        Existe = False
        Me.Dt19workE = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Me.Dt19workE.Rows.Count > 0 Then
            Me.Existe = True
        End If
    End Sub


    Public Sub LeeCitasPendientes()
        ' Tipo and Lugar are compared upper-cased and trimmed. The default " " trims to empty and
        ' so adds no condition.
        Me.G19Tipo = Me.G19Tipo.Trim.ToUpper
        Me.G19Lugar = Me.G19Lugar.Trim.ToUpper
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges11    d on d.G11Cod = a.G19Att Left Join Ges11    e on e.G11Cod = b.G19Cus "
        strCampos = " a.*, b.G19Cus, G19Step, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamCus, ' ' as DiaLun, ' ' as DiaMar, ' ' as DiaMie, ' ' as DiaJue, ' ' as DiaVie, ' ' as DiaSab, ' ' as DiaDom, ' ' as DiaMes "
        strFiltro = ""
        If G19Ide > 0 Then strFiltro = strFiltro & " and a.G19Ide = " & G19Ide
        If G19Cia > 0 Then strFiltro = strFiltro & " and a.G19Cia = " & G19Cia
        If G19Cus > 0 Then strFiltro = strFiltro & " and b.G19Cus = " & G19Cus
        If G19Att > 0 Then strFiltro = strFiltro & " and a.G19Att = " & G19Att
        If G19Tipo.Length > 0 Then strFiltro = strFiltro & " and a.G19Tipo = '" & SqlTexto(G19Tipo) & "'"
        If G19Lugar.Length > 0 Then strFiltro = strFiltro & " and a.G19Lugar = '" & SqlTexto(G19Lugar) & "'"
        If wFehDes.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date >= '" & SqlTexto(wFehDes) & "'"
        If wFehHas.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date <= '" & SqlTexto(wFehHas) & "'"
        AnalisisDeCitas("b.G19Step")
        strFiltro = strFiltro & strCitas
        If strFiltro.Length > 5 Then strFiltro = strFiltro.Remove(0, 5)
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Cia, b.G19Cus, a.G19Date "
        Existe = False
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Me.Dt19App.Rows.Count > 0 Then
            Me.Existe = True
            For Each wr As DataRow In Dt19App.Rows
                ' DayOfWeek converted to String gives its number, with Sunday as "0" and Monday as
                ' "1". Each row sets only the one Dia column for its weekday, so a Monday gives
                ' DiaLun = "Mo" and leaves the others at " ".
                Dim wFecha As Date = wr("G19Date")
                Dim wDayOfWeek As String = wFecha.DayOfWeek
                Select Case wDayOfWeek
                    Case "1"
                        wr("DiaLun") = "Mo"
                    Case "2"
                        wr("DiaMar") = "Tu"
                    Case "3"
                        wr("DiaMie") = "We"
                    Case "4"
                        wr("DiaJue") = "Th"
                    Case "5"
                        wr("DiaVie") = "Fr"
                    Case "6"
                        wr("DiaSab") = "Sa"
                    Case "0"
                        wr("DiaDom") = "Su"
                End Select
            Next
            Me.Dt19App.AcceptChanges()
        End If
    End Sub
    Private Sub AnalisisDeCitas(ByVal CampoStep As String)
        Dim c As Integer
        ' Only the first call builds the condition. Later calls keep the existing strCitas.
        If strCitas.Length >= 1 Then Exit Sub
        c = wCualApp
        If c >= 99 Then Exit Sub

        Select Case c
            ' Example with CampoStep "b.G19Step" and c = 3: the Case Else branch gives " and
            ' b.G19Step = 3". Case 9 gives steps 5 to 8, 10 gives below 10, 11 gives above 11, and
            ' 98 gives below 5.
            Case 9
                strCitas = " and " & CampoStep & " >= 5 and " & CampoStep & " < 9"
            Case 10
                strCitas = " and " & CampoStep & " < 10"
            Case 11
                strCitas = " and " & CampoStep & " > 11"
            Case 98
                strCitas = " and " & CampoStep & " < 5"
            Case Else
                strCitas = " and " & CampoStep & " = " & wCualApp
        End Select
    End Sub
    Public Sub LeeComun()
        Me.Existe = False
        ' Callers set strTabla, strCampos and strFiltro first. Only an empty order is replaced
        ' with this default.
        If strOrden.Length < 1 Then strOrden = "Order by a.G19Cia, a.G19Att, a.G19Date "
        Me.Dt19App = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Me.Dt19App.Rows.Count > 0 Then
            Me.Existe = True
            CargarRegistro(Dt19App.Rows(0))
        End If
    End Sub


    Public Sub LeeCanCus()
        G19CanCus = 0
        strTabla = "Ges19Cus"
        strCampos = "Count(*) as wCanti "
        strFiltro = "G19Ide = " & Me.G19Ide
        ' Counts every customer row of the appointment, whatever its step, and stores the count in
        ' G19CanCus.
        G19CanCus = LanmedexComun.Conex.LeerUnDato(strTabla, strCampos, strFiltro)
    End Sub
    Public Sub LlenaTablasDeCitas()
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges11    d on d.G11Cod = a.G19Att Left Join Ges11    e on e.G11Cod = b.G19Cus "
        strCampos = " a.*, b.*, (a.G19Att) as G19AttGru, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamCus "
        strOrden = "Order by a.G19Date, a.G19Tim1 "
        ' Only this first read, step 0, is limited by wFehHas. The step 1 and step 2 reads below
        ' replace strFiltro without a date.
        strFiltro = "a.G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " and b.G19Step = 0"
        If wFehHas.Length >= 10 Then strFiltro = strFiltro & " and a.G19Date <= '" & SqlTexto(wFehHas) & "'"
        Me.Dt19wApp1 = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        strFiltro = "a.G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " and b.G19Step = 1"
        Me.Dt19wApp2 = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        strFiltro = "a.G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " and b.G19Step = 2"
        Me.Dt19wApp3 = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    Public Sub LlenaTablasDeCitasVencidas()
        strTabla = "Ges19App a Left Join Ges19Cus b on b.G19Ide = a.G19Ide Left Join Ges11    d on d.G11Cod = a.G19Att Left Join Ges11    e on e.G11Cod = b.G19Cus "
        strCampos = " a.*, b.*, (a.G19Att) as G19AttGru, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt, (Rtrim(e.G11Nam) + ' ' + Rtrim(e.G11Ape)) as G11NamCus "
        strOrden = "Order by a.G19Date, a.G19Tim1 "
        ' Reads customer rows at steps 0 to 2 whose appointment date is today or earlier, compared
        ' as text against G00Hoy.
        strFiltro = "a.G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " and b.G19Step <= 2 and a.G19Date <= '" & LanmedexComun.ClinDTMem.wg00.G00Hoy & "'"
        Me.Dt19wApp1 = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub

    'Transferencia de Datos  : GENERAL
    Public Sub CargarRegistro(ByRef wr As DataRow)
        ' These appointment columns must be present. A missing one raises an exception out of this
        ' method. The later groups are optional, and each is read inside its own Try.
        G19Ide = wr("G19Ide")
        G19Cia = wr("G19Cia")

        G19Date = wr("G19Date")
        G19Tim1 = wr("G19Tim1")
        G19Min1 = wr("G19Min1")
        G19Tim1E = wr("G19Tim1E")
        G19StepG = wr("G19StepG")
        G19Tex0G = wr("G19Tex0G")
        G19Tex1 = wr("G19Tex1")
        G19Tipo = wr("G19Tipo")
        G19Lugar = wr("G19Lugar")
        G19CanAtt = wr("G19CanAtt")
        G19CanCus = wr("G19CanCus")
        ' A row with no customer columns sets G19Cus to 0 and refreshes the audit fields. Values
        ' already read before a failing column are kept.
        Try
            G19Cus = wr("G19Cus")
            G19Tim2 = wr("G19Tim2")
            G19Tim3 = wr("G19Tim3")
            G19Tim4 = wr("G19Tim4")
            G19Min2 = wr("G19Min2")
            G19Min2a = wr("G19Min2a")
            G19Min3 = wr("G19Min3")
            G19Fact = wr("G19Fact")
            G19Step = wr("G19Step")
            G19Tex0 = wr("G19Tex0")
            G19Tex2 = wr("G19Tex2")
            G19User = wr("G19User")
            G19FMod = wr("G19FMod")
        Catch ex As Exception
            G19Cus = 0
            Me.PonAuditoria()
        End Try
        Try
            G19Att = wr("G19Att")
        Catch ex As Exception
            G19Att = 0
        End Try
        Try
            G19AttSeq = wr("G19AttSeq")
            G19PagoC = wr("G19PagoC")
        Catch ex As Exception
            G19AttSeq = 0
            G19PagoC = 0
        End Try
        Try
            G19Clash = wr("G19Clash")
        Catch ex As Exception
            G19Clash = 0
        End Try
        Try
            ' A NULL name is replaced with a space in the row itself, so the String assignment
            ' does not fail and the table shows the same value.
            If IsDBNull(wr("G11NamCus")) Then wr("G11NamCus") = " "
            G11NamCus = wr("G11NamCus")
        Catch ex As Exception
            G11NamCus = " "
        End Try
        Try
            If IsDBNull(wr("G11NamAtt")) Then wr("G11NamAtt") = " "
            G11NamAtt = wr("G11NamAtt")
        Catch ex As Exception
            G11NamAtt = " "
        End Try
        Try
            If IsDBNull(wr("G11NamPag")) Then wr("G11NamPag") = " "
            G11NamPag = wr("G11NamPag")
        Catch ex As Exception
            G11NamPag = " "
        End Try
        Try
            ' A missing or empty colour falls back to "#000000".
            If IsDBNull(wr("G10Color")) Then wr("G10Color") = "#000000"
            G10Color = wr("G10Color")
            If G10Color.Length < 1 Then G10Color = "#000000"
        Catch ex As Exception
            G10Color = "#000000"
        End Try
        Try
            If IsDBNull(wr("G10Dpt")) Then wr("G10Dpt") = " "
            G10Dpt = wr("G10Dpt")
            If G10Dpt.Length < 1 Then G10Dpt = " "
        Catch ex As Exception
            G10Dpt = " "
        End Try
    End Sub
    Public Sub GrabaTodaLaCita(ByRef pw19att As ClGes19Att)
        wg19Att = pw19att
        Me.HayError = False
        ' Needs at least one attendant row and at least one customer row in Dt19App. Otherwise it
        ' sets HayError with TxtError and writes nothing.
        Me.G19CanAtt = wg19Att.Dt19Att.Rows.Count
        If Me.G19CanAtt < 1 Then
            TxtError = "ClGes19: (G19CanAtt = 0)"
            HayError = True
            Exit Sub
        End If
        ' The first attendant row becomes the appointment's own attendant.
        Me.G19Att = wg19Att.Dt19Att(0).Item("G19Att")
        Me.G19CanCus = Me.Dt19App.Rows.Count
        If Me.G19CanCus < 1 Then
            TxtError = "ClGes19: (G19CanCus = 0)"
            HayError = True
            Exit Sub
        End If
        ' Writes in this order: the appointment row (which gets its id here when G19Ide is 0),
        ' then each customer row, then the attendant rows stamped with that id. The children need
        ' the id the first step assigns.
        Me.GrabaRegApp()
        If Me.HayError = True Then Exit Sub
        Me.GrabarTodoElDt()
        wg19Att.ColocarIDEaTodos(Me.G19Ide)
        wg19Att.GrabarTodoElDt()
    End Sub
    Public Sub GrabaRegApp()
        Me.HayError = False
        ' A zero company or id is filled in before the insert. If no id can be obtained, HayError
        ' stops the write.
        If Me.G19Cia = 0 Then Me.G19Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        If Me.G19Ide = 0 Then DameNroApp()
        If Me.HayError = True Then Exit Sub
        ' Called with G19StepG and G19Tex0G before the value list is built, so whatever it leaves
        ' in G19Tex0G is what gets written.
        LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)
        strTabla = "Ges19App"
        strCampos = "(G19Ide, G19Cia, G19Att, G19Date, G19Tim1, G19Min1, G19Tim1E, G19StepG, G19Tex0G, G19Tex1, G19Tipo, G19Lugar, G19CanCus, G19CanAtt)"
        ' G19Min1 is wrapped in quotes, unlike the other numbers.
        strValores = "(" & G19Ide & "; " & G19Cia & "; " & G19Att & "; '" & SqlTexto(G19Date) & "'; '" & SqlTexto(G19Tim1) & "'; '" & G19Min1 & "'; '" & SqlTexto(G19Tim1E) & "'; " & G19StepG & "; '" & SqlTexto(G19Tex0G) & "'; '" & SqlTexto(G19Tex1) & "'; '" & SqlTexto(G19Tipo) & "'; '" & SqlTexto(G19Lugar) & "'; " & G19CanCus & "; " & G19CanAtt & ")"
        ' The swap skips quoted text, so a semicolon inside any text value reaches WritDatos as
        ' typed, e.g. "a;b" stays "a;b".
        strValores = Separadores(strValores)
        Me.IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub GrabaRegCus()
        Me.HayError = False
        If Me.HayError = True Then Exit Sub

        LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19Step, G19Tex0)
        Me.PonAuditoria()
        ' A new customer row is always inserted as not invoiced, whatever G19Fact held.
        G19Fact = 0
        strTabla = "Ges19Cus"
        strCampos = "(G19Ide, G19Cus, G19Tim2, G19Tim3, G19Tim4, G19Min2, G19Min2a, G19Min3, G19Fact, G19Step, G19Tex0, G19Tex2, G19User, G19FMod)"
        strValores = "(" & G19Ide & "; " & G19Cus & "; '" & SqlTexto(G19Tim2) & "'; '" & SqlTexto(G19Tim3) & "'; '" & SqlTexto(G19Tim4) & "'; " & G19Min2 & "; " & G19Min2a & "; " & G19Min3 & "; " & G19Fact & "; " & G19Step & "; '" & SqlTexto(G19Tex0) & "'; '" & SqlTexto(G19Tex2) & "'; '" & SqlTexto(G19User) & "'; '" & SqlTexto(G19FMod) & "')"
        strValores = Separadores(strValores)
        Me.IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub ModificarNewLead()
        ' Loads the attendant rows for this appointment only when none are held yet.
        If wg19Att.Dt19Att Is Nothing Then
            wg19Att.G19Ide = G19Ide
            wg19Att.LeeReg()
        End If
        If wg19Att.Dt19Att.Rows.Count > 0 Then
            ' Only when the first attendant differs from the stored one is Ges19App updated, and
            ' then only its G19Att column.
            If wg19Att.Dt19Att.Rows(0).Item("G19Att") <> G19Att Then
                G19Att = wg19Att.Dt19Att.Rows(0).Item("G19Att")
                strTabla = "Ges19App" : strValores = "G19Att = " & G19Att : strFiltro = "G19IDE = " & G19Ide
                ModificarInterno()
            End If
        End If
    End Sub

    Public Sub ModificarRegApp()
        LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)
        strTabla = "Ges19App"
        ' Rewrites every appointment column except the id, so every field must hold current values
        ' before this call.
        strValores = "G19Cia = " & G19Cia & "; G19Att = " & G19Att & "; G19Date = '" & SqlTexto(G19Date) & "'; G19Tim1 = '" & SqlTexto(G19Tim1) & "'; G19Min1 = " & G19Min1 & "; G19Tim1E = '" & SqlTexto(G19Tim1E) & "'; G19StepG = " & G19StepG & "; G19Tex0G = '" & SqlTexto(G19Tex0G) & "'; G19Tex1 = '" & SqlTexto(G19Tex1) & "'; G19Tipo = '" & SqlTexto(G19Tipo) & "'; G19Lugar = '" & SqlTexto(G19Lugar) & "'; G19CanAtt = " & G19CanAtt & "; G19CanCus = " & G19CanCus
        strFiltro = "G19IDE = " & G19Ide
        ModificarInterno()
    End Sub
    Public Sub ModificarRegCus()
        LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19Step, G19Tex0)
        Me.PonAuditoria()
        strTabla = "Ges19Cus"
        strValores = "G19Tim2 = '" & SqlTexto(G19Tim2) & "'; G19Tim3 = '" & SqlTexto(G19Tim3) & "'; G19Tim4 = '" & SqlTexto(G19Tim4) & "'; G19Min2 = " & G19Min2 & "; G19Min2a = " & G19Min2a & "; G19Min3 = " & G19Min3 & "; G19Fact = " & G19Fact & "; G19Step = " & G19Step & "; G19Tex0 = '" & SqlTexto(G19Tex0) & "'; G19Tex2 = '" & SqlTexto(G19Tex2) & "'; G19User = '" & SqlTexto(G19User) & "'; G19FMod = '" & SqlTexto(G19FMod) & "'"
        ' A caller-set filter of 6 or more characters decides which customer rows change.
        ' Otherwise it is this appointment, narrowed to G19Cus when that is positive.
        If strFiltro.Length < 6 Then
            strFiltro = "G19IDE = " & G19Ide
            If G19Cus > 0 Then strFiltro = strFiltro & " and G19Cus = " & G19Cus
        End If
        ModificarInterno()
    End Sub
    Public Sub PasoFinalCitasEnDt(ByRef pDt As DataTable)
        ' For each row dated today or earlier, the customer row is closed at step 5 using the
        ' planned end and duration, and then the appointment step is set to 5. Rows dated after
        ' today are skipped.
        For Each dtr As DataRow In pDt.Rows
            G19Ide = dtr("G19Ide")
            G19Date = dtr("G19Date")
            G19Min1 = dtr("G19Min1")
            G19Tim1E = dtr("G19Tim1E")
            ' G19Date is compared with G00Hoy as text.
            If G19Date > LanmedexComun.ClinDTMem.wg00.G00Hoy Then Continue For
            G19Cus = dtr("G19Cus")
            G19Tim4 = G19Tim1E
            ' The planned duration G19Min1 becomes both G19Min2 and G19Min3. G19Min2a keeps
            ' whatever value the instance already holds.
            G19Min2 = G19Min1
            G19Min3 = G19Min1
            G19Step = 5
            LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19Step, G19Tex0)
            Me.PonAuditoria()
            strTabla = "Ges19Cus"
            strValores = "G19Tim4 = '" & SqlTexto(G19Tim4) & "'; G19Min2 =  " & G19Min2 & "; G19Min2a =  " & G19Min2a & "; G19Min3 =  " & G19Min3 & "; G19Step = " & G19Step & "; G19Tex0 = '" & SqlTexto(G19Tex0) & "'; G19User = '" & SqlTexto(G19User) & "'; G19FMod = '" & SqlTexto(G19FMod) & "'"
            strFiltro = "G19IDE = " & G19Ide & " and G19Cus = " & G19Cus
            ModificarInterno()
            strTabla = "Ges19App" : strValores = "G19StepG = " & G19Step & "; G19Tex0g = '" & SqlTexto(G19Tex0) & "'" : strFiltro = "G19IDE = " & G19Ide
            ModificarInterno()
        Next
    End Sub

    Public Sub PasoFinalCitaOk()
        G19Step = 5
        ' Only customer rows at steps 1 to 5 become step 5. Rows at step 0 or above 5 are left
        ' alone.
        strFiltro = "G19IDE = " & Me.G19Ide & " and G19Step >= 1 and G19Step <= 5"
        Call Me.ModificarRegCus()
        ' The customer count is refreshed before the appointment row is rewritten, so G19CanCus
        ' matches the rows now stored.
        Call Me.LeeCanCus()
        G19StepG = 5
        LanmedexComun.ClinDTMem.wg03s.Buscar_Step_Texto(G19StepG, G19Tex0G)

        strTabla = "Ges19App" : strValores = "G19StepG = " & G19StepG & "; G19Tex0G = '" & SqlTexto(G19Tex0G) & "'; G19Tex1 = '" & SqlTexto(G19Tex1) & "'; G19Tipo = '" & SqlTexto(G19Tipo) & "'; G19Lugar = '" & SqlTexto(G19Lugar) & "'; G19CanCus = " & G19CanCus
        strFiltro = "G19IDE = " & G19Ide
        ModificarInterno()
    End Sub
    Public Sub MarcarCita_Done(ByVal pCus As Integer)
        G19Step = 5
        ' Only customer rows below step 5 are changed. A positive pCus limits the change to that
        ' customer.
        strFiltro = "G19IDE = " & Me.G19Ide & " and G19Step < 5"
        If pCus > 0 Then strFiltro = strFiltro & " and G19Cus = " & pCus
        Call Me.ModificarRegCus()
        G19StepG = G19Step
        ' The appointment is then written in full with G19StepG at 5.
        ModificarRegApp()
    End Sub
    Public Sub MarcarCita_Cancelada(ByVal pStep As Integer, ByVal pCus As Integer)
        G19Step = pStep
        G19Tim3 = "00:00"
        G19Tim4 = "00:00"
        G19Min2 = 0
        ' The actual minutes are cleared, so G19Min3 ends up equal to G19Min2a alone.
        G19Min3 = G19Min2 + G19Min2a
        strFiltro = "G19IDE = " & Me.G19Ide & " And G19Step < 5"
        If pCus > 0 Then strFiltro = strFiltro & " and G19Cus = " & pCus
        Call Me.ModificarRegCus()
        G19StepG = Me.G19Step
        ' With a single customer, that customer's new step becomes the appointment step straight
        ' away.
        If G19CanCus < 2 Then
            ModificarRegApp()
            Exit Sub
        End If
        strLibre = "Select G19Ide, G19Step From Ges19Cus Where G19Ide =" & G19Ide & " Order by G19Step"
        Dt19workE = LanmedexComun.Conex.LeerLibre(strLibre)
        ' With several customers, G19StepG takes the lowest step among the appointment's customer
        ' rows. For example, steps 3 and 7 give 3.
        If Dt19workE.Rows.Count > 0 Then G19StepG = Dt19workE.Rows(0).Item("G19Step")
    End Sub
    Public Sub ReactivarCita(ByVal pCus As Integer)
        ' Returns the customer to step 0 with the planned start G19Tim1 and duration G19Min1.
        ' G19Tim4 is derived from G19Tim3 and G19Min2.
        G19Step = 0
        G19Tim2 = G19Tim1
        G19Tim3 = G19Tim1
        G19Min2 = G19Min1
        G19Min2a = 0
        G19Min3 = G19Min2 + G19Min2a
        G19Tim4 = LanmedexComun.ClinDTMem.SumarMinutosAHoras(G19Tim3, G19Min2)
        strFiltro = "G19IDE = " & Me.G19Ide
        If pCus > 0 Then strFiltro = strFiltro & " and G19Cus = " & pCus
        Call Me.ModificarRegCus()
        G19StepG = Me.G19Step
        ModificarRegApp()
    End Sub
    Public Sub ModificarInterno()
        Me.IOerror = False
        ' Assignment lists are written with ";" between columns. Outside quoted text, commas are
        ' turned into periods and ";" into ",". A comma typed inside a text value reaches
        ' UpdaDatos as typed, e.g. "Smith, J" stays "Smith, J".
        strValores = Separadores(strValores)
        ' IOerror takes the value returned by UpdaDatos.
        Me.IOerror = LanmedexComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    Public Sub Eliminar_Citas_Pdtes(ByVal pCod As Integer)
        strFiltro = ""
        If pCod < 1 Then Exit Sub
        ' pCod is matched both as an attendant in Ges19Att and as a customer in Ges19Cus. In both
        ' cases only appointments whose G19StepG is 0 are affected.
        strDelete = "DELETE a 
                    From Ges19Att a
                    Inner Join Ges19App c on c.G19Ide = a.G19Ide
                    where a.G19Att = " & pCod & " and c.G19StepG = 0"
        Call EliminarComun()
        strDelete = "DELETE b 
                    From Ges19Cus b
                    Inner Join Ges19App c on c.G19Ide = b.G19Ide
                    where b.G19Cus = " & pCod & " and c.G19StepG = 0"
        Call EliminarComun()
        'Repara SQL
        Repara_SQL_Eli()
    End Sub
    Public Sub EliminarRegApp()
        If G19Ide <= 0 Then Exit Sub
        ' The same id filter is used on all three tables, so the appointment and all its customer
        ' and attendant rows are removed. A zero or negative id removes nothing.
        strDelete = "Ges19App" : strFiltro = "G19Ide = " & Me.G19Ide
        Call EliminarComun()
        strDelete = "Ges19Cus"
        Call EliminarComun()
        strDelete = "Ges19Att"
        Call EliminarComun()
    End Sub

    Public Sub EliminarRegCus()
        strDelete = "Ges19Cus"
        ' As in LeeSinAtt, the leading " And " is removed. With no id and no customer set, the
        ' filter stays empty.
        If strFiltro.Length < 6 Then
            strFiltro = ""
            If Me.G19Ide > 0 Then strFiltro &= " And G19Ide = " & Me.G19Ide
            If Me.G19Cus > 0 Then strFiltro &= " And G19Cus = " & Me.G19Cus
            If strFiltro.Length() > 5 Then strFiltro = strFiltro.Remove(0, 5)
        End If
        Call EliminarComun()
    End Sub

    Public Sub EliminarComun()
        ' Anything under 4 characters is taken as no table or statement, and nothing runs.
        If strDelete.Length < 4 Then Exit Sub
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strDelete, strFiltro)
    End Sub
    Public Sub UbicarCitasSinClientes()
        ' With the left join, counting b.G19Ide gives 0 for an appointment without customer rows,
        ' because NULLs are not counted. The statement is only stored in strTabla.
        strTabla = "Select a.G19Ide As w19Ide, a.G19CanCus As w19CanCus, count(b.G19Ide) As NewCanCus 
                   From GES19APP a
                   Left Join GES19CUS b ON b.G19Ide=a.G19Ide
                   Group by a.G19Ide, a.G19CanCus Order by a.G19Ide;"
    End Sub
    'Sub Grabadas-->
    Private Sub DameNroApp()
        ' G19Ide is passed to ClGes00.DameNroApp. If it is still 0 afterwards, the error flag
        ' stops GrabaRegApp.
        wg00 = New ClGes00
        wg00.DameNroApp(G19Ide)
        If G19Ide = 0 Then TxtError = "Can't Asignate Unique ID" : HayError = True
    End Sub
    ''' <summary>
    ''' Adds the current fields as a new row of Dt19App, which must already have these columns.
    ''' AcceptChanges marks the row as unchanged.
    ''' </summary>
    Public Sub AgregarAlDtApp()     '(Sin Validar PK's)
        Me.HayError = False
        Dim dRow As DataRow = Me.Dt19App.NewRow
        dRow("G19Ide") = Me.G19Ide
        dRow("G19Cia") = Me.G19Cia
        dRow("G19Att") = Me.G19Att
        dRow("G19Date") = Me.G19Date
        dRow("G19Tim1") = Me.G19Tim1
        dRow("G19Min1") = Me.G19Min1
        dRow("G19Tim1E") = Me.G19Tim1E
        dRow("G19StepG") = Me.G19StepG
        dRow("G19Tex0G") = Me.G19Tex0G
        dRow("G19Tex1") = Me.G19Tex1
        dRow("G19Tipo") = Me.G19Tipo
        dRow("G19Lugar") = Me.G19Lugar
        dRow("G19CanAtt") = Me.G19CanAtt
        dRow("G19CanCus") = Me.G19CanCus
        dRow("G19Cus") = Me.G19Cus
        dRow("G19Tim2") = Me.G19Tim2
        dRow("G19Tim3") = Me.G19Tim3
        dRow("G19Tim4") = Me.G19Tim4
        dRow("G19Min2") = Me.G19Min2
        dRow("G19Min3") = Me.G19Min3
        dRow("G19Fact") = Me.G19Fact
        dRow("G19Step") = Me.G19Step
        dRow("G19Tex0") = Me.G19Tex0
        dRow("G19Tex2") = Me.G19Tex2
        dRow("G19User") = Me.G19User
        dRow("G19FMod") = Me.G19FMod
        dRow("G11NamAtt") = Me.G11NamAtt
        dRow("G11NamCus") = Me.G11NamCus
        Me.Dt19App.Rows.Add(dRow)
        Me.Dt19App.AcceptChanges()
    End Sub

    Public Sub GrabarTodoElDt()
        Me.HayError = False
        If Me.Dt19App Is Nothing Then Exit Sub
        If Me.Dt19App.Rows.Count <= 0 Then Exit Sub
        ' Each row of Dt19App is written as a customer of the current appointment. The customer
        ' step and text are forced to the appointment's G19StepG and G19Tex0G.
        For Each wRow As Object In Me.Dt19App.Rows
            Me.G19Cus = wRow("G19Cus")
            Me.G19Tim2 = wRow("G19Tim2")
            Me.G19Tim3 = wRow("G19Tim3")
            Me.G19Tim4 = wRow("G19Tim4")
            Me.G19Min2 = wRow("G19Min2")
            Me.G19Min3 = wRow("G19Min3")
            Me.G19Fact = wRow("G19Fact")
            Me.G19Step = Me.G19StepG
            Me.G19Tex0 = Me.G19Tex0G
            Me.G19Tex2 = wRow("G19Tex2")
            Me.G19User = wRow("G19User")
            Me.G19FMod = wRow("G19FMod")
            ' Unset times and minutes fall back to the appointment's. Example: with G19Tim1
            ' "10:00" and G19Tim1E "10:45", a row holding "00:00" gets G19Tim2 "10:00" and G19Tim4
            ' "10:45".
            If Me.G19Tim2 = "00:00" Then Me.G19Tim2 = Me.G19Tim1
            If Me.G19Tim3 = "00:00" Then Me.G19Tim3 = Me.G19Tim1
            If Me.G19Tim4 = "00:00" Then Me.G19Tim4 = Me.G19Tim1E
            If Me.G19Min2 = 0 Then Me.G19Min2 = Me.G19Min1
            If Me.G19Min3 = 0 Then Me.G19Min3 = Me.G19Min1
            Me.GrabaRegCus()
        Next
    End Sub
    Public Sub EliminarDelDt(ByRef pDTable As DataTable)
        Me.Existe = False
        If pDTable Is Nothing Then Exit Sub
        If pDTable.Rows.Count() <= 0 Then Exit Sub
        ' Only the first row matching the current G19Ide and G19Cus is deleted. Existe tells
        ' whether one was found.
        strFiltro = "G19Ide = " & G19Ide & " and G19Cus = " & G19Cus
        Me.Dr = pDTable.Select(strFiltro)
        If Me.Dr.Length > 0 Then
            Me.Dr(0).Delete()
            Me.Existe = True
            pDTable.AcceptChanges()
        End If
    End Sub
    Public Sub BuscarEnDt(ByRef pDTable As DataTable, ByVal pIde As Integer, ByVal pCus As Integer)
        Me.Existe = False
        If pDTable Is Nothing Then Exit Sub
        If pDTable.Rows.Count() <= 0 Then Exit Sub
        ' Loads the first row matching pIde and pCus into the fields. Existe stays False when none
        ' matches.
        strFiltro = "G19Ide = " & pIde & " and G19Cus = " & pCus
        Me.Dr = pDTable.Select(strFiltro)
        If Me.Dr.Length > 0 Then
            Me.Existe = True
            Me.CargarRegistro(Me.Dr(0))
        End If
    End Sub

    Public Function CitasPorHora_1(ByVal pDateD As String, ByVal pDateH As String) As DataTable
        Dim dtWori As DataTable
        Dim wTabla As String = "Ges19App "
        ' Returns one row with the earliest start and the latest end of the company's appointments
        ' in the date range.
        Dim wCampos As String = "Min(G19Tim1) as G19Tim1, Max(G19Tim1E) as G19Tim1E "
        Dim wFiltro As String = "G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " And G19Date >= '" & SqlTexto(pDateD) & "' And G19Date <= '" & SqlTexto(pDateH) & "' "
        dtWori = LanmedexComun.Conex.LeerDatos(wTabla, wCampos, wFiltro, "")
        Return dtWori
    End Function
    Public Function CitasPorAtte_1(ByVal pDateD As String, ByVal pDateH As String, ByVal pDpt As String) As DataTable
        Dim dtWori As DataTable
        Dim wTabla As String = "Ges19App           a Left Join Ges19Att b on b.G19Ide = a.G19Ide Left Join Ges10    c on c.G10Cia = a.G19Cia and c.G10Cod = b.G19Att Left Join Ges11    d on d.G11Cod = b.G19Att "
        Dim wCampos As String = "b.G19Att, RTrim(d.G11Nam) as G11NamAtt, c.G10Color, c.G10Dpt "
        Dim wFiltro As String = "a.G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " And G19Date >= '" & SqlTexto(pDateD) & "' And G19Date <= '" & SqlTexto(pDateH) & "' "
        If pDpt.Length > 0 Then wFiltro = wFiltro & " and G10Dpt = '" & SqlTexto(pDpt) & "' "
        ' Grouping yields one row per attendant who has an appointment in the range, with name,
        ' colour and department. A non-empty pDpt keeps one department.
        Dim wOrder As String = "Group by b.G19Att, d.G11Nam, c.G10Color, c.G10Dpt Order by b.G19Att "
        dtWori = LanmedexComun.Conex.LeerDatos(wTabla, wCampos, wFiltro, wOrder)
        Return dtWori
    End Function
    Public Function CitasPorDetall(ByVal pDateD As String, ByVal pDateH As String) As DataTable
        Dim dtWori As DataTable
        strOrden = " Order by G19Att, G19Tim1, G19Date, G19Cus "
        ' strFiltro here starts with "Where", so it is reused as it stands in both parts of the
        ' UNION below.
        strFiltro = "Where  G19Cia = " & LanmedexComun.ClinDTMem.wg01.G01CIA & " And G19Date >= '" & SqlTexto(pDateD) & "' And G19Date <= '" & SqlTexto(pDateH) & "' "
        strLibre = "Select a.G19Ide, b.G19Att, c.G19Cus, G11Nam, G11APE, G19date, G19tim1, G19tim1e, G19Tipo, G19Lugar
                    From    Ges19App a 
                            Left Join Ges19Att b On b.G19Ide = a.G19Ide 
                            Left Join Ges19Cus c On c.G19Ide = a.G19Ide 
                            Left Join Ges11    d On d.G11Cod = c.G19Cus " & strFiltro & "and G19StepG < 10"
        dtWori = LanmedexComun.Conex.LeerLibre(strLibre)
        ' When there are no appointments, the time-off rows are not read at all.
        If dtWori.Rows.Count < 1 Then Return dtWori
        ' The second part adds the Ges19Blk blocks as rows with customer 0 and the name "Time
        ' Off". The appointment part is read again in the same statement, and the ORDER BY at the
        ' end sorts both parts together.
        strLibre = strLibre & " UNION 
                    Select  G19Ide, G19Att, 0 as G19Cus, 'Time' as G11Nam, 'Off' as G11APE, G19date, G19tim1, G19tim1e, G19Tipo, G19Lugar
                    From    Ges19Blk " & strFiltro & strOrden
        dtWori = LanmedexComun.Conex.LeerLibre(strLibre)
        Return dtWori
    End Function
    Public Sub Borrar_Minutos_Duplicados(ByRef pDTable As DataTable, ByVal pIde As Integer)
        Dim wIde As Integer = pIde
        Dim wAtt As Integer = 0
        Dim wCus As Integer = 0
        Dim strWFil As String = "G19Ide = " & wIde
        Dim strWOrd As String = "Order by G19Ide, G19Att, G19Cus"
        Dim i As Integer
        ' Among rows of the same appointment, a row whose attendant or customer equals those of
        ' the row before it gets its minutes set to 0. Example: rows (attendant 4, customer 7)
        ' then (4, 9) zero the second row. wAtt and wCus start at 0, so the first row is zeroed
        ' only when its attendant or customer is 0.
        If pDTable.Rows.Count < 1 Then Exit Sub
        Dr = pDTable.Select(strWFil, strWOrd)
        If Dr.Length > 1 Then
            Existe = True
            For i = 0 To Dr.Length - 1
                If Dr(i).Item("G19Att") = wAtt Or Dr(i).Item("G19Cus") = wCus Then
                    Dr(i).Item("G19Min2") = 0
                    Dr(i).Item("G19Min2a") = 0
                    Dr(i).Item("G19Min3") = 0
                End If
                wAtt = Dr(i).Item("G19Att")
                wCus = Dr(i).Item("G19Cus")
            Next
            pDTable.AcceptChanges()
        End If
    End Sub

    Public Sub Ubicar_Clash()
        If Dt19App Is Nothing Then Exit Sub
        If Dt19App.Rows.Count < 1 Then Exit Sub
        Dim strWFil As String = "G19Ide = 0"
        ' Rows with G19Ide = 0 and a positive G19Clash show the clashing appointment id in G19Tipo
        ' and "Clash" in G19Lugar.
        Dr = Dt19App.Select(strWFil)
        If Dr.Length > 0 Then
            For j As Integer = 0 To Dr.Length - 1
                If IsDBNull(Dr(j).Item("G19Clash")) = True Then Continue For
                If Dr(j).Item("G19Clash") > 0 Then
                    Dr(j).Item("G19Tipo") = Dr(j).Item("G19Clash")
                    Dr(j).Item("G19Lugar") = "Clash"
                End If
            Next
            Dt19App.AcceptChanges()
        End If
    End Sub
    Public Sub EliminarEspaciosEnDt(ByRef pDTable As DataTable)
        If pDTable Is Nothing Then
        ElseIf pDTable.Rows.Count <= 0 Then
        Else
            ' The same trimming as in LeePagosPorCust: empty or blank text becomes a single space.
            For Each wRPar As DataRow In pDTable.Rows
                Dim r As String
                r = wRPar("G19Tex0G") : Me.QuitaBlanco(r) : wRPar("G19Tex0G") = r
                r = wRPar("G19Tex1") : Me.QuitaBlanco(r) : wRPar("G19Tex1") = r
                r = wRPar("G19Tipo") : Me.QuitaBlanco(r) : wRPar("G19Tipo") = r
                r = wRPar("G19Lugar") : Me.QuitaBlanco(r) : wRPar("G19Lugar") = r
                r = wRPar("G19Tex0") : Me.QuitaBlanco(r) : wRPar("G19Tex0") = r
                r = wRPar("G19Tex2") : Me.QuitaBlanco(r) : wRPar("G19Tex2") = r
            Next
            pDTable.AcceptChanges()
        End If
    End Sub
    Private Sub QuitaBlanco(ByRef wDato As String)
        Try
            ' Example: "  ab " becomes "ab" and "   " becomes " ". A Nothing value makes .Length
            ' throw, the empty Catch swallows it, and the value stays Nothing.
            If wDato.Length < 1 Then
                wDato = " "
            Else
                wDato = wDato.Trim()
                If wDato.Length < 1 Then wDato = " "
            End If
        Catch
        End Try
    End Sub
    Private Function SqlTexto(ByVal wDato As String) As String
        If wDato Is Nothing Then Return wDato
        ' Doubles each single quote so that text can sit inside a quoted SQL literal, e.g. it's
        ' becomes it''s. Nothing is returned unchanged.
        Return wDato.Replace("'", "''")
    End Function

    Public Sub PonAuditoria()
        G19User = LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim()
        ' The user name is cut to its first 20 characters.
        If G19User.Length > 20 Then G19User = G19User.Substring(0, 20)
        G19FMod = LanmedexComun.ClinDTMem.wg00.G00Hoy
    End Sub

    Public Sub Repara_SQL_a()
        Repara_SQL_Eli()
        Repara_SQL_R1()
    End Sub
    Public Sub Repara_SQL_Eli()
        ' Orphans are removed in this order: attendant rows without an appointment, appointments
        ' without an attendant, customer rows without an appointment, and appointments without a
        ' customer. The first delete is repeated at the end because the fourth one can leave new
        ' attendant orphans.
        strDelete = "DELETE a 
                    From Ges19Att a
                    Left Join Ges19App c on c.G19Ide = a.G19Ide
                    where c.G19Ide is null"
        Call EliminarComun()
        strDelete = "DELETE c 
                    From Ges19App c
                    Left Join Ges19Att a on a.G19Ide = c.G19Ide
                    where a.G19Ide is null"
        Call EliminarComun()

        strDelete = "DELETE b 
                    From Ges19Cus b
                    Left Join Ges19App c on c.G19Ide = b.G19Ide
                    where c.G19Ide is null"
        Call EliminarComun()

        strDelete = "DELETE c 
                    From Ges19App c
                    Left Join Ges19Cus b on b.G19Ide = c.G19Ide
                    where b.G19Ide is null"
        Call EliminarComun()

        strDelete = "DELETE a 
                    From Ges19Att a
                    Left Join Ges19App c on c.G19Ide = a.G19Ide
                    where c.G19Ide is null"
        Call EliminarComun()
    End Sub
    Public Sub Repara_SQL_R1()
        ' Both statements are only assigned to strLibre, the second replacing the first, and
        ' nothing in this method runs them.
        strLibre = "Update Ges19App set G19Att = 0
                   From Ges19App a 
                   Left Join Ges19att b on b.g19Ide = a.G19Ide And b.g19att = a.G19Att
                   where b.G19Att Is null"
        strLibre = "Update Ges19App set G19Att = b.G19Att
                    From Ges19App a 
                    Inner Join Ges19att b on b.g19Ide = a.G19Ide 
                    where a.G19Att = 0"

    End Sub


End Class
