' Shows a modal weekly summary of payments per attendant, chosen by a year and week number or by a
' date range. The entry function loads the stored week range, sets up the form and runs the
' validation chain before the window appears. The validation steps share HayError and TxtError,
' and they leave the chosen week, date strings and attendant in fields that CargarDt29 and
' Calcular_Resumen read later. For a chosen week, the summary is built only after two
' pending-appointment checks both come back empty; otherwise the user is offered screens to review
' those appointments. Grid clicks, the directory and week pickers, and the name box all feed back
' into the same chain.
Option Explicit On
Option Strict Off

Public Class Ge2921a
    Private wg10a As ClGes10 = Nothing
    Private wG19a As ClGes19Att = Nothing
    Private wG29r As ClGes29Res = Nothing
    Private PrgTitulo As String = "Weekly Summary of Payments"
    Private TxtError As String
    Private HayError As Boolean = False
    Private UsaAutoComplete As Boolean = True
    Private SavIde, SavAtt, SavClt, QueVer As Integer
    Private StrCualApp As String
    Private DateDes, DateHas As Date
    ''' <summary>
    ''' Day names are in DayOfWeek order, so index 0 is Sunday; ValidaDate indexes wSemana by
    ''' DayOfWeek to fill the weekday labels.
    ''' </summary>
    Private wSemVal As String = "Sun,Mon,Tue,Wed,Thu,Fri,Sat"
    Private wSemana As String() = wSemVal.Split(CType(",", Char))
    Private wYear, wSema As Integer
    Private wSIni As String = ""
    Private wSFin As String = ""
    Private wTotMin1, wTotMin2, wTotMinT As Integer
    Private wTotMon1, wTotMon2, wTotMonT As Decimal

    ''' <summary>
    ''' Reads the stored week range, prepares the form and runs the validation chain, then blocks in
    ''' ShowDialog until the user closes the window; the returned text is always "Ok".
    ''' </summary>
    Public Function PrgGe2921a() As String
        DateDes = CDate(ClinDTMem.wSemDes)
        DateHas = CDate(ClinDTMem.wSemHas)
        Comun()
        ValidaTodo()
        MyBase.ShowDialog()
        Return "Ok"
    End Function

    Private Sub Comun()
        Me.Text = Me.Name _
                & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim _
                & ", Level: " & SegLanmedex.Wp03a.P03aNIV

        ' PrgTitulo takes the title label's designer text, replacing its initializer, and the
        ' label then gets the clinic name on a line above; message boxes later use PrgTitulo as
        ' their caption.
        PrgTitulo = LblTitulo.Text
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        Dim wHoy As Date = CDate(ClinDTMem.wg00.G00Hoy)
        LblFechaHoy.Text = "Today's Date: " + String.Format("{0:MMM-dd-yyyy}", wHoy)
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        ' A default Date(0), meaning no stored range, falls back to today's date for that end.
        If DateDes = New Date(0) Then DateDes = CDate(ClinDTMem.wg00.G00Hoy)
        If DateHas = New Date(0) Then DateHas = CDate(ClinDTMem.wg00.G00Hoy)
        DtpDesde.Value = DateDes
        DtpHasta.Value = DateHas
        ' ValidaDate must run first, because BuscarSemana_PorFecha looks up the week by wSIni,
        ' which ValidaDate sets.
        ValidaDate()
        BuscarSemana_PorFecha()
    End Sub

    ''' <summary>
    ''' The order matters. A valid week number rewrites the pickers before ValidaDate reads them,
    ''' and the summary runs only if every earlier step passed. MostrarError runs unless a message
    ''' was already shown, and clears TxtError.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        If Not HayError Then ValidaSemana()
        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaAttendant()
        If Not HayError Then Calcular_Resumen()
        If Not (HayError AndAlso TxtError = "") Then MostrarError()
    End Sub

    Private Sub ValidaSemana()
        ' A year shorter than four characters or not numeric is replaced with the first four
        ' characters of today's value, so CInt below gets numeric text.
        If TxtYear.Text.Length < 4 OrElse Not IsNumeric(TxtYear.Text) Then TxtYear.Text = ClinDTMem.wg00.G00Hoy.Substring(0, 4)
        wYear = CInt(TxtYear.Text)
        wSema = 0

        If Not IsNumeric(TxtWeek.Text) Then Exit Sub
        wSema = CInt(TxtWeek.Text)
        ' The week box is cleared once it is read, so a typed week number applies to one
        ' validation only; later runs use the dates the pickers now hold.
        TxtWeek.Text = ""
        If wSema < 1 Then Exit Sub
        ClinDTMem.Buscar_Fecha_PorSemana(wYear, wSema)
        LblSemana.Text = ""
        If Not ClinDTMem.wg91.Existe Then
            TxtError = "Week Nr.: " & wSema.ToString & " does not exist for year " & wYear.ToString
            wSema = 0
            HayError = True
            TxtWeek.Focus()
            Exit Sub
        End If
        ' This is a plain string comparison, so it orders correctly only when both values share
        ' one fixed-width date format.
        If ClinDTMem.wg91.G91sFin > ClinDTMem.wg00.G00Hoy Then
            TxtError = "Week Nr.: " & ClinDTMem.wg91.G91sNro &
                ", End Date is higher than today's date"
            HayError = True
            TxtWeek.Focus()
            Exit Sub
        End If
        ' Mostrar_Semana copies the found year and week into wYear and wSema, which CargarDt29 and
        ' Calcular_Resumen use; the pickers then show the week's own start and end.
        Mostrar_Semana()
        DateDes = CDate(ClinDTMem.wg91.G91sIni)
        DateHas = CDate(ClinDTMem.wg91.G91sFin)
        DtpDesde.Value = DateDes
        DtpHasta.Value = DateHas
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        ' Maroon marks an error; otherwise the box borrows the count label's color, so
        ' informational text such as a declined prompt looks neutral.
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblCanReg.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub ValidaDate()
        DateDes = DtpDesde.Value
        DateHas = DtpHasta.Value
        wSIni = String.Format("{0:yyyy-MM-dd}", DateDes)
        wSFin = String.Format("{0:yyyy-MM-dd}", DateHas)
        ' The yyyy-MM-dd strings compare in date order as text. When the start is after the end,
        ' the start is pulled back to the end, which gives a one-day range.
        If wSIni > wSFin Then
            wSIni = wSFin
            DateDes = DateHas
            DtpDesde.Value = DateDes
            DtpHasta.Value = DateHas
        End If
        ' For example, a Saturday has DayOfWeek 6, which selects "Sat".
        LblDiaD.Text = wSemana(DateDes.DayOfWeek)
        LblDiaH.Text = wSemana(DateHas.DayOfWeek)
    End Sub

    Private Sub BuscarSemana_PorFecha()
        ClinDTMem.Buscar_Semana_PorFecha(wSIni)
        Mostrar_Semana()
    End Sub

    Private Sub Mostrar_Semana()
        ' When no week is found, only the label is cleared; wYear and wSema keep whatever they
        ' held before.
        If ClinDTMem.wg91.Existe Then
            wYear = ClinDTMem.wg91.G91sYea
            wSema = ClinDTMem.wg91.G91sNro
            LblSemana.Text = "Year: " + wYear.ToString + ", Week: " + wSema.ToString
        Else
            LblSemana.Text = ""
        End If
    End Sub

    Private Sub ValidaAttendant()
        wg10a = New ClGes10
        wg10a.G10Cod = 0
        If IsNumeric(TxtCodAtt.Text) Then wg10a.G10Cod = CInt(TxtCodAtt.Text)
        ' A blank or non-numeric code leaves G10Cod at zero with no lookup, and CargarDt29 passes
        ' that zero as the attendant.
        If wg10a.G10Cod = 0 Then Exit Sub

        wg10a.LeeUnAttendant()
        If wg10a.Existe Then
            UsaAutoComplete = True
            BoxNamApeAtt.Text = wg10a.G11NamApe.Trim
        Else
            ' On failure the code and name are blanked, and HayError stops the chain before the
            ' summary.
            wg10a.G10Cod = 0
            wg10a.G11NamApe = ""
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
        End If
    End Sub

    Private Sub CargarDt29()
        wG29r = New ClGes29Res()
        wG29r.G29rCia = ClinDTMem.wg01.G01CIA
        ' wg10a is created by ValidaAttendant, so this must run after it.
        wG29r.G29rAtt = wg10a.G10Cod
        ' The query is keyed by year and week when wYear is positive, and otherwise by the
        ' yyyy-MM-dd start and end strings.
        If wYear > 0 Then
            wG29r.G29rYea = wYear
            wG29r.G29rSem = wSema
        Else
            wG29r.G29rIni = wSIni
            wG29r.G29rFin = wSFin
        End If
        wG29r.strFiltro = ""
        wG29r.strOrden = ""
        wG29r.LeeReg()
        DgG29.AutoGenerateColumns = False
        DgG29.DataSource = wG29r.Dt29r
        LblCanReg.Text = "Selected: " & CStr(wG29r.Dt29r.Rows.Count)
        wTotMin1 = 0
        wTotMin2 = 0
        wTotMon1 = 0.0
        wTotMon2 = 0.0
        ' Sums are computed only when rows exist, because DataTable.Compute returns DBNull for a
        ' Sum over no rows and CInt or CDec would fail on it.
        If wG29r.Dt29r.Rows.Count > 0 Then
            wTotMin1 = CInt(wG29r.Dt29r.Compute("Sum(G29rMin1)", ""))
            wTotMin2 = CInt(wG29r.Dt29r.Compute("Sum(G29rMin2)", ""))
            wTotMon1 = CDec(wG29r.Dt29r.Compute("Sum(G29rMon1)", ""))
            wTotMon2 = CDec(wG29r.Dt29r.Compute("Sum(G29rMon2)", ""))
        End If
        ' Grand totals add the two columns; for example, 90 and 45 minutes give 135 in wTotMinT,
        ' before ConvertirMinutosEnHoras formats each value.
        wTotMinT = wTotMin1 + wTotMin2
        wTotMonT = wTotMon1 + wTotMon2
        LblMin1.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMin1)
        LblMin2.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMin2)
        LblMinT.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMinT)

        ' N2 gives two decimals with group separators for the current culture; for example, 1234.5
        ' shows as 1,234.50.
        LblMon1.Text = Format(wTotMon1, "N2")
        LblMon2.Text = Format(wTotMon2, "N2")
        LblMonT.Text = Format(wTotMonT, "N2")
    End Sub

    Private Sub VerDetalle(ByVal wAtt As Integer, ByVal wIni As String, ByVal wFin As String)
        Dim PrgVue As New Ge2902a
        ' The cell values arrive as strings and are converted with CDate, so they must be in a
        ' form CDate accepts.
        PrgVue.PrgGe2902a1(wAtt, CDate(wIni), CDate(wFin))
    End Sub

    Private Sub ModificarCita()
        ' Security levels above 2 are refused with an error. After the edit window closes,
        ' ValidaTodo reruns so the summary reflects any change.
        If SegLanmedex.Wp03a.P03aNIV > 1 Then
            HayError = True
            TxtError = "Option only for Security Level less or equal: 2"
            MostrarError()
            Exit Sub
        End If
        Dim wPrg As New Ge1901b
        wPrg.PrgGe1901b(SavIde)
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' ValidaDate runs first so that wSFin matches the pickers. The check is keyed by company, the
    ''' range's end date and pQue, and its count lands in wG19a.CanApp.
    ''' </summary>
    Private Sub BuscarCitasPendientes(pQue As Integer)
        HayError = False
        TxtError = ""
        ValidaDate()
        wG19a = New ClGes19Att
        wG19a.G19Cia = ClinDTMem.wg01.G01CIA
        wG19a.G19Date = wSFin
        wG19a.G19PagoC = pQue
        wG19a.LeeAttComision_Sin_Nomina()
    End Sub


    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs)
        If UsaAutoComplete Then
            ' Only text longer than 10 characters is parsed, so partial typing triggers no
            ' lookups; a parsed code above zero goes into TxtCodAtt and the whole chain reruns.
            If BoxNamApeAtt.Text.Length > 10 Then
                Dim wNamApeM As String = BoxNamApeAtt.Text
                Dim wAtt As Integer = 0
                Dim wNam As String = ""
                Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wNamApeM, wNam, wApe, wAtt)
                If wAtt > 0 Then
                    TxtCodAtt.Text = CStr(wAtt)
                    ValidaTodo()
                End If
            End If
        End If
        ' Resetting to True makes a suppression set by BtnDirAtt_Click last for one text change
        ' only.
        UsaAutoComplete = True
    End Sub

    Private Sub VerDirectorio(ByVal pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        ' The form is hidden while the directory is open. When the directory returns nothing, the
        ' ByRef arguments keep their incoming values, so callers test pCod for zero.
        Me.Visible = False
        Dim wPrg As New Ge1106a
        wPrg.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If wPrg.RetornoGe1106a Is Nothing Then Exit Sub
        pCod = wPrg.RetornoGe1106a.G10Cod
        pNam = wPrg.RetornoGe1106a.G11Nam
        pApe = wPrg.RetornoGe1106a.G11Ape
    End Sub

    Private Sub TxtCodAtt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Any key, even a rejected one, clears the name box, so a stale name never sits next to an
        ' edited code.
        If BoxNamApeAtt.Text <> "" Then BoxNamApeAtt.Text = ""
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtWeek.KeyPress, TxtYear.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DgG29_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgG29.CellClick
        If DgG29.RowCount <= 0 Then Exit Sub
        ' RowIndex is -1 for header clicks, so those are ignored; only clicks in the column bound
        ' to BtnVer open the detail window for that row's attendant and dates.
        If DgG29.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        If DgG29.Columns(DgG29.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            Dim wAtt As Integer = CInt(DgG29.CurrentRow.Cells("G29rAtt").Value)
            Dim wIni As String = CStr(DgG29.CurrentRow.Cells("G29rIni").Value)
            Dim wFin As String = CStr(DgG29.CurrentRow.Cells("G29rFin").Value)
            VerDetalle(wAtt, wIni, wFin)
        End If
    End Sub

    Private Sub BtnDirAtt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDirAtt.Click
        Dim wCod As Integer = 0
        Dim wNam As String = ""
        Dim wApe As String = ""
        VerDirectorio(83, wCod, wNam, wApe)
        If wCod > 0 Then
            TxtCodAtt.Text = CStr(wCod)
            ' Turning autocomplete off keeps the name-box handler from reparsing the text set on
            ' the next line; ValidaTodo then validates the code.
            UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNam) & " " & RTrim(wApe)
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnPayRoll_Click(sender As Object, e As EventArgs) Handles BtnPayRoll.Click
        ' Runs the summary directly, without the week, date and attendant checks that ValidaTodo
        ' performs first.
        Calcular_Resumen()
    End Sub

    Private Sub Calcular_Resumen()
        ' The pending checks and the rebuild run only for a chosen week; with wSema at zero, only
        ' the stored rows are loaded.
        If wSema > 0 Then
            ' Runs two checks in order, pQue 0 and then pQue 1, and each one offers a different
            ' review screen. Answering No exits without loading the grid and leaves the question
            ' in TxtError, so under ValidaTodo it then shows in TxtMsg with the neutral color.
            BuscarCitasPendientes(0)
            If wG19a.CanApp > 0 Then
                TxtError = "There are: " & wG19a.CanApp.ToString & " appointmens pending for final PayRoll" & vbCrLf &
                    "Do you want to review them at this time ?"
                Dim Ans As DialogResult = MessageBox.Show(
                    TxtError, PrgTitulo, MessageBoxButtons.YesNo,
                    MessageBoxIcon.Question)
                If Ans = System.Windows.Forms.DialogResult.No Then Exit Sub
                Dim wPrg As New Ge2901a
                wPrg.PrgGe2901a2(wG19a.G19Date)
                ' With HayError set and TxtError cleared by MostrarError, ValidaTodo skips its own
                ' MostrarError, so this hint stays visible.
                TxtError = "If you updated the payRoll, Try again to do the Summary"
                HayError = True
                MostrarError()
                Exit Sub
            End If
            BuscarCitasPendientes(1)
            If wG19a.CanApp > 0 Then
                TxtError = "There are: " & wG19a.CanApp.ToString & " appointmens pending for final PayRoll" & vbCrLf &
                    "Do you want to review them at this time ?"
                Dim Ans As DialogResult = MessageBox.Show(
                    TxtError, PrgTitulo, MessageBoxButtons.YesNo,
                    MessageBoxIcon.Question)
                If Ans = System.Windows.Forms.DialogResult.No Then Exit Sub
                Dim wPrg As New Ge2902a
                wPrg.PrgGe2902a1(0, CDate(wG19a.G19Date), CDate(wG19a.G19Date))
                TxtError = "If you updated the payRoll, Try again to do the Summary"
                HayError = True
                MostrarError()
                Exit Sub
            End If
            ' The summary is built only when both checks found nothing pending; CargarDt29 then
            ' reloads the grid and the totals.
            Me.Cursor = Cursors.WaitCursor
            wG29r.ArmarResumen_1(wYear, wSema)
            Me.Cursor = Cursors.Default
        End If
        CargarDt29()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnWeek_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        Dim wPrg As New Ge9106a
        ' The pickers take the chosen week's range, the week label and fields are refreshed, and
        ' the stored rows are loaded; attendant validation and the summary build are skipped.
        wPrg.PrgGe9106_Menos(20)
        If wPrg.RetornoGe9106a Is Nothing Then Exit Sub
        DtpDesde.Value = CDate(wPrg.RetornoGe9106a.G91sIni)
        DtpHasta.Value = CDate(wPrg.RetornoGe9106a.G91sFin)
        ValidaDate()
        BuscarSemana_PorFecha()
        CargarDt29()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
