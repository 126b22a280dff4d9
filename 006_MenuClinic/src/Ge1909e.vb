''' <summary>
''' Builds a one-day appointment grid with one row per 15-minute slot and one column per attendant,
''' and colours each filled cell with that attendant's colour. PrgCG1909c sets the titles and the
''' date, loads the department list and shows the form as a dialog. A department change or the
''' refresh button runs ValidaTodo, which goes through ValidaDate and then CargarDt19. CargarDt19
''' loads three tables, then CrearHeader, CrearTime and CrearDatos build wDTColo in that order
''' before it is bound to DGTime. DGTime_CellFormatting reads wDTAtte again at paint time to pick
''' each column's colour.
''' </summary>
Public Class Ge1909e
    Dim wg11 As ClGes11 = Nothing
    Dim wg19 As ClGes19App = Nothing
    Dim wDTHora As DataTable = Nothing
    Dim wDTAtte As DataTable = Nothing
    Dim wDTDato As DataTable = Nothing
    Dim wDTColo As DataTable = Nothing
    Dim PrgTitulo As String = "Daily Work Plan, Appointments"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim SavIde As Integer = 0
    Dim SavCod As String = "0"
    '
    Dim w19Tim1 As String
    Dim w19Min1 As Integer
    Dim Nam0 As String = ""
    Dim Nam1 As String = "Wt"
    Dim Nam2 As String = "00"
    Dim Nam3 As String = "00"
    Dim Hora As Integer = 7
    Dim Minu As Integer = 0
    Dim wColor As Color
    ''' <summary>
    ''' SavNam and SavColor cache the last colour lookup between CellFormatting calls, and SavColor
    ''' keeps the last matched colour until another lookup succeeds.
    ''' </summary>
    Dim SavColor As String = "Black"
    Dim SavNam As String = " "
    ''' <summary>
    ''' SavDpt is an empty string when no department filter applies; otherwise it holds the code
    ''' taken from the combo text before the colon.
    ''' </summary>
    Dim SavDpt As String = ""
    '
    Dim DateDes As String
    Dim DateHas As String
    '
    Public Function PrgCG1909c() As String
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim + "   -   " + PrgTitulo
        DateDes = LanmedexComun.ClinDTMem.wg00.G00Hoy
        ' Both dates start as the same day, and ValidaDate later rewrites them as yyyy-MM-dd
        ' strings from the picker.
        DateHas = DateDes
        DTPDesde.Value = DateDes
        '
        If LanmedexComun.ClinDTMem.wg03d Is Nothing Then LanmedexComun.ClinDTMem.CargarGes03Dpt()
        CbG03Dpt.DataSource = LanmedexComun.ClinDTMem.wg03d.Dt03d
        CbG03Dpt.SelectedIndex = 0
        ' ShowDialog blocks until the form closes, and "Ok" is returned however it was closed.
        Me.ShowDialog()

        Return "Ok"
    End Function
    '
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        wg19 = New ClGes19App
        ' Each step runs only while no earlier step has set HayError, and MostrarError then shows
        ' whatever message was left.
        If HayError = False Then ValidaDate()
        If HayError = False Then CargarDt19()
        MostrarError()
        Me.Cursor = Cursors.Default
    End Sub
    '
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then TxtMsg.BackColor = System.Drawing.Color.Maroon Else TxtMsg.BackColor = LblTitulo.BackColor
        TxtError = ""
    End Sub
    '
    Private Sub CargarDt19()
        wg19 = New ClGes19App
        wDTHora = wg19.CitasPorHora_1(DateDes, DateHas)                'Agarra Hora U Horas de las citas a desplegar
        wDTAtte = wg19.CitasPorAtte_1(DateDes, DateHas, SavDpt)        'Agarra Attendants de las citas a desplegar
        wDTDato = wg19.CitasPorDetall(DateDes, DateHas)          'Crea tabla con la informaci'on para desplegar
        ' Any empty table stops here before wDTColo is rebuilt or rebound, so DGTime keeps showing
        ' the previous result next to the error.
        If wDTHora.Rows.Count <= 0 Then
            TxtError = "Tabla de HORAS esta vacia"
            HayError = True
            Exit Sub
        End If
        If wDTAtte.Rows.Count <= 0 Then
            TxtError = "Tabla de Citas por Attendants esta vacia"
            HayError = True
            Exit Sub
        End If
        If wDTDato.Rows.Count <= 0 Then
            TxtError = "Tabla de Citas Detalladas por Customer esta vacia"
            HayError = True
            Exit Sub
        End If
        ' The order is required: columns must exist before the time rows are added, and those rows
        ' must exist before CrearDatos writes cells into them.
        CrearHeader()
        CrearTime()
        CrearDatos()
        DGTime.DataSource = wDTColo
    End Sub
    '
    Private Sub CrearHeader()     'Crea Header de las Columnas (G11NamAtt)
        Dim wDr
        Dim wColNam As String
        wDTColo = New DataTable
        wDTColo.Columns.Add("TIME", GetType(String))
        For Each wDr In wDTAtte.Rows
            wColNam = wDr("G11NamAtt")
            wColNam = wColNam + Space(10)
            ' Names are padded and cut to exactly 10 characters, for example "Ana" becomes "Ana"
            ' plus seven spaces. Two attendants whose names share their first ten characters would
            ' give the same column name, which DataTable.Columns.Add rejects.
            wColNam = wColNam.Substring(0, 10)
            wDTColo.Columns.Add(wColNam, GetType(String))
        Next
        wDTColo.AcceptChanges()
    End Sub
    Private Sub CrearTime()       'Crea la primera colomna con separaciones de 15 minutos
        ' The rows run from the earliest start to the latest end, the end itself excluded.
        Dim wTime01 As String = wDTHora.Rows(0)("G19Tim1")
        Dim wTime02 As String = wDTHora.Rows(wDTHora.Rows.Count - 1)("G19Tim1E")
        Dim wTimeWork As String = wTime01
        Dim wDr As DataRow = wDTColo.NewRow
        '
        Do While wTimeWork < wTime02
            wDr = wDTColo.NewRow
            wDr("TIME") = wTimeWork
            wDTColo.Rows.Add(wDr)
            wTimeWork = LanmedexComun.ClinDTMem.SumarMinutosAHoras(wTimeWork, 15)
        Loop
        wDTColo.AcceptChanges()
    End Sub
    Private Sub CrearDatos()
        Dim wDr1 As DataRow = wDTColo.NewRow
        '
        For Each wDr1 In wDTDato.Rows
            CrearDatos_1(wDr1)
        Next
    End Sub
    ''' <summary>
    ''' Finds the attendant row for the detail row and rebuilds the same 10-character column name as
    ''' CrearHeader. A detail row whose attendant is not in wDTAtte is not placed in the grid.
    ''' </summary>
    Private Sub CrearDatos_1(ByRef Dr1 As DataRow)
        Dim AttCod As Integer = Dr1("G19Att")
        Dim AttNam As String = " "
        Dim AttNum As Integer = 0
        For Each wDr As DataRow In wDTAtte.Rows
            AttNum += 1
            If wDr("G19Att") = AttCod Then
                AttNam = wDr("G11NamAtt")
                AttNam += Space(10)                   ' Expandi'o el texto
                AttNam = AttNam.Substring(0, 10)      ' Corta el texto en 10 caracteres lelvandole los espacios
                CrearDatos_2(Dr1, AttCod, AttNam)
                Exit For
            End If
        Next
    End Sub
    Private Sub CrearDatos_2(ByRef Dr1 As DataRow, ByRef AttCod As Integer, ByRef AttNam As String)
        Dim ColNum As Integer = 0
        Dim wxStr As String
        '
        For Each wDr As DataRow In wDTColo.Rows
            ' Nulls become a blank so every attendant cell holds a string, which CellFormatting
            ' treats as empty.
            If IsDBNull(wDr(AttNam)) Then wDr(AttNam) = " "
            ' Slots from the start time up to but not including the end time are filled. For
            ' 09:00–10:00, the 09:00 slot gets "AB-Room 2" (the first two type characters, a dash
            ' and the place), 09:15 gets the customer name, and 09:30 and 09:45 get "*".
            If wDr("TIME") >= Dr1("G19Tim1") And wDr("TIME") < Dr1("G19Tim1E") Then
                If ColNum = 0 Then
                    wxStr = Dr1("G19Tipo")
                    wxStr = wxStr.Substring(0, 2) + "-" + Dr1("G19Lugar")
                    If wxStr.Length > 10 Then wxStr = wxStr.Substring(0, 10)
                    wDr(AttNam) = wxStr
                End If
                If ColNum = 1 Then
                    If IsDBNull(Dr1("G11Nam")) Then Dr1("G11Nam") = "Cust.Name"
                    wxStr = Dr1("G11Nam")
                    If wxStr.Length > 10 Then wxStr = wxStr.Substring(0, 10)
                    wDr(AttNam) = wxStr
                End If
                If ColNum > 1 Then wDr(AttNam) = "*"
                ColNum += 1
            End If
        Next
        wDTColo.AcceptChanges()
    End Sub
    '
    Private Sub ValidaDate()
        Dim wDateDes As Date = DTPDesde.Value
        ' Both values come from the single picker, so the query always covers one day.
        Dim wDateHas As Date = DTPDesde.Value
        '
        DateDes = String.Format("{0:yyyy-MM-dd}", wDateDes)
        DateHas = String.Format("{0:yyyy-MM-dd}", wDateHas)
    End Sub
    '
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub CbG03Dpt_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbG03Dpt.SelectedIndexChanged
        Dim Dpt() As String
        SavDpt = CbG03Dpt.SelectedValue
        ' A value such as "LAB : Laboratory" yields "LAB", and "*ALL" becomes the empty no-filter
        ' value.
        Dpt = SavDpt.Split(":")
        SavDpt = Dpt(0).Trim.ToUpper
        If SavDpt = "*ALL" Then SavDpt = ""
        ValidaTodo()
    End Sub
    Private Sub DGTime_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGTime.CellFormatting
        Dim wColNam As String
        Dim wxStr As String
        Dim wResult As DataRow()
        '
        wColNam = DGTime.Columns(e.ColumnIndex).Name
        wColNam = wColNam.Trim
        ' The colour is looked up only when the column changes, so consecutive cells of one column
        ' reuse SavColor. The trimmed column name must equal the stored name exactly, so a name
        ' longer than ten characters finds no row and keeps the earlier colour.
        If wColNam.Length > 0 AndAlso wColNam <> SavNam Then      'Lee este codigo para buscar color
            SavNam = wColNam
            '
            wxStr = "G11NamAtt = '" + SavNam.Replace("'", "''") + "'"
            wResult = wDTAtte.Select(wxStr)
            If wResult.Length > 0 Then
                SavColor = wResult(0)("G10Color")
                SavColor = SavColor.Trim
            End If
        End If
        If DGTime.Columns(e.ColumnIndex).Name = "TIME" Then Exit Sub
        '
        If IsDBNull(e.Value) Then e.Value = " "                     'En blanco cuando es NULL
        wxStr = e.Value
        wxStr = wxStr.Trim
        If wxStr.Length <= 0 Then Exit Sub                          'Ignora cuando esta blanco
        Try
            wColor = System.Drawing.Color.FromName(SavColor)
            e.CellStyle.BackColor = wColor             'Si el color es invalido salta a  "catch", Pone Color
            ' "*" is blanked only in the displayed value, so continuation slots still appear as a
            ' coloured block.
            If wxStr = "*" Then e.Value = " "                       'Bora * de texto
        Catch
            e.CellStyle.BackColor = Color.Black     'Pone Color
        End Try
    End Sub
End Class
