Imports LanmedexFact

''' <summary>
''' Reads, caches, writes and deletes Nu67Mny exchange-rate rows, keeping currency code 2 apart from
''' all other codes. CargarTodas loads the other codes into Dt67m and then calls Cargar_Solo_USD,
''' which loads code 2 into Dt67u and sets TasaUsHoy to its newest rate. Both go through Lee_Reg,
''' which uses any preset strFiltro and strOrden once and then clears them. UbicarEnDt finds, in the
''' matching cached table, the latest rate on or before a given date.
''' </summary>
Public Class clNu67m

    ' ----------------------------------------
    '  Tabla de Tasas de Cambio
    '-----------------------------------------
    Public strTabla As String
    Public strCampos As String
    Public strValores As String
    Public strFiltro As String
    Public strOrden As String
    Public Dt67m As DataTable = Nothing
    Public Dt67u As DataTable = Nothing
    Dim wr1() As DataRow
    Private wFilt As String
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clNu67m: Tasa de Cambio "
    Public U67Mny As Integer = 2
    Public U67FehC As String = " "
    Public U67Chg As Decimal = 0
    Public U67Fec As String = " "
    Public U67Hor As String = " "
    Public U67Usr As String = " "
    Public HoraCarga As String = "00:00:00"
    Public TasaUsHoy As Decimal = 0
    Public FechaDes As String = ""
    Public FechaHas As String = ""
    Public wDate As Date = Date.Now()
    Dim tNu67Mny As String = "Nu67Mny "

    Public Sub New()
        ' When parCualMotor is 3, the table name is prefixed with P01LCajD and a dot.
        If Conex.parCualMotor = 3 Then
            tNu67Mny = SegLanmedex.wp01a.P01LCajD & "." & tNu67Mny
        End If
        strFiltro = ""
        strOrden = ""
    End Sub

    ''' <summary>
    ''' A caller-set strFiltro or strOrden takes precedence. Otherwise the filter defaults to
    ''' U67Mny, and the date bounds are added only when FechaDes or FechaHas is exactly 10
    ''' characters long (yyyy-MM-dd).
    ''' </summary>
    Public Sub Lee_Reg(ByRef pDt As DataTable)
        strTabla = tNu67Mny & "a"
        strCampos = "a.*"
        If strFiltro.Length < 1 Then
            strFiltro = "U67Mny = " & U67Mny
            If FechaDes.Length = 10 Then
                strFiltro &= " and U67FehC >= '" & FechaDes & "' "
            End If
            If FechaHas.Length = 10 Then
                strFiltro &= " and U67FehC <= '" & FechaHas & "' "
            End If
        End If

        If strOrden.Length < 1 Then
            ' Sorting newest first makes row 0 the latest rate, and that row is the one loaded
            ' into the fields.
            strOrden = "Order By U67Mny, U67FehC Desc, U67Hor Desc "
        End If
        Existe = False
        pDt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        ' The filter and order are cleared so that the next call starts from the defaults again.
        strFiltro = ""
        strOrden = ""
        If pDt.Rows.Count > 0 Then
            Existe = True
            CargarRegistro(pDt.Rows(0))
        End If
    End Sub
    Public Sub CargarRegistro(ByRef wr As DataRow)
        '.... Cargar Registro
        U67Mny = wr("U67Mny")
        U67FehC = wr("U67FehC")
        U67Chg = wr("U67Chg")
        U67Fec = wr("U67Fec")
        U67Hor = wr("U67Hor")
        U67Usr = wr("U67Usr").trim()
    End Sub
    Public Sub CargarTodas()
        ' Every currency except code 2 goes into Dt67m.
        strFiltro = "U67Mny <> 2"
        If FechaDes.Length = 10 Then
            strFiltro &= " and U67FehC >= '" & FechaDes & "' "
        End If
        If FechaHas.Length = 10 Then
            strFiltro &= " and U67FehC <= '" & FechaHas & "' "
        End If
        strOrden = "Order by U67Mny, U67FehC Desc, U67Hor Desc "
        Lee_Reg(Dt67m)
        ' Lee_Reg has already loaded the first Dt67m row into the fields. Cargar_Solo_USD then
        ' overwrites them with the newest code-2 row, if one exists.
        Cargar_Solo_USD()
    End Sub
    Public Sub Cargar_Solo_USD()
        TasaUsHoy = 0
        strFiltro = "U67Mny = 2"
        If FechaDes.Length = 10 Then
            strFiltro &= " and U67FehC >= '" & FechaDes & "' "
        End If
        If FechaHas.Length = 10 Then
            strFiltro &= " and U67FehC <= '" & FechaHas & "' "
        End If
        strOrden = "Order by U67Mny, U67FehC Desc, U67Hor Desc "
        Lee_Reg(Dt67u)
        ' When no code-2 row falls in the window, TasaUsHoy stays 0.
        If Dt67u.Rows.Count > 0 Then
            CargarRegistro(Dt67u.Rows(0))
            TasaUsHoy = U67Chg
        End If
    End Sub
    Public Sub GrabaReg()
        PonAuditoria()
        strTabla = tNu67Mny
        strCampos = "(U67Mny, U67FehC, U67Chg, 
                      U67Fec, U67Hor, U67Usr)"
        ' The date and time strings are quoted inline. Only U67Usr has its apostrophes doubled.
        strValores = "(" & U67Mny & "; '" & U67FehC & "'; " & U67Chg & "; '" &
                                      U67Fec & "'; '" & U67Hor & "'; '" & Replace(U67Usr, "'", "''") & "')"

        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub EliminaReg()
        IOerror = False
        strTabla = tNu67Mny
        ' Without a preset filter and with a U67FehC that is not 10 characters long, the delete
        ' removes every row for that currency.
        If strFiltro.Length < 1 Then
            strFiltro = "U67Mny = " & U67Mny
            If U67FehC.Length = 10 Then
                strFiltro &= " and U67FehC = '" & U67FehC & "' "
            End If
        End If
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
        strFiltro = ""
    End Sub
    Public Sub UbicarEnDt(pMny As Integer, pFeh As String)
        ' ------------------------------------------------------------------------------
        ' PROPOSITO: Hago un Select en el Datatable para saber si un registro existe
        '            o no.  y si existe lo cargo en los campos de la clase.
        ' ------------------------------------------------------------------------------
        U67Mny = pMny
        U67FehC = pFeh
        ' U67Chg is zeroed so that a failed search leaves a rate of 0 rather than a stale one.
        U67Chg = 0
        If pMny = 2 Then
            UbicarEnDt_a(Dt67u, pFeh)
        Else
            UbicarEnDt_a(Dt67m, pFeh)
        End If
    End Sub
    Public Sub UbicarEnDt_a(ByRef pDt As DataTable, pFeh As String)
        Existe = False
        TxtError = "(clNu67m) No Encontre tasa de Cambio: " & pFeh.ToString
        ' The string comparison works because yyyy-MM-dd sorts chronologically. For rates dated on
        ' days 01 and 10, a search for day 05 returns the day-01 row.
        wFilt = "U67Mny = " & U67Mny & " and U67FehC <= '" & U67FehC & "' "
        wr1 = pDt.Select(wFilt, "U67FehC Desc")
        If wr1.Count > 0 Then
            Existe = True
            TxtError = ""
            CargarRegistro(wr1(0))
        End If
    End Sub
    Public Sub PonAuditoria()
        U67Usr = SegLanmedex.wp03a.P03aNombre.Trim()
        If U67Usr.Length > 20 Then
            U67Usr = U67Usr.Substring(0, 20)
        End If
        U67Fec = FacDTMem.ww00a.I00Hoy
        ' The time is stored with dots as separators, for example 14.05.09.
        U67Hor = Date.Now().ToString("HH.mm.ss")
    End Sub
End Class
