''' <summary>
''' Builds and stores weekly per-attendant summaries in Ges29Res. ArmarResumen_1 loads the week
''' through ClGes91Sem and deletes that week's summaries not marked 'P'. It then reads the week's
''' appointments through ClGes29App and adds each row's two minute counts into the public G29r
''' fields. When the attendant changes, ArmarResumen_2 turns the totals into hour text and amounts
''' using rates from ClGes30, GrabaResumen inserts the row, and ArmarResumen_3 resets the fields.
''' LeeReg and CargarRegistro reuse the same fields for reading, and reading, updating and deleting
''' share strFiltro, so a filter left by one call is reused by the next.
''' </summary>
Public Class ClGes29Res

    Public strTabla As String = "", strCampos As String = "", strValores As String = ""
    Public strFiltro As String = "", strOrden As String = ""


    Public wG29a As ClGes29App = Nothing
    Public wG30a As ClGes30 = Nothing
    Public wg91s As ClGes91Sem = Nothing

    Public Dt29r As DataTable = Nothing
    Public Dr() As DataRow
    Public Existe As Boolean = False          '   0 = No        1   = Si
    Public IOerror As Boolean = False         '   0 = No        1   = Si
    Public HayError As Boolean = False        '   0 = No        1   = Si
    Public TxtError As String = ""
    Private PrgTitulo As String = "clGes29r: Resumen Semanal"

    Public G29rCia As Integer = 0
    Public G29rAtt As Integer = 0
    Public G29rYea As Integer = 0
    Public G29rSem As Integer = 0
    Public G29rIni As String = ""
    Public G29rFin As String = ""
    Public G29rMin1 As Integer = 0
    Public G29rHoM1 As String = "00:00"
    Public G29rMon1 As Decimal = 0
    Public G29rMin2 As Integer = 0
    Public G29rHoM2 As String = "00:00"
    Public G29rMon2 As Decimal = 0
    Public G29rPag As String = " "
    Public G29rDat As String = ""

    Public G11NamAtt As String = " "

    Public Sub New()
        G29rCia = ClinDTMem.wg01.G01CIA
        G29rDat = ClinDTMem.wg00.G00Hoy
        strTabla = "" : strCampos = "" : strFiltro = "" : strOrden = ""
    End Sub


    Public Sub LeeReg()

        strTabla = "Ges29Res a Left Join Ges11    d on d.G11Cod = a.G29rAtt "
        strCampos = " a.*, (G29rMon1 + G29rMon2) as G29rMonT, (Rtrim(d.G11Nam) + ' ' + Rtrim(d.G11Ape)) as G11NamAtt "
        ' The filter is built from the key fields only while strFiltro is under six characters, so
        ' a filter set by the caller or left by an earlier call is reused unchanged.
        If (strFiltro.Length < 6) Then
            strFiltro = "G29rCia = " & G29rCia

            If (G29rAtt > 0) Then
                strFiltro += " and G29rAtt = " & G29rAtt
            End If

            ' A year overrides the date range, and G29rSem narrows the search only together with a
            ' year.
            If (G29rYea > 0) Then
                strFiltro += " and G29rYea = " & G29rYea

                If (G29rSem > 0) Then
                    strFiltro += " and G29rSem = " & G29rSem
                End If
            Else
                ' Only values of at least ten characters, the length of a yyyy-MM-dd date, add a
                ' bound; empty strings add none.
                If (Not (G29rIni.Length < 10)) Then
                    strFiltro += " and G29rIni >= '" & Replace(G29rIni, "'", "''") & "'"
                End If
                If (Not (G29rFin.Length < 10)) Then
                    strFiltro += " and G29rFin <= '" & Replace(G29rFin, "'", "''") & "'"
                End If
            End If
        End If

        Existe = False
        If (strOrden.Length < 1) Then strOrden = "Order by a.G29rCia, a.G29rAtt, a.G29rYea, a.G29rSem "
        ' Dt29r keeps every match, but only the first row in this order is copied into the fields,
        ' and G29rMonT stays in the table only.
        Dt29r = Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        If (Dt29r.Rows.Count > 0) Then
            Existe = True
            CargarRegistro(Dt29r.Rows(0))
        End If

    End Sub

    Public Sub CargarRegistro(ByRef wr As DataRow)
        G29rCia = wr("G29rCia")
        G29rAtt = wr("G29rAtt")
        G29rYea = wr("G29rYea")
        G29rSem = wr("G29rSem")
        G29rIni = wr("G29rIni")
        G29rFin = wr("G29rFin")
        G29rMin1 = wr("G29rMin1")
        G29rHoM1 = wr("G29rHoM1")
        G29rMon1 = wr("G29rMon1")
        G29rMin2 = wr("G29rMin2")
        G29rHoM2 = wr("G29rHoM2")
        G29rMon2 = wr("G29rMon2")
        G29rPag = wr("G29rPag")
        G29rDat = wr("G29rDat")
        ' A null name is replaced by a space in the row itself, and the Catch covers rows that
        ' have no G11NamAtt column.
        Try
            If (IsDBNull(wr("G11NamAtt"))) Then wr("G11NamAtt") = " "
            G11NamAtt = wr("G11NamAtt")
        Catch
            G11NamAtt = " "
        End Try

    End Sub

    Public Sub GrabaResumen()

        ' HayError is never set again here, so the insert always runs; a zero company falls back
        ' to the current one.
        HayError = False

        If (G29rCia = 0) Then G29rCia = ClinDTMem.wg01.G01CIA

        If (Not HayError) Then
            strTabla = "Ges29Res"
            strCampos = "(G29rCia, G29rAtt, G29rYea, G29rSem, G29rIni, G29rFin, G29rMin1, G29rHoM1, G29rMon1, G29rMin2, G29rHoM2, G29rMon2, G29rPag, G29rDat)"
            ' Fields are joined with ';' instead of commas because Separadores rewrites them next,
            ' as described in ClGes30.ModificarInterno.
            strValores = "(" & G29rCia & "; " & G29rAtt & "; " & G29rYea & "; " & G29rSem & "; '" & Replace(G29rIni, "'", "''") & "'; '" & Replace(G29rFin, "'", "''") & "'; " & G29rMin1 & "; '" & Replace(G29rHoM1, "'", "''") & "'; " & G29rMon1 & "; " & G29rMin2 & "; '" & Replace(G29rHoM2, "'", "''") & "'; " & G29rMon2 & "; '" & Replace(G29rPag, "'", "''") & "'; '" & Replace(G29rDat, "'", "''") & "')"
            strValores = Separadores(strValores)
            IOerror = False
            IOerror = Conex.WritDatos(strTabla, strCampos, strValores)
        End If

    End Sub

    ''' <summary>
    ''' Only the payment mark and date change. The four key fields choose the row unless strFiltro
    ''' already holds six or more characters. One example is the week filter left by ArmarResumen_1,
    ''' which matches every unpaid summary of that week.
    ''' </summary>
    Public Sub ModificarRegApp()
        strTabla = "Ges29Res"
        strValores = "G29rPag = '" & Replace(G29rPag, "'", "''") & "'; G29rDat = '" & Replace(G29rDat, "'", "''") & "'"
        If (strFiltro.Length < 6) Then strFiltro = "G29rCia = " & G29rCia & " and G29rAtt = " & G29rAtt & " and G29rYea = " & G29rYea & " and G29rSem = " & G29rSem
        ModificarInterno()
    End Sub
    Public Sub ModificarInterno()
        IOerror = False
        strValores = Separadores(strValores)
        IOerror = Conex.UpdaDatos(strTabla, strValores, strFiltro)
    End Sub


    ''' <summary>
    ''' A short or empty filter never reaches DeltDatos, so no delete runs without a condition.
    ''' </summary>
    Public Sub EliminarComun()
        If (Not (strFiltro.Length < 6)) Then
            IOerror = False
            IOerror = Conex.DeltDatos(strTabla, strFiltro)
        End If
    End Sub


    Public Sub ArmarResumen_1(p91sYea As Integer, p91sNro As Integer)

        HayError = False : TxtError = ""
        ' With '<=' comparisons and newest-first order, the loaded week is the latest one at or
        ' before the requested year and number. Its values, not the arguments, are used below.
        wg91s = New ClGes91Sem : wg91s.G91sYea = p91sYea : wg91s.G91sNro = p91sNro : wg91s.LeeReg()

        If (wg91s.Dt.Rows.Count < 1) Then
            TxtError = "Debe traer solo un registro de SEMANA y trajo: " & wg91s.Dt.Rows.Count.ToString
            HayError = True
            Exit Sub
        End If

        ' Summaries marked 'P' are kept; every other summary of this week is removed and rebuilt.
        strTabla = "Ges29Res" : strFiltro = "G29rCia = " & ClinDTMem.wg01.G01CIA & " and G29rYea = " & wg91s.G91sYea & " and G29rSem = " & wg91s.G91sNro & " and G29rPag <> 'P'"
        EliminarComun()

        wG29a = New ClGes29App : wG29a.G29Cia = ClinDTMem.wg01.G01CIA : wG29a.wFehDes = wg91s.G91sIni : wG29a.wFehHas = wg91s.G91sFin : wG29a.wCualPagoC = 3
        wG29a.LeeReg()


        If (wG29a.Dt29App.Rows.Count < 1) Then
            TxtError = "No encontre CITAS Marcadas 'Pagadas' para Crear Resumen: " & wg91s.Dt.Rows.Count.ToString
            HayError = True
            Exit Sub
        End If

        ' Zero marks the first row, which starts a total instead of counting as an attendant
        ' change.
        G29rAtt = 0
        For Each dbRow As DataRow In wG29a.Dt29App.Rows
            wG29a.CargarRegistro(dbRow)

            If (G29rAtt = 0) Then
                ArmarResumen_3()
            End If

            ' Rows of one attendant must be consecutive: each change writes the finished total, so
            ' an attendant seen again later gets a second summary row.
            If (Not G29rAtt = wG29a.G29Att) Then
                ArmarResumen_2()
                GrabaResumen()
                ArmarResumen_3()
            End If

            G29rMin1 += wG29a.G29Minu1
            G29rMin2 += wG29a.G29Minu2

        Next
        ' The last attendant has no following change, so its total is completed and written here.
        ArmarResumen_2()
        GrabaResumen()

    End Sub

    ''' <summary>
    ''' Hour text is always set; without a rate row the amounts keep the zeros set by
    ''' ArmarResumen_3.
    ''' </summary>
    Private Sub ArmarResumen_2()

        G29rHoM1 = ClinDTMem.ConvertirMinutosEnHoras(G29rMin1)
        G29rHoM2 = ClinDTMem.ConvertirMinutosEnHoras(G29rMin2)

        wG30a = New ClGes30 : wG30a.G30Cia = G29rCia : wG30a.G30Att = G29rAtt : wG30a.LeeReg()
        If (Not wG30a.Existe) Then
            Exit Sub
        End If

        ArmarResumen_2_Cal(G29rMin1, G29rMon1, wG30a.G30Mon1)
        ArmarResumen_2_Cal(G29rMin2, G29rMon2, wG30a.G30Mon2)


    End Sub
    ''' <summary>
    ''' The amount is minutes divided by 60 times the rate, split into whole hours and a remaining
    ''' fraction. For example, 135 minutes at rate 40 gives 2 hours plus 15/60 = 0.25, so 2 * 40 +
    ''' 0.25 * 40 = 90, returned through ByRef pMonto.
    ''' </summary>
    Private Sub ArmarResumen_2_Cal(ByRef pMinut As Integer, ByRef pMonto As Decimal, ByRef pValor As Decimal)
        Dim wrkHH As Integer = 0
        Dim wrkDecimal As Decimal = 0
        If (pMinut > 59) Then : wrkHH = pMinut \ 60 : End If
        wrkDecimal = (pMinut - (wrkHH * 60))
        If (Not wrkDecimal = 0) Then wrkDecimal = wrkDecimal / 60
        pMonto = (wrkHH * pValor) + (wrkDecimal * pValor)
    End Sub

    ''' <summary>
    ''' Starts a new total for the current appointment's attendant in the loaded week, with zero
    ''' minutes and amounts, a blank payment mark and today's date.
    ''' </summary>
    Private Sub ArmarResumen_3()

        G29rCia = ClinDTMem.wg01.G01CIA
        G29rAtt = wG29a.G29Att
        G29rYea = wg91s.G91sYea
        G29rSem = wg91s.G91sNro
        G29rIni = wg91s.G91sIni
        G29rFin = wg91s.G91sFin
        G29rMin1 = 0
        G29rHoM1 = "00:00"
        G29rMon1 = 0
        G29rMin2 = 0
        G29rHoM2 = "00:00"
        G29rMon2 = 0
        G29rPag = " "
        G29rDat = ClinDTMem.wg00.G00Hoy

    End Sub


End Class
