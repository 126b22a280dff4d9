' Lists the appointments of one attendant up to a chosen end date, and lets the user view or edit
' a row, export the rows, or open the pay-roll screen for the week that date belongs to. Both
' public entry points run Comun first, then set the end date and call ValidaTodo. ValidaTodo runs
' ValidaDate, ValidaAttendant and CargarDt19 in that order, and each step runs only while HayError
' is still False. The week record that ValidaDate fills in wg91Sem is read again later by the
' export and pay-roll buttons.
Imports System.Data.SqlClient

Imports HsUtil
Imports HsDatos
Imports HsGeneral
Imports HsContab

Partial Public Class Ge2901a
    Inherits System.Windows.Forms.Form

    Dim wg10a As ClGes10 = Nothing
    Dim wg29App As ClGes29App = Nothing
    Dim wG19Att As ClGes19Att = Nothing
    Dim wg19b As ClGes19App = Nothing
    Dim wg91Sem As ClGes91Sem = Nothing
    Dim PrgTitulo As String = "Appointments Ready to be Delivered to Pay-Roll"
    ''' <summary>
    ''' TxtError and HayError are shared by every validation step. MostrarError shows and clears
    ''' TxtError but leaves HayError as it is.
    ''' </summary>
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' When this is False, the next TextChanged of the name box skips the code lookup. The handler
    ''' then sets it back to True, so a False suppresses only one change.
    ''' </summary>
    Dim UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Id of the grid row last clicked, passed to the detail and modify screens.
    ''' </summary>
    Dim SavIde As Int32 = 0
    Dim SavClt As Int32 = 0
    Dim StrCualApp As String
    Dim wSEmDes As String
    Dim wSEmHas As String
    Dim DateDes As Date = #12:00:00 AM#
    Dim DateHas As Date = #12:00:00 AM#
    Dim WrkDate As Date = #12:00:00 AM#
    ''' <summary>
    ''' By default the end date is the day before the shared week start: if the week starts on a
    ''' Monday, the Sunday before is shown. Levels above 2 with a positive code get their own code
    ''' filled in. Levels 4 and up cannot change the attendant.
    ''' </summary>
    Public Sub PrgGe2901a1()
        Comun()
        WrkDate = LanmedexComun.ClinDTMem.wSemDes
        WrkDate = WrkDate.AddDays(-1) ' Esto es para mostrar el dia anterior al comienzo de la semana.
        DTPHasta.Value = WrkDate
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = LanmedexComun.ClinDTMem.ACG11NamApe
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV > 2 Then If LanmedexComun.SegLanmedex.Wp03a.P03cCod > 0 Then TxtCodAtt.Text = CStr(LanmedexComun.SegLanmedex.Wp03a.P03cCod)
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV >= 4 Then
            BoxNamApeAtt.Enabled = False
            TxtCodAtt.Enabled = False
            BtnDirAtt.Visible = False
        End If
        ValidaTodo()
        If Not HayError Then TxtMsg.Text = "Important: ONLY PROCESSED Appointments are shown here "
        ShowDialog()
    End Sub
    ''' <summary>
    ''' The attendant controls are locked and the code box is never filled here, so unless it
    ''' already holds digits, ValidaAttendant leaves the attendant at 0.
    ''' </summary>
    Public Sub PrgGe2901a2(pDateHas As String)
        Comun()
        DTPHasta.Value = CDate(pDateHas)
        BoxNamApeAtt.Enabled = False
        TxtCodAtt.Enabled = False
        BtnDirAtt.Visible = False
        ValidaTodo()
        If Not HayError Then TxtMsg.Text = "Important: ONLY PROCESSED Appointments are shown here "
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Must run before ValidaTodo, because ValidaDate uses the wg91Sem object created here.
    ''' </summary>
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(LanmedexComun.SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        WrkDate = CDate(LanmedexComun.ClinDTMem.wg00.G00Hoy)
        LblFechaHoy.Text = "Today's Date: " + String.Format("{0:MMM-dd-yyyy}", WrkDate)
        wg91Sem = New ClGes91Sem
    End Sub
    ''' <summary>
    ''' wG19Att is new on each run. ValidaDate and ValidaAttendant must write the date and attendant
    ''' into it before CargarDt19 reads from it.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        wG19Att = New ClGes19Att
        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaAttendant()
        If Not HayError Then CargarDt19()
        MostrarError()
    End Sub
    ''' <summary>
    ''' Errors get a maroon background; otherwise the box borrows the count label's color.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblCanReg.BackColor
        End If
        TxtError = ""
    End Sub
    ''' <summary>
    ''' Ide and PagoC are zeroed and the filter and order left empty. The date and attendant set
    ''' earlier are what LeeAttComision receives. Export is enabled only when at least one row comes
    ''' back.
    ''' </summary>
    Private Sub CargarDt19()
        wG19Att.G19Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        wG19Att.G19Ide = 0
        wG19Att.G19PagoC = 0
        wG19Att.strFiltro = ""
        wG19Att.strOrden = ""
        wG19Att.LeeAttComision()
        If wG19Att.Dt19Att.Rows.Count < 1 Then
            BtnExport.Enabled = False
        Else
            BtnExport.Enabled = True
        End If
        ' Columns are not generated, so the grid uses its designed columns and binds them by name.
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wG19Att.Dt19Att
        ' The modify button column stays visible only for level 1 or lower.
        If LanmedexComun.SegLanmedex.Wp03a.P03aNIV > 1 Then DgG19.Columns("BtnMod").Visible = False
        LblCanReg.Text = "Selected: " + CStr(wG19Att.Dt19Att.Rows.Count)
    End Sub
    Private Sub ValidaDate()
        DateHas = DTPHasta.Value
        wG19Att.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
        ' DayOfWeek runs from 0 for Sunday to 6 for Saturday and indexes wSemana.
        LblDiaH.Text = LanmedexComun.ClinDTMem.wSemana(DateHas.DayOfWeek)
        wg91Sem.G91sYea = 0
        wg91Sem.G91sNro = 0
        ' Year and number are zero and the finish is empty, so the formatted end date is the only
        ' value given before LeeReg.
        wg91Sem.G91sIni = wG19Att.wFehHas
        wg91Sem.G91sFin = ""
        wg91Sem.LeeReg()
        If Not wg91Sem.Existe Then
            TxtError = "You must generate the dates of the week for this accounting year."
            HayError = True
        End If
    End Sub
    ''' <summary>
    ''' The attendant is first reset to 0. An empty, non-numeric or zero code leaves it at 0 with no
    ''' error.
    ''' </summary>
    Private Sub ValidaAttendant()
        wg10a = New ClGes10
        wG19Att.G19Att = 0
        wG19Att.G11NamAtt = ""
        If IsNumeric(TxtCodAtt.Text) Then wg10a.G10Cod = CInt(TxtCodAtt.Text)
        If wg10a.G10Cod = 0 Then Exit Sub
        wg10a.LeeUnAttendant()
        If wg10a.Existe Then
            wG19Att.G19Att = wg10a.G10Cod
            wG19Att.G11NamAtt = wg10a.G11NamApe.Trim
            UsaAutoComplete = True
            ' Setting Text raises TextChanged. With the flag True, that handler may parse a code
            ' from the name and call ValidaTodo again.
            BoxNamApeAtt.Text = wg10a.G11NamApe.Trim
        Else
            wG19Att.G19Att = 0
            wG19Att.G11NamAtt = ""
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
        End If
    End Sub
    Private Sub VerDetalle()
        Dim wwDetalle As New Ge1905a
        wwDetalle.PrgGe1905a(SavIde)
    End Sub
    Private Sub ModificarCita()
        Dim wNewApp As New Ge1901b
        wNewApp.PrgGe1901b(SavIde)
        ' Reloads the grid after the edit screen closes.
        ValidaTodo()
    End Sub
    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        Dim wTexto As String
        Dim wNam As String
        Dim wApe As String
        Dim wCod As Int32
        If UsaAutoComplete = True Then
            ' Text of 10 characters or fewer is ignored, so typing short fragments triggers no
            ' lookup.
            If BoxNamApeAtt.Text.Length > 10 Then
                wTexto = BoxNamApeAtt.Text
                wCod = 0
                wNam = ""
                wApe = ""
                LanmedexComun.ClinDTMem.SeparaNamApeCod(wTexto, wNam, wApe, wCod)
                If wCod > 0 Then
                    TxtCodAtt.Text = CStr(wCod)
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    ''' <summary>
    ''' The form is hidden while the directory is open. If nothing is chosen, the ByRef values are
    ''' left as the caller set them, so the caller's code stays 0.
    ''' </summary>
    Private Sub VerDirectorio(pQue As Int32, ByRef pCod As Int32, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim Wdir As New Ge1106a
        Wdir.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If Wdir.RetornoGe1106a Is Nothing Then Exit Sub
        pCod = Wdir.RetornoGe1106a.G10Cod
        pNam = Wdir.RetornoGe1106a.G11Nam
        pApe = Wdir.RetornoGe1106a.G11Ape
    End Sub
    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and backspace are accepted, but any key press, even a rejected one, clears
        ' the name box.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamApeAtt.Text <> "" Then BoxNamApeAtt.Text = ""
    End Sub
    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount <= 0 Then Exit Sub
        Dim nCol As Int32 = e.ColumnIndex
        ' Column 0 and the header row (index -1) are ignored. Buttons are matched by the
        ' upper-cased column name.
        If nCol <= 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim sCol As String
        sCol = DgG19.Columns.Item(nCol).Name.Trim.ToUpper
        If sCol = "BTNVER" Then
            SavIde = CInt(DgG19.CurrentRow.Cells("G19Ide").Value)
            VerDetalle()
            Exit Sub
        End If
        If sCol = "BTNMOD" Then
            SavIde = CInt(DgG19.CurrentRow.Cells("G19Ide").Value)
            ModificarCita()
            Exit Sub
        End If
    End Sub
    Private Sub BtnVerApp_Click(sender As Object, e As EventArgs) Handles BtnVerApp.Click
        Me.Visible = False
        Dim wVerApp As New Ge1906b
        ' The week bounds come from shared memory, not from the chosen end date. The attendant is
        ' the one from the last validation.
        wVerApp.PrgCG1906b_Uno(CStr(wG19Att.G19Att), LanmedexComun.ClinDTMem.wSemDes, LanmedexComun.ClinDTMem.wSemHas)
        Me.Visible = True
    End Sub
    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wCod As Int32 = 0
        Dim wNam As String = ""
        Dim wApe As String = ""
        VerDirectorio(83, wCod, wNam, wApe)
        If wCod > 0 Then
            TxtCodAtt.Text = CStr(wCod)
            ' Turning the flag off stops the name assignment below from parsing a code. ValidaTodo
            ' is then called directly instead.
            UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNam) + " " + RTrim(wApe)
            ValidaTodo()
        End If
    End Sub
    ''' <summary>
    ''' Revalidates first. It refuses when there are no rows or when the week's finish, compared as
    ''' a string with today, is later. Otherwise it imports the rows and reloads.
    ''' </summary>
    Private Sub BtnExport_Click(sender As Object, e As EventArgs) Handles BtnExport.Click
        ValidaTodo()
        If HayError Then Exit Sub
        If wG19Att.Dt19Att.Rows.Count < 1 Then
            TxtError = "No have New Appointmens for Export"
            HayError = True
            MostrarError()
        ElseIf wg91Sem.G91sFin > LanmedexComun.ClinDTMem.wg00.G00Hoy Then
            TxtError = "This week has NOT ended. Can't export incomplete weeks"
            HayError = True
            MostrarError()
        Else
            Me.Cursor = Cursors.WaitCursor
            wg29App = New ClGes29App
            wg29App.ImportarData(wG19Att)
            ValidaTodo()
            If Not HayError Then
                ' ValidaTodo has just reset the message, so the success text appears only when the
                ' reload raised no error.
                TxtError = "Appointments Exported"
                MostrarError()
            End If
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub BtnPayRoll_Click(sender As Object, e As EventArgs) Handles BtnPayRoll.Click
        ' The attendant is checked again. The week bounds come from the last ValidaDate, which
        ' is run again only if no week was found.
        HayError = False
        TxtError = ""
        If Not wg91Sem.Existe Then ValidaDate()
        If Not HayError Then ValidaAttendant()
        If HayError Then MostrarError()
        If HayError = False Then
            Me.Visible = False
            Dim wGe2902a As New Ge2902a
            ' Passes the attendant and the week start and finish, converted with CDate. The list
            ' is reloaded after that screen closes.
            wGe2902a.PrgGe2902a1(wG19Att.G19Att, CDate(wg91Sem.G91sIni), CDate(wg91Sem.G91sFin))
            ValidaTodo()
            Me.Visible = True
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnwEEK_Click(sender As Object, e As EventArgs) Handles BtnwEEK.Click
        Dim wPrgGe9106 As New Ge9106a
        ' If the picker returns Nothing, nothing changes. Otherwise the end date becomes the
        ' chosen week's finish and the list reloads.
        wPrgGe9106.PrgGe9106_Menos(13)
        If wPrgGe9106.RetornoGe9106a Is Nothing Then Exit Sub
        DTPHasta.Value = CDate(wPrgGe9106.RetornoGe9106a.G91sFin)
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
