''' <summary>
''' Manages Ges10 rows, each linking a code G10Cod to a classification G10Que within a company, read
''' together with the Ges03Que classification name and the Ges11 person name. Reads pass through
''' ArmaComun for the table and column text and LeeComun for the query, which caches rows in Dt10
''' and loads the first into the fields. Writes stamp user and date through PonAuditoria, and new
''' codes come from a counter in Ges00 via DameNroCliente. AgregarAlDt can queue rows with code 0 in
''' Dt10 for GrabarTodoElDt to write before it reloads.
''' </summary>
Public Class ClGes10

    '// ------------------------------------------------ Variables para Lee...() 
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String

    '// ------------------------------------------------ Validaciones de lectura, grabacion, etc. 
    Public Dt10 As DataTable = Nothing
    Dim dw As DataRow
    Dim ww00 As ClGes00
    Dim ww10 As ClGes10
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clGes10: Customers Chain"

    '// ------------------------------------------------ Campos 
    Public G10Cia As Integer = LanmedexComun.ClinDTMem.wg01.G01CIA
    Public G10Cod As Integer = 0
    Public G10Que As Integer = 0
    Public G10Sit As String = "A"
    Public G10Color As String = " "
    Public G10Dpt As String = " "
    Public G10User As String = " "
    Public G10FMod As String = ""

    '// ------------ Campos provenientes de Ges03Que  o Ges11
    Public G03qNam As String = " "
    Public G11NamApe As String = " "

    '// ---------------------------------------------------------- New()
    Public Sub New()
        strTabla = ""
        strCampos = ""
        strFiltro = ""
        strOrden = ""
    End Sub
    '// ---------------------------------------------------------- LeeReg()
    Public Sub LeeReg()
        ArmaComun()
        ' Builds the filter only when strFiltro is empty, always starting with the company, so
        ' company 1, code 25 and G10Que 0 give "G10Cia = 1 and G10Cod = 25".
        If strFiltro.Length < 1 Then
            strFiltro = "G10Cia = " & G10Cia
            If G10Cod > 0 Then
                strFiltro &= " and G10Cod = " & G10Cod
            End If
            If G10Que > 0 Then
                strFiltro &= " and G10Que = " & G10Que
            End If
        End If
        LeeComun()
    End Sub
    '// ---------------------------------------------------------- LeeUnAttendant()
    Public Sub LeeUnAttendant()
        ArmaComun()
        ' Always replaces strFiltro, keeping this code's rows with classifications 3 through 6.
        strFiltro = "G10Cia = " & G10Cia &
                    " and G10Cod = " & G10Cod &
                    " and (G10Que >= 3 and G10Que <= 6)"
        LeeComun()
    End Sub
    '// ---------------------------------------------------------- LeeUnCustomer()
    Public Sub LeeUnCustomer()
        ArmaComun()
        ' Always replaces strFiltro, keeping classifications up to 2 or from 21 up, so 3 through
        ' 20 are excluded.
        strFiltro = "G10Cia = " & G10Cia &
                    " and G10Cod = " & G10Cod &
                    " and (G10Que <= 2 or G10Que >= 21)"
        LeeComun()
    End Sub
    '// ----------------------------------------------------------
    Public Sub LeeComun()
        ' Needs strTabla and strCampos from ArmaComun, because after New both are empty.
        Existe = False
        If strOrden.Length < 1 Then
            strOrden = "Order by G10Cia, G10Que, G10Cod"
        End If
        Dt10 = LanmedexComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If (Dt10.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt10.Rows(0))
        End If
    End Sub
    '// ----------------------------------------------------------
    Private Sub ArmaComun()
        ' Left joins keep Ges10 rows with no matching classification or person. Their joined
        ' columns come back null, and CargarRegistro turns them into a single space.
        strTabla = "Ges10 a Left Join Ges03Que on G03qQue = G10Que" &
                   " Left Join Ges11    on G11Cod  = G10Cod "
        strCampos = "G10cia, G10Cod, G10Que, G10Sit," &
                    " RTrim(G10Color) as G10Color," &
                    " RTrim(G10Dpt) as G10Dpt," &
                    " RTrim(G10User) as G10User," &
                    " G10FMod, " &
                    " Rtrim(G03qNam) as G03qNam," &
                    " (Rtrim(G11Nam) + ' ' + Rtrim(G11Ape)) as G11NamApe "
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub CargarRegistro(ByRef wr As DataRow)
        G10Cia = wr("G10Cia")
        G10Cod = wr("G10COD")
        G10Que = wr("G10Que")
        G10Sit = wr("G10Sit")
        G10Color = wr("G10Color")
        G10Dpt = wr("G10Dpt")
        G10User = wr("G10User")
        G10FMod = wr("G10FMod")

        ' Only the two joined columns are checked for null. The Ges10 columns are assigned
        ' directly and must hold values.
        If IsDBNull(wr("G03qNam")) Then
            G03qNam = " "
        Else
            G03qNam = wr("G03qNam")
        End If

        If IsDBNull(wr("G11NamApe")) Then
            G11NamApe = " "
        Else
            G11NamApe = wr("G11NamApe")
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub GrabaReg()
        HayError = False
        ' A zero company falls back to the current one, and a zero code draws a new number before
        ' the audit fields are set.
        If G10Cia = 0 Then G10Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        If G10Cod = 0 Then DameNroCliente()
        PonAuditoria()
        If HayError = False Then
            ' The probe keeps its own default company from wg01.G01CIA and G10Que 0. Any row with
            ' this code in that company, whatever its classification, makes the call write nothing
            ' and leaves IOerror unchanged.
            ww10 = New ClGes10
            ww10.G10Cod = G10Cod
            ww10.LeeReg()
            If Not ww10.Existe Then
                strTabla = "Ges10"
                strCampos = "(G10Cia, G10Cod, G10Que, G10Sit, G10Color, G10Dpt, G10User, G10FMod)"
                strValores = "(" & G10Cia & "; " & G10Cod & "; " & G10Que & "; " &
                                   "'" & Replace(G10Sit, "'", "''") & "'; " &
                                   "'" & Replace(G10Color, "'", "''") & "'; " &
                                   "'" & Replace(G10Dpt, "'", "''") & "'; " &
                                   "'" & Replace(G10User, "'", "''") & "'; " &
                                   "'" & Replace(G10FMod, "'", "''") & "')"
                ' Outside quoted text, commas become periods and the ";" separators become
                ' commas. G10Dpt "A,B" is stored as typed.
                strValores = Separadores(strValores)
                IOerror = LanmedexComun.Conex.WritDatos(strTabla, strCampos, strValores)
            End If
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub ModificarReg()
        PonAuditoria()
        strTabla = "Ges10"
        ' G10Sit is stored upper case, and G10Color and G10Dpt are trimmed. The filter has no
        ' G10Que, so every row of this code in the company gets the same values.
        strValores = "G10Que = " & G10Que & "; " &
                     "G10Sit = '" & Replace(G10Sit.ToUpper, "'", "''") & "'; " &
                     "G10Color = '" & Replace(G10Color.Trim, "'", "''") & "'; " &
                     "G10Dpt = '" & Replace(G10Dpt.Trim, "'", "''") & "'; " &
                     "G10User = '" & Replace(G10User, "'", "''") & "'; " &
                     "G10FMod = '" & Replace(G10FMod, "'", "''") & "'"
        strFiltro = "G10Cia = " & G10Cia & " And G10Cod = " & G10Cod
        ModificarInterno()
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub ModificarInterno()
        IOerror = False
        ' Assignments in strValores must be separated with ";", since any "," outside quoted text
        ' is turned into "." here.
        strValores = Separadores(strValores)
        IOerror = LanmedexComun.Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub EliminarReg()
        strTabla = "Ges10"
        ' With company 0 the code is deleted in every company. Otherwise G10Que narrows it only
        ' when above zero, so company 1, code 25 and G10Que 4 give "G10Cia=1 and G10COD=25 and
        ' G10que=4".
        If G10Cia = 0 Then
            strFiltro = "G10COD=" & G10Cod
        Else
            strFiltro = "G10Cia=" & G10Cia & " and G10COD=" & G10Cod
            If G10Que > 0 Then
                strFiltro &= " and G10que=" & G10Que
            End If
        End If
        IOerror = False
        IOerror = LanmedexComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    '// -----------------------------------------------------------------------------------
    Private Sub DameNroCliente()
        If G10Cod = 0 Then
            Dim wtabla As String = "Ges00"
            Dim wdt00 As DataTable
            Dim wcampos As String = "G00Clt"
            Dim wfiltro As String = ""
            Dim wcantos As String = ""
            Dim wclientexa As Integer
            Dim wclienteac As Integer
            G10Cod = -1
            ' Reads G00Clt from the Ges00 row with G00Clave '1' and updates it only where it still
            ' holds the value read, so 100 becomes 101 only where G00Clt = 100. If another writer
            ' moved it first, no row changes and the loop reads again. That Ges00 row must exist,
            ' since Rows(0) is read unchecked.
            Do
                wfiltro = "G00Clave='1'"
                wdt00 = LanmedexComun.Conex.LeerDatos(wtabla, wcampos, wfiltro, "")
                wclientexa = wdt00.Rows(0).Item(0)
                wclienteac = wclientexa + 1
                wcantos = "G00Clt = " & wclienteac
                wfiltro = "G00Clave='1' and G00Clt = " & wclientexa
                LanmedexComun.Conex.UpdaDatos(wtabla, wcantos, wfiltro)
                If LanmedexComun.Conex.CantRegAct > 0 Then
                    G10Cod = wclienteac
                    Exit Do
                End If
            Loop
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub AgregarAlDt()
        HayError = False
        ' A known code is written at once, then all its rows are reloaded with G10Que and
        ' strFiltro cleared so LeeReg filters on company and code. Code 0 only adds the row to
        ' Dt10, which must already be loaded, for GrabarTodoElDt to write later.
        If G10Cod > 0 Then
            GrabaReg()
            G10Que = 0
            strFiltro = ""
            LeeReg()
        Else
            dw = Dt10.NewRow
            dw("G10Cia") = G10Cia
            dw("G10Cod") = G10Cod
            dw("G10Que") = G10Que
            dw("G10Sit") = G10Sit
            dw("G10Color") = G10Color
            dw("G10Dpt") = G10Dpt
            dw("G10User") = G10User
            dw("G10FMod") = G10FMod
            Dt10.Rows.Add(dw)
            Dt10.AcceptChanges()
        End If
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub GrabarTodoElDt()
        Dim wsavCod As Integer = 0
        HayError = False
        If Dt10 Is Nothing = False Then
            For Each dw In Dt10.Rows
                CargarRegistro(dw)
                ' All rows still at code 0 share one number, drawn once from DameNroCliente for
                ' the first of them.
                If G10Cod = 0 Then
                    If wsavCod = 0 Then
                        DameNroCliente()
                        wsavCod = G10Cod
                    Else
                        G10Cod = wsavCod
                    End If
                End If
                GrabaReg()
            Next
        End If
        ' Reloads Dt10 by company and the code left in the fields by the last row handled.
        G10Que = 0
        strFiltro = ""
        LeeReg()
    End Sub
    '// -----------------------------------------------------------------------------------
    Public Sub PonAuditoria()
        G10User = LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim
        ' Keeps at most 20 characters of the trimmed user name, and the date comes from
        ' wg00.G00Hoy.
        If G10User.Length > 20 Then G10User = G10User.Substring(0, 20)
        G10FMod = LanmedexComun.ClinDTMem.wg00.G00Hoy
    End Sub

End Class
