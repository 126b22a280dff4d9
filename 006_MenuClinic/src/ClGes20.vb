''' <summary>
''' Reads and maintains Ges20Trn rates, keyed by group, service, transaction code and G20MinP, and
''' turns a rate into a payment. LeeReg and LeePorPagador fill Dt20 from SaguComun.Conex.
''' CargarGrupo and BuscarEnDt then filter that table in memory, reading all rates first when Dt20
''' is Nothing, and BuscarEnDt loads a match into the public fields through CargarRegistro.
''' CalcularPagoMinutos and CalcularPagoMonto work on the G20MinP and G20Mont already loaded, so a
''' lookup must come first. Writes and deletes build SQL text in the public str fields and report
''' through IOerror.
''' </summary>
Public Class ClGes20
    '
    Public strTabla As String = ""
    Public strCampos As String = ""
    Public strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    ''' <summary>
    ''' Whole statement built by LeePorPagador and passed to LeerLibre.
    ''' </summary>
    Public strLibre As String = ""
    Public Dt20 As DataTable = Nothing
    ''' <summary>
    ''' Holds a copy of the rows CargarGrupo picks from Dt20, so edits to it do not reach Dt20.
    ''' </summary>
    Public Dv20 As DataTable = Nothing
    Public Dr() As DataRow
    '
    Public Existe As Boolean = False
    Public IOerror As Boolean = False
    Public HayError As Boolean = False
    Public TxtError As String = ""
    Private PrgTitulo As String = "clGes20: Rate per Service"
    Private wFilt As String
    Private wr() As DataRow
    '
    ' campos del registro
    Public G20Grup As String = ""
    Public G20Serv As String = ""
    Public G20Tran As String = ""
    Public G20MinP As Integer = 0
    Public G20Mont As Decimal = 0


    Sub New()
        strTabla = "Ges20Trn" : strCampos = "" : strFiltro = "" : strOrden = ""
    End Sub
    Public Sub LeeReg()
        Existe = False
        strTabla = "Ges20Trn"
        strCampos = "RTrim(G20Grup) as G20Grup, RTrim(G20Serv) as G20Serv, " & "RTrim(G20Tran) as G20Tran, G20MinP, G20Mont"
        strFiltro = ""
        ' The group is trimmed and uppercased in place. One or two characters match exactly and
        ' three or more match as a prefix: "AB" finds only AB, while "ABC" also finds ABCD. With
        ' group, service and transaction all empty, the whole table is read.
        G20Grup = G20Grup.Trim.ToUpper
        If G20Grup.Length > 0 Then
            If G20Grup.Length < 3 Then
                strFiltro = "G20Grup = '" & SqlTxt(G20Grup) & "'"
            Else
                strFiltro = "G20Grup Like '" & SqlTxt(G20Grup) & "%'"
            End If
        End If
        ' Service and transaction match as prefixes and, unlike the group, are used as passed,
        ' without trimming or uppercasing.
        If G20Serv.Length > 0 Then
            If strFiltro.Length > 0 Then strFiltro += " and "
            strFiltro += "G20Serv Like '" & SqlTxt(G20Serv) & "%'"
        End If
        If G20Tran.Length > 0 Then
            If strFiltro.Length > 0 Then strFiltro += " and "
            strFiltro += "G20Tran Like '" & SqlTxt(G20Tran) & "%'"
        End If
        strOrden = "Order by G20Grup, G20Serv, G20Tran, G20MinP "
        Dt20 = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If Dt20.Rows.Count > 0 Then
            Existe = True : CargarRegistro(Dt20.Rows(0))
        End If
    End Sub

    ''' <summary>
    ''' The first half returns this service's rates for the Ges11 groups of the G10sSoc rows linked
    ''' to pCust, leaving out group A. The second half adds the group A rates, with pCust in both
    ''' code columns. Only Dt20 and Existe are set; the fields are not loaded.
    ''' </summary>
    Public Sub LeePorPagador(ByRef pCust As Integer, ByRef pServ As String)
        Existe = False
        strCampos = "RTrim(G20Grup) As G20Grup, " &
                    "RTrim(G20Serv) As G20Serv, " &
                    "RTrim(G20Tran) As G20Tran, " &
                    "G20MinP, G20Mont "
        strLibre = "Select G10sCod, G10SSoc, " & strCampos &
                   "From  Ges10soc a Left  Join Ges11 b On b.G11Cod = a.G10sSoc " &
                                   "Right Join Ges20Trn c On c.G20Grup <> 'A' and c.G20Grup = b.G11Gru and G20Serv = '" & SqlTxt(pServ) & "' " &
                   "where G10sCod = " & pCust &
                   " union " &
                   "Select " & pCust & " as G10sCod, " & pCust & " as G10sSoc, " & strCampos &
                   "From Ges20Trn " &
                   "Where G20Grup = 'A' and G20Serv = '" & SqlTxt(pServ) & "' " &
                   "Order by G20Grup, G20Serv, G20Tran "
        Dt20 = SaguComun.Conex.LeerLibre(strLibre)
        If Dt20.Rows.Count > 0 Then Existe = True
    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G20Grup = wr("G20Grup") : G20Serv = wr("G20Serv") : G20Tran = wr("G20Tran")
        G20MinP = wr("G20MinP") : G20Mont = wr("G20Mont")
    End Sub
    Public Sub GrabaReg()
        HayError = False
        strTabla = "Ges20Trn"
        strCampos = "(G20Grup, G20Serv, G20Tran, G20MinP, G20Mont)"
        ' G20Mont may convert with a decimal comma; Separadores turns commas outside quotes into
        ' dots and the ';' separators into commas.
        strValores = "('" & SqlTxt(G20Grup) & "'; '" & SqlTxt(G20Serv) & "'; '" & SqlTxt(G20Tran) & "'; " & G20MinP & "; " & G20Mont & ")"
        strValores = Separadores(strValores)
        IOerror = SaguComun.Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub
    Public Sub EliminarReg()
        strTabla = "Ges20Trn"
        G20Grup = G20Grup.Trim.ToUpper : G20Serv = G20Serv.Trim.ToUpper : G20Tran = G20Tran.Trim.ToUpper
        ' Nothing is deleted without a group. Each further key narrows the delete, so a group
        ' alone removes all of its rates.
        If G20Grup.Length > 0 Then
            strFiltro = "G20Grup = '" & SqlTxt(G20Grup) & "'"
            If G20Serv.Length > 0 Then strFiltro += " and G20Serv = '" & SqlTxt(G20Serv) & "'"
            If G20Tran.Length > 0 Then strFiltro += " and G20Tran = '" & SqlTxt(G20Tran) & "'"
            If G20MinP > 0 Then strFiltro += " and G20MinP = " & G20MinP
            EliminarComun()
        End If
    End Sub
    Public Sub EliminarComun()
        ' Filters under six characters are refused, so no delete runs without a condition.
        If strFiltro.Length < 6 Then Exit Sub
        IOerror = False
        IOerror = SaguComun.Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    Public Sub CargarGrupo(wGrupo As String, Optional wServ As String = "")
        Dv20 = New DataTable
        ' With no table yet, the search fields are cleared so that LeeReg reads every rate.
        If Dt20 Is Nothing Then
            G20Grup = "" : G20Serv = "" : G20Tran = ""
            LeeReg()
        End If
        wGrupo = wGrupo.Trim.ToUpper
        ' Here a single character matches exactly and two or more match as a prefix, while
        ' LeeReg's threshold is three. The service, when given, must match exactly.
        If wGrupo.Length < 2 Then
            wFilt = "G20Grup = '" & wGrupo & "'"
        Else
            wFilt = "G20Grup Like '" & wGrupo & "%'"
        End If
        If wServ.Length > 0 Then
            wFilt += " and G20Serv = '" & wServ & "'"
        End If
        wr = Dt20.Select(wFilt)
        ' CopyToDataTable throws on an empty set, so a clone keeps the columns with no rows
        ' instead.
        If wr.Count < 1 Then
            Dv20 = Dt20.Clone
        Else
            Dv20 = wr.CopyToDataTable
        End If
    End Sub
    Public Sub BuscarEnDt(p20Grup As String, p20Serv As String, p20Tran As String)
        Existe = False
        Dim wGrup As String = p20Grup.Trim.ToUpper
        Dim wServ As String = p20Serv.Trim.ToUpper
        Dim wTran As String = p20Tran.Trim.ToUpper

        ' If Dt20 holds LeePorPagador rows, only those are searched.
        If Dt20 Is Nothing Then LeeReg()
        If Dt20.Rows.Count < 1 Then Exit Sub

        ' The group is always in the filter, so an empty group matches only rows whose group is
        ' empty.
        strFiltro = "G20Grup = '" & wGrup & "' "
        If wServ.Length > 0 Then strFiltro += "and G20Serv = '" & wServ & "' "
        If wTran.Length > 0 Then strFiltro += "and G20Tran = '" & wTran & "' "
        Dr = Dt20.Select(strFiltro)
        If Dr.Length > 0 Then Existe = True : CargarRegistro(Dr(0))
    End Sub

    ''' <summary>
    ''' G20MinP of 900 or more pays the full amount. From 101 to 899, the minutes are capped at
    ''' G20MinP minus 100: 160 caps at 60, so 75 minutes pay the full G20Mont, and 30 minutes with
    ''' an amount of 50 pay 30/60*50 = 25. From 1 to 100, the amount scales with the minutes: 45
    ''' minutes at 15 per 20 pay 60.00. Zero or negative sets HayError.
    ''' </summary>
    Public Sub CalcularPagoMinutos(ByRef TxtG22Mon As String, ByRef TxtG22Min As String, ByRef wMinutRR As Integer)
        ' Requiere  G20MinP > = 0
        HayError = False
        ' Si es minimo 900 por ejemplo, se paga todo.
        If G20MinP >= 900 Then
            ' The minutes output is emptied, and only the amount is returned.
            TxtG22Mon = G20Mont
            TxtG22Min = "" : Exit Sub
        End If

        Dim wMin As Integer, wMont As Decimal
        If G20MinP > 100 Then
            ' Si e minimo mayor a 100, se paga total hasta ese minimo.
            wMin = G20MinP - 100 : If wMin >= wMinutRR Then wMin = wMinutRR
            If wMin > 0 Then
                ' When the minutes reach the cap, the whole G20Mont is used directly rather than
                ' passing through division.
                If wMin = G20MinP - 100 Then
                    wMont = G20Mont
                Else
                    wMont = wMin / (G20MinP - 100) * G20Mont
                End If
            Else
                wMin = 0 : wMont = 0
            End If
            ' This branch returns the amount unformatted, while the 1 to 100 branch formats it
            ' with N2.
            TxtG22Min = wMin : TxtG22Mon = wMont
        Else
            If G20MinP > 0 Then
                wMin = wMinutRR
                If wMin > 0 Then
                    wMont = wMin / G20MinP * G20Mont
                Else
                    wMin = 0 : wMont = 0
                End If
                TxtG22Min = wMin : TxtG22Mon = Format(wMont, "N2")
            Else
                ' Both outputs keep the values the caller passed in.
                HayError = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' HayError stays True and pMonto is left unchanged when the minutes, G20Mont or G20MinP is
    ''' zero, or when G20MinP is over 60. G20MinP 30, G20Mont 40 and 45 minutes give 45/30*40 = 60.
    ''' </summary>
    Public Sub CalcularPagoMonto(ByRef pMonto As Decimal, ByRef pMinutos As Integer)
        HayError = True
        If pMinutos = 0 Then Exit Sub
        If G20Mont = 0 Then Exit Sub
        If G20MinP = 0 Then Exit Sub
        If G20MinP > 60 Then Exit Sub
        pMonto = pMinutos / G20MinP * G20Mont
        HayError = False
    End Sub

    ''' <summary>
    ''' Doubles single quotes for SQL text literals.
    ''' </summary>
    Private Function SqlTxt(p As String) As String
        Return Replace(p, "'", "''")
    End Function

End Class
