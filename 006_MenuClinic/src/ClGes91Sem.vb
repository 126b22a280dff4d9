''' <summary>
''' Semana Laboradas - Semanas de Trabajo
''' </summary>
Public Class ClGes91Sem

    Public strTabla As String, strCampos As String, strValores As String = ""
    Public strFiltro As String = ""
    Public strOrden As String = ""
    Public strLibre As String = ""

    Public Dt As DataTable = Nothing
    Public wr() As DataRow
    Public Existe As Boolean = False          '   0 = No        1   = Si
    Public IOerror As Boolean = False         '   0 = No        1   = Si
    Public HayError As Boolean = False        '   0 = No        1   = Si
    Public TxtError As String = ""
    ''' <summary>
    ''' Futuro switches Arma_Filtro to '&gt;=' comparisons and LeeReg to ascending order, so the
    ''' first row is the earliest matching week. By default it is the latest week at or before the
    ''' key.
    ''' </summary>
    Public Futuro As Boolean = False
    Private PrgTitulo As String = "ClGes91Sem: Registro de Fechas Semanales"

    Private WrkIni As Date
    Private WrkFin As Date
    Private wQue As String = " <= "

    Public G91sCia As Integer = 0
    Public G91sYea As Integer = 0
    Public G91sNro As Integer = 0
    Public G91sIni As String = ""
    Public G91sFin As String = ""

    Public Sub New()
        strTabla = "Ges91Sem" : strCampos = "*"
    End Sub

    Public Sub LeeReg()

        strTabla = "Ges91Sem" : strCampos = "*"
        ' Unlike the other classes, the filter is rebuilt on every call, and it uses the current
        ' company rather than G91sCia.
        Arma_Filtro()
        strOrden = "Order by G91sCia, G91sIni "
        If (Not Futuro) Then
            strOrden += "desc"
        End If

        Existe = False
        Dt = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)

        If (Dt.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt.Rows(0))
        End If

    End Sub

    ''' <summary>
    ''' Reads every week of G91sYea for G91sCia in start order and loads the first one. Existe is
    ''' only set here, never cleared.
    ''' </summary>
    Public Sub ReadOneYear()

        strLibre = "Select * from Ges91Sem " &
                   "Where G91sCia = " & G91sCia &
                   " and G91sYea = " & G91sYea &
                   " Order by G91sCia, G91sIni "

        Dt = Conex.LeerLibre(strLibre)
        If (Dt.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt.Rows(0))
        End If

    End Sub


    Private Sub Arma_Filtro()

        If (Not Futuro) Then
            wQue = " <= "
        Else
            wQue = " >= "
        End If

        strFiltro = "G91sCia = " & ClinDTMem.wg01.G01CIA
        ' With a year, G91sNro adds a second bound. Without a year, two dates give a range, one
        ' date gives a single bound, and no date compares against today.
        If (G91sYea > 0) Then
            strFiltro += " and G91sYea" & wQue & G91sYea
            If (G91sNro > 0) Then
                strFiltro += " And G91sNro" & wQue & G91sNro
            End If
        Else
            If (G91sIni.Length > 0) Then
                If (G91sFin.Length > 0) Then
                    strFiltro += " and G91sIni >= '" & Replace(G91sIni, "'", "''") & "'"
                    strFiltro += " and G91sFin <= '" & Replace(G91sFin, "'", "''") & "'"
                Else
                    strFiltro += " And G91sIni" & wQue & "'" & Replace(G91sIni, "'", "''") & "'"
                End If
            Else
                strFiltro += " And G91sIni" & wQue & "'" & ClinDTMem.wg00.G00Hoy & "'"
            End If
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G91sCia = wr("G91sCia")
        G91sYea = wr("G91sYea")
        G91sNro = wr("G91sNro")
        G91sIni = wr("G91sIni")
        G91sFin = wr("G91sFin")
    End Sub

    ''' <summary>
    ''' Values are joined with commas directly, without Separadores.
    ''' </summary>
    Public Sub GrabaReg()
        strTabla = "Ges91Sem"
        strCampos = "(G91sCia, G91sYea, G91sNro, G91sIni, G91sFin)"
        strValores = "(" & G91sCia & ", " & G91sYea & ", " & G91sNro
        strValores += ", '" & Replace(G91sIni, "'", "''") & "', '" & Replace(G91sFin, "'", "''") & "')"
        IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
    End Sub

    Public Sub ModificarReg()
        strTabla = "Ges91Sem"
        strValores = "G91sIni= '" & Replace(G91sIni, "'", "''") & "', G91sFin= '" & Replace(G91sFin, "'", "''") & "'"
        strFiltro = "G91sCia = " & G91sCia
        strFiltro += " and G91sYea = " & G91sYea
        strFiltro += " and G91sNro = " & G91sNro
        ModificarInterno()
    End Sub
    Public Sub ModificarInterno()
        IOerror = False
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub

    ''' <summary>
    ''' Deletes every week of the year, whatever G91sNro holds.
    ''' </summary>
    Public Sub EliminarReg()
        strTabla = "Ges91Sem"
        strFiltro = "G91sCia = " & G91sCia & " and G91sYea = " & G91sYea
        IOerror = False
        IOerror = Conex.DeltDatos(strTabla, strFiltro)
    End Sub

    ''' <summary>
    ''' Crea todos las fechas de un año
    ''' </summary>
    ''' <param name="pDia">Días de la Semana</param>

    Public Sub CreaYear(pCia As Integer, pYea As Integer, pDia As Integer)

        ' Week one starts on the first of January and ends the day before the first day whose
        ' DayOfWeek equals pDia. If that end falls on or before the start, it runs seven days
        ' instead. For example, with pDia 1 (Monday) and a Thursday start, week one covers days
        ' one to four. With a Monday start, the end would precede the start, so it covers days one
        ' to seven.
        Dim wrkYear As Integer = pYea
        G91sIni = pYea.ToString & "-01-01"
        WrkIni = G91sIni
        WrkFin = G91sIni
        BuscarDiaSemana(WrkFin, pDia)
        WrkFin = WrkFin.AddDays(-1)
        If (WrkIni = WrkFin) Then
            WrkFin = WrkIni.AddDays(6)
        ElseIf (WrkIni > WrkFin) Then
            WrkFin = WrkIni.AddDays(6)
        End If

        ' The year's existing weeks are removed before numbering restarts at 1 in GrabaUno.
        G91sCia = pCia : G91sYea = pYea : G91sNro = 0 : EliminarReg()

        ' The test uses the end year of the week just written, so the last week written is the
        ' first one ending in the next year.
        While (wrkYear = G91sYea)
            GrabaUno()
            WrkIni = WrkFin.AddDays(1)
            WrkFin = WrkFin.AddDays(7)
            G91sFin = G91sFin.Substring(0, 4)
            wrkYear = G91sFin
        End While

        ' With Futuro off and G91sNro zero, LeeReg reloads the newest week of the year just built.
        ' This also restores G91sFin, which the loop cut down to its year.
        G91sNro = 0 : LeeReg()

    End Sub

    Private Sub GrabaUno()
        G91sNro += 1
        G91sIni = String.Format("{0:yyyy-MM-dd}", WrkIni)
        G91sFin = String.Format("{0:yyyy-MM-dd}", WrkFin)
        GrabaReg()
    End Sub

    ''' <summary>
    ''' pFecha is moved forward in place until its DayOfWeek (0 Sunday to 6 Saturday) equals pDia,
    ''' and stays put if it already matches. pDia must lie in 0 to 6 for the loop to end.
    ''' </summary>
    Public Sub BuscarDiaSemana(ByRef pFecha As Date, pDia As Integer)
        Dim findDia As Integer = 99
        While (Not findDia = pDia)
            findDia = pFecha.DayOfWeek
            If (Not findDia = pDia) Then pFecha = pFecha.AddDays(1)
        End While
    End Sub

End Class
