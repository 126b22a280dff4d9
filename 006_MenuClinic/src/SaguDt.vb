''' <summary>
''' Holds lookup data shared by the menu screens, plus helpers for combo boxes, times and week
''' ranges. Loaders fill the public wg, wp and wDt members through their own classes or through
''' SaguComun.Conex.LeerDatos, using the private str fields as scratch for table, columns, filter
''' and order. CargarGes00 runs at construction and again in Carga_Basica. CargarInv02, CargarInv20
''' and the week lookups read wg01.G01CIA, so CargarInv01 has to run before them. Search helpers
''' report through the shared Existe and HayError flags rather than return values, and the time
''' helpers pass times as HH:MM text.
''' </summary>
Public Class SaguDt
    Public wg00 As ClGes00 = Nothing
    Public wg01 As ClGes01 = Nothing
    Public wg02 As ClGes02 = Nothing
    Public wg03d As ClGes03Dpt = Nothing
    Public wg03s As ClGes03Stp = Nothing
    Public wg11 As ClGes11 = Nothing
    Public wg18T1 As ClGes18Th1 = Nothing
    Public wSemVal As String = "Sun,Mon,Tue,Wed,Thu,Fri,Sat"
    ''' <summary>
    ''' Built from wSemVal, which is initialised first because it is declared above; index 0 is Sun,
    ''' matching DayOfWeek numbering.
    ''' </summary>
    Public wSemana As String() = wSemVal.Split(",")
    Public wg91 As ClGes91Sem = Nothing

    Public wp05 As ClINV05t = Nothing
    Public wp20 As ClInv20p = Nothing

    Public wDt03Color As System.Data.DataTable = Nothing
    Public wDt03QNam As System.Data.DataTable = Nothing
    Public wDt03QViw As System.Data.DataTable = Nothing

    Public wDt19PTip As System.Data.DataTable = Nothing
    Public wDt19PLug As System.Data.DataTable = Nothing
    Public ACG11NamApe As System.Windows.Forms.AutoCompleteStringCollection = Nothing

    Public wYear As Integer = 0
    Public wSemNro As Integer = 0
    ''' <summary>
    ''' wSemDes and wSemHas hold the first and last day of a week as yyyy-MM-dd text, set by
    ''' CalcularRangoSemana.
    ''' </summary>
    Public wSemDes As String = ""
    Public wSemHas As String = ""

    ''' <summary>
    ''' strTabla, strCampos, strFiltro and strOrden are scratch values for LeerDatos; each loader
    ''' sets all four before reading, so nothing carries over between loads.
    ''' </summary>
    Private strTabla As String
    Private strCampos As String
    Private strFiltro As String
    Private strOrden As String
    Private strValores As String
    ''' <summary>
    ''' Taken once when the object is created, so CargarGes00 compares against that day even if it
    ''' is called later.
    ''' </summary>
    Private wHoy As Date = Date.Now
    Private wFeh As String = ""
    Private wFilt As String
    Public wRow() As System.Data.DataRow

    Public TxtError As String = ""
    ''' <summary>
    ''' HayError is set by SeparaNamApeCod and Existe by the search helpers; callers read them right
    ''' after the call, because each call replaces the previous value.
    ''' </summary>
    Public HayError As Boolean = False
    Public Existe As Boolean = False

    '--------------------------------------------------------------
    Sub New()

        ' Loading Ges00 here means every new instance may move the stored current date forward.
        CargarGes00()

    End Sub
    '--------------------------------------------------------------------
    Public Sub Carga_Basica()

        ' Ges00 is read again so the date check runs once more; CargarInv01 comes before
        ' CargarInv02 because the latter needs wg01.G01CIA.
        CargarGes00()

        CargarGes03Q()
        CargarGes03Step()
        CargarGes11Clientes()
        CargarGes19p()
        CargarInv01()
        CargarInv02()
        CargarInv05()

    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes00()
        wg00 = New ClGes00
        wg00.LeeReg()
        ' Publishes the stored date before the check below, which may replace it.
        SaguComun.Conex.FechaHoy = wg00.G00Hoy

        wFeh = String.Format("{0:yyyy-MM-dd}", wHoy)
        If SaguComun.Conex.parCualMotor <> "3" Then
            ' Compared as text against wFeh in yyyy-MM-dd form; when the stored value sorts
            ' earlier, today replaces it, is written back through strValores and ModificarReg, and
            ' is audited.
            If wg00.G00Hoy < wFeh Then
                wg00.G00Hoy = wFeh
                SaguComun.Conex.FechaHoy = wg00.G00Hoy

                wg00.strValores = "G00Hoy = '" + wg00.G00Hoy + "'"
                wg00.ModificarReg()
                wg00.Auditar()
            End If
        End If
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes03Color()
        strTabla = "Ges03Color"
        strCampos = "RTrim(G03Color) as G03Color"
        strFiltro = ""
        strOrden = "Order by G03Color"

        wDt03Color = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes03Dpt()
        wg03d = New ClGes03Dpt
        wg03d.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes03Step()
        wg03s = New ClGes03Stp
        wg03s.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes03Q()
        'Lee Clase
        strTabla = "Ges03Que"
        strCampos = "G03qQue, RTrim(G03qNam) as G03qNam"
        strFiltro = ""
        strOrden = "Order by G03qQue, G03qNam"
        ' The full list is read first; the second read keeps only G03qQue below 80, and each table
        ' gets its own prefixing pass.
        wDt03QViw = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        CargarGes03QCombo(wDt03QViw)
        strFiltro = "G03qQue < 80 " 'Quito las no Standar
        wDt03QNam = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
        CargarGes03QCombo(wDt03QNam)


    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes03QCombo(ByRef pDt As System.Data.DataTable)


        Dim wNro As String

        For Each wRow As System.Data.DataRow In pDt.Rows()

            ' Codes are padded to two digits and put in front of the name, e.g. 7 and "Fever"
            ' become "07:Fever"; codes of two or more digits are left as they are.
            wNro = wRow("G03qQue")
            If wNro.Length < 2 Then wNro = "0" + wNro
            wRow("G03qNam") = wNro + ":" & wRow("G03qNam")

        Next
        ' Marks the rewritten names as unchanged so the table shows no pending edits.
        pDt.AcceptChanges()
    End Sub
    '--------------------------------------------------------------------

    Public Sub CargarGes11Clientes()
        'Lee Clase
        wg11 = New ClGes11
        wg11.CreaNamApe(wg11.Dt11, ACG11NamApe)
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes19p()
        CargarGes19pTip()
        CargarGes19pLug()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes19pTip()
        strTabla = "Ges19PTip"
        strCampos = "RTrim(G19wTipo) as G19wTipo, G19wTMon"
        strFiltro = ""
        strOrden = "Order by G19wTipo"
        wDt19PTip = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes19pLug()
        strTabla = "Ges19PLug"
        strCampos = "RTrim(G19wLugar) as G19wLugar, G19wLMon"
        strFiltro = ""
        strOrden = "Order by G19wLugar"
        wDt19PLug = SaguComun.Conex.LeerDatos(strTabla, strCampos, strFiltro, strOrden)
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarGes18h()
        wg18T1 = New ClGes18Th1
        wg18T1.LeeRegxCt1()
        wg18T1.LeeRegTodo(wg18T1.Dt3, 0, 0, 0)
    End Sub

    '****************************************************************
    Public Sub CargarInv01()
        wg01 = New ClGes01
        wg01.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarInv02()
        wg02 = New ClGes02
        ' Reads the company from wg01, so CargarInv01 must have run first or wg01 is Nothing.
        wg02.G02CIA = wg01.G01CIA
        wg02.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarInv05()
        wp05 = New ClINV05t
        wp05.I05TRN = 0
        wp05.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub CargarInv20()
        wp20 = New ClInv20p
        wp20.I20Cia = wg01.G01CIA
        wp20.I20Prd = 0
        wp20.LeeReg()
    End Sub
    '--------------------------------------------------------------------
    Public Sub Buscar_EnComboBox_Str(ByRef pBox As System.Windows.Forms.ComboBox, ByVal pValor As String)
        'El valor string que se busca tiene que estar completo y sin blancos
        Try
            ' FindString matches the first item whose text starts with pValor, ignoring case, and
            ' gives -1 when none does; setting -1 clears the selection.
            Dim wPos As Integer = pBox.FindString(pValor)
            pBox.SelectedIndex = wPos
            Existe = wPos >= 0
        Catch ex As Exception
            Existe = False
        End Try
    End Sub
    '--------------------------------------------------------------------
    Public Sub Buscar_EnComboBox_Num(ByRef pBox As System.Windows.Forms.ComboBox, ByVal pNro As Integer)
        Dim wCont As Integer = 0
        For wCont = 0 To pBox.Items.Count - 1
            ' Each item is selected in turn to read its SelectedValue, so selection-change events
            ' fire at every step; with no match the selection is cleared at the end.
            pBox.SelectedIndex = wCont
            If pBox.SelectedValue = pNro Then
                Existe = True
                Exit Sub
            End If
        Next
        pBox.SelectedIndex = -1
        Existe = False
    End Sub
    '--------------------------------------------------------------------
    Public Sub Buscar_Semana_PorFecha(ByVal pDate As String)

        wg91 = New ClGes91Sem
        ' Loads wg91 for the wg01 company with G91sIni set to pDate, so CargarInv01 must have run
        ' first.
        wg91.G91sCia = wg01.G01CIA
        wg91.G91sIni = pDate
        wg91.LeeReg()

    End Sub
    '--------------------------------------------------------------------
    Public Sub Buscar_Fecha_PorSemana(ByVal pYear As Integer, ByVal pSema As Integer)

        wg91 = New ClGes91Sem
        wg91.G91sCia = wg01.G01CIA
        wg91.G91sYea = pYear
        wg91.G91sNro = pSema
        wg91.LeeReg()

    End Sub
    '--------------------------------------------------------------------
    Public Sub ValidarHorasMinutosJuntos(ByRef wHHMM As String, ByRef wError As String)
        '     **********************************************
        '     *** Retorna un Mensaje de Error y la hora HH;MM
        '     **********************************************
        Dim wVector() As String
        Dim wNumero As Integer = 0
        Dim wHoraN As Integer = 0
        Dim wHoraS As Integer = 0
        Dim wMinutN As Integer = 0
        Dim wMinutS As Integer = 0

        wHHMM = wHHMM.Trim
        wError = ""
        ' Input needs at least two characters and a colon; an empty hour or minute part counts as
        ' zero.
        If wHHMM.Length < 2 Then
            wError = "Enter a valid Time: Hour/Minutes"
            Exit Sub
        End If
        wVector = Split(wHHMM, ":")
        If wVector.Length < 2 Then
            wError = "Enter a valid Time: Hour/Minutes"
            Exit Sub
        End If
        If wVector(0).Length > 0 Then wHoraN = wVector(0)
        If wVector(1).Length > 0 Then wMinutN = wVector(1)
        ' Rejects 00:00, hours above 23 and minutes above 59, leaving wHHMM trimmed but not
        ' rebuilt.
        If wHoraN = 0 And wMinutN = 0 Then
            wError = "Qtty Time Hour Can't be zero"
            Exit Sub
        End If
        If wHoraN > 23 Then
            wError = "Time / Hour Can't be Grather than 23"
            Exit Sub
        End If
        If wMinutN > 59 Then
            wError = "Qtty Time / Minutes Can't be Grather than 59"
            Exit Sub
        End If
        ' Rebuilds the time with two-digit parts, e.g. "7:5" becomes "07:05"; an empty wError
        ' means success.
        wHHMM = wHoraN
        If wHHMM.Length < 2 Then wHHMM = "0" + wHHMM

        Dim wX As String = wMinutN
        If wX.Length < 2 Then wX = "0" + wX
        wHHMM = wHHMM + ":" + wX

    End Sub
    '--------------------------------------------------------------------
    Public Function ValidarHorasMinutosSeparados(ByRef pHora As Integer, ByRef pMinu As Integer, ByRef wError As String)
        '     **********************************************
        '     *** Retorna un Mensaje de Error y la hora HH;MM
        '     **********************************************

        Dim wCadHora As String
        Dim wCadMinu As String
        '
        Dim wHHMM As String = "00:00"
        ' Invalid input returns "00:00" with wError set, so callers must test wError rather than
        ' the returned text.
        wError = ""
        If pHora = 0 And pMinu = 0 Then
            wError = "Qtty Time Hour and/or Minutes Can't be zero"
            Return wHHMM
        End If
        If pHora > 23 Then
            wError = "Time / Hour Can't be Grather than 23"
            Return wHHMM
        End If
        If pMinu > 59 Then
            wError = "Qtty Time / Minutes Can't be Grather than 59"
            Return wHHMM
        End If
        wCadHora = pHora
        If wCadHora.Length < 2 Then wCadHora = "0" + wCadHora
        wCadMinu = pMinu
        If wCadMinu.Length < 2 Then wCadMinu = "0" + wCadMinu
        ' e.g. 9 and 30 give "09:30".
        wHHMM = wCadHora + ":" + wCadMinu

        Return wHHMM

    End Function
    '--------------------------------------------------------------------
    Public Sub Valida_Horas_Minutos_RetornaHHMM(ByRef pHora As String, ByRef pMinu As String, ByRef pHHMM As String, ByRef wError As String, ByVal pAmPm As String)
        '     **********************************************
        '     *** Retorna 
        '     **********************************************
        Dim pCadHora As String
        Dim pCadMinu As String
        Dim pNumHor As Integer = 0
        Dim pNumMin As Integer = 0

        wError = ""

        ' Empty text, and any text CInt cannot read, becomes "0"; the caller's strings change too,
        ' being passed ByRef.
        If pHora.Length < 1 Then pHora = "0"
        If pMinu.Length < 1 Then pMinu = "0"

        Try
            pNumHor = CInt(pHora)
        Catch ex As Exception
            pHora = "0"
            pNumHor = 0
        End Try
        Try
            pNumMin = CInt(pMinu)
        Catch ex As Exception
            pMinu = "0"
            pNumMin = 0
        End Try
        ' Limits are checked on the hour as entered, before the PM shift.
        If pNumHor = 0 And pNumMin = 0 Then
            wError = "Hour and/or Minutes Can't be zero"
            Exit Sub
        End If
        If pNumHor > 23 Then
            wError = "Hour Can't be Grather than 23"
            Exit Sub
        End If
        If pNumMin > 59 Then
            wError = "Minutes Can't be Grather than 59"
            Exit Sub
        End If
        '
        '17h30m
        If pAmPm = "P" And pNumHor < 12 Then pNumHor += 12

        ' With pAmPm "P", hours below 12 gain 12, so "5", "30", "P" gives "17:30"; hours from 12
        ' up stay as they are.
        pCadHora = pNumHor
        If pCadHora.Length < 2 Then pCadHora = "0" + pCadHora
        '
        pCadMinu = pNumMin
        If pCadMinu.Length < 2 Then pCadMinu = "0" + pCadMinu
        pHHMM = pCadHora + ":" + pCadMinu

    End Sub
    '--------------------------------------------------------------------
    Public Function SumarMinutosAHoras(ByRef wHHMM As String, ByRef wMinut As Integer)

        Dim wVector() As String
        Dim wHoraN As Integer = 0
        Dim wHoraS As Integer = 0
        Dim wMinutN As Integer = 0
        Dim wMinutS As Integer = 0
        Dim wMinutT As Integer = 0
        '
        Dim wHHMM2 As String = "00:00"

        wVector = Split(wHHMM, ":")
        wHoraN = wVector(0)
        ' A missing minute part counts as zero.
        If wVector.Length > 1 Then wMinutN = wVector(1)
        '
        wMinutT = wHoraN * 60 + wMinutN + wMinut

        ' Works in total minutes: "08:45" plus 30 is 525 + 30 = 555, giving "09:15"; totals are
        ' not wrapped at midnight, so "23:30" plus 60 gives "24:30".
        wHHMM2 = ConvertirMinutosEnHoras(wMinutT)
        Return wHHMM2

    End Function
    '--------------------------------------------------------------------
    Public Function RestarInicialFinal(ByRef wHHMMi As String, ByRef wHHMMf As String)
        'Se ingresan dos horas y devuelve la diferencia en minutos

        Dim wVector() As String
        Dim wHoraN As Integer = 0
        Dim wMinutN As Integer = 0
        '
        Dim wMinuI As Integer = 0
        Dim wMinuF As Integer = 0

        ' An empty time counts as 0 minutes.
        If wHHMMi.Length > 0 Then  'Minutos Iniciales
            wVector = Split(wHHMMi, ":")
            wHoraN = wVector(0)
            wMinutN = 0
            If wVector.Length > 1 Then wMinutN = wVector(1)
            '
            wMinuI = wHoraN * 60 + wMinutN

        End If

        If wHHMMf.Length > 0 Then  'Minutos Finales
            wVector = Split(wHHMMf, ":")
            wHoraN = wVector(0)
            wMinutN = 0
            If wVector.Length > 1 Then wMinutN = wVector(1)
            '
            wMinuF = wHoraN * 60 + wMinutN

        End If

        ' An end before the start is taken as the next day: "22:00" to "01:30" is 90 + 1440 - 1320
        ' = 210 minutes.
        If wMinuI > wMinuF Then wMinuF = wMinuF + (24 * 60)
        wMinuF = wMinuF - wMinuI

        Return wMinuF

    End Function
    '--------------------------------------------------------------------
    Public Function ConvertirMinutosEnHoras(ByRef wMinut)

        Dim wHoraN As Integer
        Dim wMinutN As Integer
        Dim wHhStr As String
        Dim wMiStr As String

        '
        Dim wHHMM2 As String = "00:00"

        ' Zero or negative input gives "00:00".
        If wMinut > 0 Then
            ' Integer division splits the total, e.g. 135 gives 2 hours and 15 minutes, "02:15".
            wHoraN = wMinut \ 60
            wMinutN = wMinut - (wHoraN * 60)
            '
            wHhStr = wHoraN.ToString
            If (wHhStr.Length < 2) Then wHhStr = "0" + wHhStr
            wMiStr = wMinutN.ToString
            If (wMiStr.Length < 2) Then wMiStr = "0" + wMiStr
            wHHMM2 = wHhStr + ":" + wMiStr
        End If

        Return wHHMM2

    End Function
    '--------------------------------------------------------------------
    Public Sub SepararHHMMenHHyMM(ByRef wHHMM As String, ByRef wHora As String, ByRef wMinu As String)
        ' Parts are returned unpadded, as typed; empty input gives "0" and "0".
        wHora = "0"
        wMinu = "0"
        If wHHMM.Length > 0 Then
            Dim wVector() As String = Split(wHHMM, ":")
            wHora = wVector(0)
            If wVector.Length > 1 Then wMinu = wVector(1)
        End If
    End Sub
    '--------------------------------------------------------------------

    Public Sub SeparaNamApeCod(ByRef wJunto As String, ByRef wNam As String, ByRef wApe As String, ByRef wCod As Integer)
        'OJO : SE DEBE INGRESAR COMO CADENA JUNTA SEPARADA CON COMA "," - NOMBRE, APELLIDO, CODIGO 
        wNam = ""
        wApe = ""
        wCod = 0
        Try
            ' Fewer than three comma-separated parts, or a code that is not a number, raises here,
            ' sets HayError and keeps any fields already assigned; parts are not trimmed.
            Dim wVector() As String = Split(wJunto, ",")
            wNam = wVector(0)
            wApe = wVector(1)
            wCod = wVector(2)
            HayError = False
        Catch ex As Exception
            HayError = True
        End Try
    End Sub
    '--------------------------------------------------------------------
    Public Function GivmeTheTime() As String

        ' Local clock time as 24-hour HH:mm text.
        Dim wHoraX As String = ""
        '
        '1. Recupero la hora del Local

        wHoraX = TimeOfDay.ToString("HH:mm")
        Return wHoraX

    End Function
    '--------------------------------------------------------------------
    Public Sub BuscarG19wTipEnDt(ByRef p19wTipo As String)
        Existe = False
        ' The caller's text is trimmed and upper-cased in place, being ByRef; empty text or an
        ' unloaded or empty table leaves Existe False.
        p19wTipo = p19wTipo.Trim.ToUpper
        If p19wTipo.Length > 0 Then
            If Not wDt19PTip Is Nothing Then
                If wDt19PTip.Rows.Count > 0 Then
                    ' Single quotes are doubled so the value stays one literal inside the Select
                    ' filter.
                    Dim pFiltro As String = "G19wTipo = '" + p19wTipo.Replace("'", "''") + "'"
                    Dim wFilas() As System.Data.DataRow = wDt19PTip.Select(pFiltro)
                    If wFilas.Length > 0 Then
                        Existe = True
                    End If
                End If
            End If
        End If

    End Sub
    '--------------------------------------------------------------------
    Public Sub BuscarG19wLugEnDt(ByRef p19wLugar As String, ByRef p19wLMon As Decimal)
        Existe = False
        p19wLMon = 0
        If Not wDt19PLug Is Nothing Then
            If wDt19PLug.Rows.Count > 0 Then
                ' Unlike the type lookup, the place is matched as given, without trimming or
                ' upper-casing; the first match supplies G19wLMon, otherwise it stays 0.
                Dim pFiltro As String = "G19wLugar = '" + Replace(p19wLugar, "'", "''") + "'"
                Dim wFilas() As System.Data.DataRow = wDt19PLug.Select(pFiltro)
                If wFilas.Length > 0 Then
                    p19wLMon = wFilas(0).Item("G19wLMon")
                    Existe = True
                End If
            End If
        End If
    End Sub
    '--------------------------------------------------------------------
    Public Sub DameDiaSemana(ByVal pDate As String, ByRef pDiaSem As String)
        ' The text is converted with the current culture; DayOfWeek runs 0 to 6 from Sunday and
        ' indexes wSemana directly.
        Dim wFecha As Date = pDate
        '
        pDiaSem = wSemana(wFecha.DayOfWeek)
        '
    End Sub
    '--------------------------------------------------------------------
    Public Sub CalcularRangoSemana(ByRef pFecha As Date, ByVal pDia As Integer)
        ' Works on a copy, so the caller's pFecha is not moved even though it is ByRef.
        Dim wFecha As Date = pFecha
        Dim wDia As Integer = pDia
        '
        BuscarFechaPorDiaSemana(wFecha, wDia)
        ' The week ends on the first date on or after pFecha that falls on pDia and starts six
        ' days earlier; e.g. pDia 6, Saturday, from a Wednesday gives that Saturday and the Sunday
        ' before it.
        wSemHas = String.Format("{0:yyyy-MM-dd}", wFecha)
        wFecha = wFecha.AddDays(-6)
        wSemDes = String.Format("{0:yyyy-MM-dd}", wFecha)

    End Sub
    '--------------------------------------------------------------------
    Public Sub BuscarFechaPorDiaSemana(ByRef pFecha As Date, ByVal pDia As Integer)
        ' 99 matches no day number, so the loop tests at least once; pDia must be 0 to 6 or the
        ' loop never ends, and the caller's date is moved forward in place.
        Dim wEnc As Integer = 99
        '
        Do While wEnc <> pDia
            wEnc = pFecha.DayOfWeek
            If wEnc <> pDia Then pFecha = pFecha.AddDays(1)
        Loop
        '
    End Sub
    '--------------------------------------------------------------------


End Class
