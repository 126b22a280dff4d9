''' <summary>
''' Reads and maintains the DIV01 division table and its DIV02 company links through the shared
''' SaguFact.Conex connection. Each method fills the public scratch fields strTabla, strCampos,
''' strValores, strFiltro and strOrden just before it calls LeerDatos, WritDatos, UpdaDatos or
''' DeltDatos, so those fields hold only the latest statement. Whole tables are cached in Dt01 and
''' Dt02. Lookups load them on first use, search them with DataTable.Select and copy matches into
''' the D01/D02 fields. Results come back through Existe, IOerror, HayError and TxtError.
''' </summary>
Public Class ClDiv01

    Public strTabla As String        ' Para uso General
    Public strCampos As String          ' Para uso General
    Public strValores As String         ' Para uso General
    Public strFiltro As String          ' Para uso General
    Public strOrden As String           ' Para uso General
    '
    Public Dt01 As DataTable = Nothing
    Public Dt02 As DataTable = Nothing
    Public ACDiv01 As AutoCompleteStringCollection = Nothing
    Dim wFilt As String
    Public wr As DataRow()
    '
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Public w01Nro As Integer = 0
    '
    Dim PrgTitulo As String = "clDiv01: Registro de Control por Cia."

    'Campos de DIV01
    Public D01Nro As Integer = 0
    Public D01Nam As String = " "
    Public D01St1 As String = " "
    Public D01St2 As String = " "

    'Campos de DIV02
    Public D02Cia As Integer = 0
    Public D02Nro As Integer = 0
    Public D02St1 As String = "D"
    Public D02St2 As String = "N"


    'Variables de Trabajo de esta Clase
    Dim tDiv01 As String = "DIV01 "
    Dim tDiv02 As String = "DIV02 "

    ''' <summary>
    ''' The shared connection comes from pConex only when none exists yet. Under engine code 3, both
    ''' table names get the trimmed P01LInvD value and a dot in front.
    ''' </summary>
    Public Sub New(Optional pConex As HsUtil.LanmedexConex = Nothing)
        If SaguFact.Conex Is Nothing Then SaguFact.Conex = pConex

        If SaguFact.Conex.parCualMotor = 3 Then
            tDiv01 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tDiv01
            tDiv02 = SaguFact.SegSagu.Wp01a.P01LInvD.Trim + "." + tDiv02
        End If
    End Sub

    Sub LeeDiv01()
        strTabla = tDiv01
        strCampos = "D01Nro, Trim(D01Nam) as D01Nam, D01St1, D01St2 "
        strFiltro = ""
        strOrden = "Order by D01Nro "
        '----------------------------------------------------------------------------------------
        Dt01 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        '----------------------------------------------------------------------------------------
        If Dt01.Rows.Count > 0 Then
            Existe = True
            CargarRegistro_1(Dt01.Rows(0))
        End If
    End Sub
    Sub LeeDiv02()
        ' The join is carried in the table name. D02Nro is aliased as D01Nro, which is the name
        ' CargarRegistro_2 and the in-memory filters use. The left join may leave D01Nam null,
        ' which is why CargarRegistro_2 calls ToString on it.
        strTabla = tDiv02 + "Left Join " + tDiv01 + "On D01Nro = D02Nro "
        strCampos = "D02Cia, D02Nro As D01Nro, Trim(D01Nam) As D01Nam "
        strFiltro = ""
        ' With D02Cia at 0, the links of all companies are read.
        If D02Cia > 0 Then
            strFiltro = "D02Cia = " + CStr(D02Cia)
        End If
        strOrden = "Order by D02Cia, D02Nro "
        '----------------------------------------------------------------------------------------
        Dt02 = SaguFact.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        '----------------------------------------------------------------------------------------
        If Dt02.Rows.Count > 0 Then
            Existe = True
            CargarRegistro_2(Dt02.Rows(0))
        End If
    End Sub

    Sub CargarRegistro_1(ByRef wr As DataRow)
        D01Nro = wr("D01Nro")
        D01Nam = wr("D01Nam")
        D01St1 = wr("D01St1")
        D01St2 = wr("D01St2")
    End Sub
    Sub CargarRegistro_2(ByRef wr As DataRow)
        D02Cia = wr("D02Cia")
        D01Nro = wr("D01Nro")
        D01Nam = wr("D01Nam").ToString
    End Sub
    Sub GrabaReg()
        strTabla = tDiv01
        strCampos = "(D01Nro, D01Nam,  D01St1, D01St2)"
        ' Single quotes in text are doubled so they stay inside the SQL literals, and the values
        ' are joined by semicolons before Separadores.
        strValores = "(" + CStr(D01Nro) + "; '" + Replace(D01Nam, "'", "''") _
                    + "'; '" + Replace(D01St1, "'", "''") + "'; '" + Replace(D01St2, "'", "''") + "')"
        strValores = Separadores(strValores)
        '---------------------------------------------------------
        IOerror = SaguFact.Conex.WritDatos(strTabla, strCampos, strValores)
        '---------------------------------------------------------
    End Sub
    Sub ModificarReg()
        strTabla = tDiv01
        strValores = "D01Nam = '" + Replace(D01Nam, "'", "''") _
                    + "'; D01St1 = '" + Replace(D01St1, "'", "''") + "'; D01St2 = '" + Replace(D01St2, "'", "''") + "'"
        strFiltro = "D01Nro=" + CStr(D01Nro)
        Modificar()
    End Sub
    ''' <summary>
    ''' Uses whatever strTabla, strValores and strFiltro hold, so ModificarReg sets them first.
    ''' </summary>
    Sub Modificar()
        IOerror = False
        strValores = Separadores(strValores)
        '-------------------------------------------------------
        IOerror = SaguFact.Conex.UpdaDatos(strTabla, strValores, strFiltro)
        '-------------------------------------------------------
    End Sub
    Sub EliminaReg()
        'La Clave Principal es D01Nro
        IOerror = False
        strTabla = tDiv01
        strFiltro = "D01Nro=" + CStr(D01Nro)
        '---------------------------------------------------
        IOerror = SaguFact.Conex.DeltDatos(strTabla, strFiltro)
        '---------------------------------------------------
    End Sub

    ''' <summary>
    ''' Loads Dt01 on first use. A missing division leaves the name as one space and Existe as
    ''' False.
    ''' </summary>
    Public Sub Dame_Div(pDivNro As Integer, ByRef pDivNam As String)
        Existe = False
        pDivNam = " "

        If Dt01 Is Nothing Then LeeDiv01()

        wFilt = "D01Nro = " + CStr(pDivNro)
        wr = Dt01.Select(wFilt)
        If wr.Count > 0 Then
            pDivNam = wr(0)("D01Nam")
            Existe = True
        End If
    End Sub

    ''' <summary>
    ''' Dt02 is read only while it is Nothing, so the company given on the first call decides what
    ''' is cached. For example, pCiaNro 2 and pDivNro 5 filter with "D02Cia = 2 and D01Nro = 5". The
    ''' result is "" or the error text.
    ''' </summary>
    Function UbicarEnDt(pCiaNro As Integer, pDivNro As Integer) As String
        Existe = False
        TxtError = ""

        If Dt02 Is Nothing Then
            D02Cia = pCiaNro
            LeeDiv02()
        End If

        wFilt = "D02Cia = " + CStr(pCiaNro) + " and D01Nro = " + CStr(pDivNro)
        wr = Dt02.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True
            CargarRegistro_2(wr(0))
        End If
        If Not Existe Then
            TxtError = "No Existe el Registro de la Compañia solicitada"
        End If

        Return TxtError
    End Function

    ''' <summary>
    ''' Searches only an already loaded Dt02, and by division alone, so the first cached link of
    ''' that division wins.
    ''' </summary>
    Sub Ubicar_En_Dt(ByVal pDivNro As Integer)
        Existe = False
        TxtError = "No existe la Division"
        If Dt02 Is Nothing Then Exit Sub

        wFilt = "D01Nro = " + CStr(pDivNro)
        wr = Dt02.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro_2(wr(0))
        End If
    End Sub

    Sub CreaACDiv01(pCia As Integer)
        If Dt02 Is Nothing Then
            D02Cia = pCia
            LeeDiv02()
        End If

        ACDiv01 = New AutoCompleteStringCollection
        For Each w As DataRow In Dt02.Rows
            ACDiv01.Add(w("D01Nam") & ", " & w("D01Nro"))
        Next

    End Sub

    ''' <summary>
    ''' Entries look like "NORTE, 3", as CreaACDiv01 builds them, giving wNam "NORTE" and wCod 3
    ''' because " 3" converts to Integer. A missing comma or a non-numeric second part throws, which
    ''' sets HayError and leaves wCod at 0.
    ''' </summary>
    Public Sub SeparaAcDiv01(ByRef wJunto As String, ByRef wNam As String, ByRef wCod As Integer)
        Dim wPart As String()

        wNam = ""
        wCod = 0
        Try
            wPart = Split(wJunto, ",")
            wNam = wPart(0)
            wCod = wPart(1)
            HayError = False
        Catch
            HayError = True
        End Try

    End Sub
End Class
