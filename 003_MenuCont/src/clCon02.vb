''' <summary>
''' Reads, caches and writes rows of the Con02EyP table, keyed by company, exercise (C02Ejr) and
''' period (C02Pdo), each holding two dates C02FehD and C02FehH that bound a date range. The Lee
''' methods query the database through Conex.LeerDatos into Dt02 and copy its first row into the
''' public C02 fields via CargarRegistro. The Ubicar and Dame methods search Dt02 in memory with
''' DataTable.Select, so Dt02 must be loaded first; the Ubicar methods load the whole company
''' themselves when Dt02 is Nothing. GrabaReg and EliminaReg send the current C02 fields to Conex
''' and keep the outcome in IOerror, while lookups report through Existe, HayError and TxtError.
''' </summary>
Public Class clCon02
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""

    ''' <summary>
    ''' Filter text and matched rows shared by the Ubicar and Dame methods; each call overwrites
    ''' them.
    ''' </summary>
    Private wFilt As String
    Private wr() As DataRow

    Public HayError As Boolean = False
    Public TxtError As String = ""

    ''' <summary>
    ''' Rows from the last database read; DtVi holds the rows matched by the last Ubicar call, or an
    ''' empty copy of Dt02's columns when nothing matched.
    ''' </summary>
    Public Dt02 As DataTable = Nothing
    Public DtVi As DataTable = Nothing
    Public Existe As Boolean = False
    Public IOerror As Boolean
    Public C02Cia As Integer = 0
    Public C02Ejr As Integer = 0
    Public C02Pdo As Integer = 0
    Public C02Ano As Integer = 0
    Public C02Mes As Integer = 0
    Public C02Dia As Integer = 0
    Public C02FehD As String = " "
    Public C02FehH As String = " "
    Private Con02p As String = "Con02EyP "
    Public Sub New()
        ' ConDTMem is created and loaded only once, by the first instance, and later instances
        ' reuse it.
        If ConDTMem Is Nothing Then
            ConDTMem = New LanmedexDt
            ConDTMem.Carga_Basica()
        End If
        If Conex.parCualMotor = 3 Then
            ' With engine 3 the table name gets a qualifier and a dot in front, and every later
            ' query uses this qualified name.
            Con02p = SegSagu.Wp01a.P01LConD.Trim & "." & Con02p
        End If
        strTabla = Con02p
        strCampos = "*"
    End Sub
    Public Sub Lee_Reg()
        Existe = False
        strTabla = Con02p
        strCampos = "*"
        ' A filter of two or more characters set by the caller is used as is; strFiltro keeps its
        ' value after the call, so the next Lee_Reg reuses it unless it is cleared, as Lee_x_Cia
        ' does.
        If strFiltro.Length < 2 Then
            strFiltro = "C02CIA = " & C02Cia
            If C02Ejr > 0 Then
                strFiltro &= " and C02Ejr = " & C02Ejr
            End If
            If C02Pdo > 0 Then
                strFiltro &= " and C02Pdo = " & C02Pdo
            End If
        End If
        ' Newest exercise first, so with only C02Cia set, row 0 is the latest exercise's lowest
        ' period.
        strOrden = "Order By C02Cia, C02Ejr desc, C02Pdo"
        Dt02 = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt02.Rows.Count > 0 Then
            Dim wr As DataRow
            Existe = True
            wr = Dt02.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    Public Sub Lee_x_Cia()
        ' Clears exercise, period and filter so that Lee_Reg loads every row of the current
        ' company into Dt02.
        C02Cia = ConDTMem.wCon01c.C01Cia
        C02Ejr = 0
        C02Pdo = 0
        strFiltro = ""
        Lee_Reg()
    End Sub
    Public Sub LeeRegxEyP()
        'para primareas
        Existe = False
        strTabla = Con02p
        strCampos = "*"
        ' Exact key, so Dt02 holds at most the rows of one exercise and period.
        strFiltro = "C02CIA=" & C02Cia & " and C02Ejr=" & C02Ejr & " and C02Pdo=" & C02Pdo
        Dt02 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt02.Rows.Count > 0 Then
            Dim wr As DataRow
            Existe = True
            wr = Dt02.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    Public Sub LeeRegxFeh()
        'para traza
        Existe = False
        strTabla = Con02p
        strCampos = "*"
        ' Matches rows whose date range lies inside C02FehD..C02FehH.
        strFiltro = "C02CIA=" & C02Cia & " and C02FehD>='" & TxtLiteral(C02FehD) & "' and C02FehH<='" & TxtLiteral(C02FehH) & "'"
        Dt02 = Conex.LeerDatos(strTabla, strCampos, strFiltro, "")
        If Dt02.Rows.Count > 0 Then
            Dim wr As DataRow
            Existe = True
            wr = Dt02.Rows(0)
            CargarRegistro(wr)
        End If
    End Sub
    ''' <summary>
    ''' Copies the eight columns of one row into the public fields; a DBNull column would fail the
    ''' conversion.
    ''' </summary>
    Public Sub CargarRegistro(ByRef wr As DataRow)
        C02Cia = wr("C02CIA")
        C02Ejr = wr("C02EJR")
        C02Pdo = wr("C02PDO")
        C02Ano = wr("C02ANO")
        C02Mes = wr("C02MES")
        C02Dia = wr("C02DIA")
        C02FehD = wr("C02FEHD")
        C02FehH = wr("C02FEHH")
    End Sub
    Public Sub GrabaReg()
        strTabla = Con02p
        strCampos = "(C02CIA, C02EJR, C02PDO, C02ANO, C02MES, C02DIA, C02FEHD, C02FEHH )"
        strValores = "(" & C02Cia & "; " & C02Ejr & "; " & C02Pdo & "; " & C02Ano & "; " & C02Mes & "; " & C02Dia & "; " _
         & "'" & TxtLiteral(C02FehD) & "'; " _
         & "'" & TxtLiteral(C02FehH) & "')"
        ' Fields are joined with ";" so any comma outside the quoted dates becomes
        ' "." before ";" is turned into the real separator, e.g. "(1; 2024; 3" becomes "(1, 2024,
        ' 3".
        strValores = Separadores(strValores)
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub EliminaReg()
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Se elimina un registro especifico
        'Se asume que los datos claves ya estan cargados
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        strTabla = Con02p
        ' Only company and exercise are filtered, so every period row of that exercise is deleted.
        strFiltro = "C02CIA=" & C02Cia & " and C02Ejr=" & C02Ejr
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub
    Public Sub Ubicar_EyP(pEjr As Integer, pPdo As Integer)
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Ubicamos el Periodo
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        Existe = False
        TxtError = ""
        ' Searches whatever Dt02 already holds, which may be only the result of an earlier
        ' narrower read.
        If Dt02 Is Nothing Then Lee_x_Cia()
        wFilt = "C02Cia = " & C02Cia
        ' A zero argument drops that condition; for example pEjr=2024 and pPdo=0 match all periods
        ' of 2024, all of them go into DtVi and the first is loaded into the fields.
        If pEjr > 0 Then wFilt &= " and C02Ejr = " & pEjr
        If pPdo > 0 Then wFilt &= " and C02Pdo = " & pPdo
        wr = Dt02.Select(wFilt)
        If wr.Count > 0 Then
            Existe = True
            DtVi = wr.CopyToDataTable
            CargarRegistro(wr(0))
        Else
            DtVi = Dt02.Clone
            TxtError = "No Existe el Registro de Fechas de Fin Periodo Solicitado"
        End If
    End Sub
    Public Sub Ubicar_UnoPorEjr(pEjr As Integer)
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Ubicamos solo el Registro P00 del Ejercicio 
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        Existe = False
        TxtError = ""
        If Dt02 Is Nothing Then Lee_x_Cia()
        wFilt = "C02Cia = " & C02Cia
        If pEjr > 0 Then wFilt &= " and C02Ejr = " & pEjr
        ' Period 0 only; with pEjr=0 the descending sort makes the latest exercise's period-0 row
        ' the one loaded.
        wFilt &= " and C02Pdo = 0"
        wr = Dt02.Select(wFilt, "C02Ejr desc")
        If wr.Count > 0 Then
            Existe = True
            DtVi = wr.CopyToDataTable
            CargarRegistro(wr(0))
        Else
            DtVi = Dt02.Clone
            TxtError = "No Existe el Registro de Fechas de Fin Periodo Solicitado"
        End If
    End Sub
    Public Sub DameFechaPdo(ByRef FehMin As String, ByRef FehMax As String, ByRef w02Ejr As Integer, ByRef w02Pdo As Integer)
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Dame la Fecha de un Periodo Determinado
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        HayError = False
        ' These defaults are what the caller gets back when the table is empty or no row matches.
        FehMin = "1901-01-01"
        FehMax = "1901-01-01"
        ' Dt02 must already be loaded; this routine only checks its row count and does not read
        ' it.
        Rutina_Comun_1()
        If HayError Then Exit Sub
        wFilt = "C02Cia=" & C02Cia & " and C02Ejr=" & w02Ejr & " and C02Pdo=" & w02Pdo
        wr = Dt02.Select(wFilt)
        If wr.Count > 0 Then
            FehMin = wr(0)("C02FehD")
            FehMax = wr(0)("C02FehH")
        Else
            TxtError = "No existe Fecha para el Ejercicio: " & w02Ejr & ", Period0: " & w02Pdo
            HayError = True
        End If
    End Sub
    Public Sub Dame_EyP_deFecha(ByRef pFecha As String, ByRef pEjr As Integer, ByRef pPdo As Integer)
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Dame el Ejercicio y Periodo de una Fecha Determinada
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        Rutina_Comun_1()
        ' Reset after the check, so the caller always receives 0 and 0 when the lookup fails.
        pEjr = 0 : pPdo = 0
        If HayError Then Exit Sub
        ' Uses the company in ConDTMem rather than C02Cia, and skips period 0, so a date resolves
        ' to a period whose C02FehD is not after it and whose C02FehH is not before it.
        wFilt = "C02Cia=" & ConDTMem.wCon01c.C01Cia & " and C02Pdo>0 " _
           & " and C02FehD <= '" & TxtLiteral(pFecha) & "'" _
           & " and C02FehH >= '" & TxtLiteral(pFecha) & "'"
        wr = Dt02.Select(wFilt)
        If wr.Count < 1 Then
            TxtError = "No encontre el Ejercicio-Periodo para la Fecha: " & pFecha
            HayError = True
        Else
            pEjr = wr(0)("C02Ejr")
            pPdo = wr(0)("C02Pdo") 'busca el periodo que le corresponde
        End If

    End Sub
    ''' <summary>
    ''' Doubles single quotes so the text stays inside the quoted literal; for example a'b becomes
    ''' a''b, and Nothing becomes an empty string.
    ''' </summary>
    Private Function TxtLiteral(ByVal pTxt As String) As String
        If pTxt Is Nothing Then Return ""
        Return pTxt.Replace("'", "''")
    End Function
    Private Sub Rutina_Comun_1()
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        'Macro para leer si esta vacia la tabla de fechas
        'Esta Rutina Valida para Buscar fechas
        'XXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXXX
        TxtError = ""
        ' Clears earlier errors so that HayError afterwards reflects only this check.
        HayError = False
        If Dt02.Rows.Count < 1 Then
            TxtError = "Tabla de Fechas esta Vacia. Debe Crear Fechas de Periodos "
            HayError = True
        Else
        End If
    End Sub
End Class
