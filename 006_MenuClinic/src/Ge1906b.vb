' Shows the appointments of one attendant, or of all attendants, over a date range, and lets the
' operator change status, mark rows done, edit time off, export, print and e-mail the list.
' PrgCG1906b or PrgCG1906b_Uno presets the controls, then Comun loads the data and opens the form
' modally. Every reload goes through ValidaTodo, which builds a fresh wg19 and runs date check,
' attendant check and grid load in that order, skipping later steps once HayError is set.
' NoDisparar lets code change ComboCualApp without its change handler starting a second reload.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports HsUtil.EMailF1

Public Class Ge1906b

    ''' <summary>
    ''' Attendant lookup object, replaced on each ValidaAttendant call; BtnColor_Click declares its
    ''' own local of the same name instead.
    ''' </summary>
    Private wg10 As ClGes10 = Nothing
    Private wg14 As ClGes14 = Nothing
    ''' <summary>
    ''' Recreated by every ValidaTodo; holds the filter values and Dt19App, the table the grid binds
    ''' to and that mail, print and time-off actions read.
    ''' </summary>
    Private wg19 As ClGes19App = Nothing

    ''' <summary>
    ''' Rows of Dt19App for the attendant currently being mailed, filled by Email_Body_ArmaDt and
    ''' read by EmailBody.
    ''' </summary>
    Private Dw() As DataRow
    Private Dr As DataRow

    Private PrgTitulo As String = "Attendants Appointments. Today's date: "
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' When True, the next SelectedIndexChanged skips ValidaTodo, and the handler then clears the
    ''' flag, so it must be set just before code changes the combo index.
    ''' </summary>
    Private NoDisparar As Boolean = False
    ''' <summary>
    ''' When False, the next BoxNamApeAtt TextChanged skips the name-to-code parse; the handler
    ''' always sets it back to True.
    ''' </summary>
    Private UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Identifier of the row whose detail VerDetalle opens; zero means none was picked.
    ''' </summary>
    Private SavIde As Integer = 0
    ''' <summary>
    ''' Combo index chosen at entry: 0 when the range is one day, 1 otherwise.
    ''' </summary>
    Dim QueMostrar As Integer = 0

    Private wFiltro As String
    Private wEBody As String
    ''' <summary>
    ''' Padding source for Email_Body_Dato; the widest field passed there is 40, within its 55
    ''' spaces.
    ''' </summary>
    Private wEBlan As String = "                                                       "
    Private wERaya As String = "_______________________________________________________"

    ''' <summary>
    ''' Taken from G00Hoy when the form object is created, and used as the default range and in the
    ''' title.
    ''' </summary>
    Private wrkDate As Date = CDate(ClinDTMem.wg00.G00Hoy)

    ''' <summary>
    ''' Defaults to the logged operator's own code and today; operators at level 3 or above cannot
    ''' pick another attendant or change the color.
    ''' </summary>
    Function PrgCG1906b() As String
        TxtCodAtt.Text = CStr(SegLanmedex.Wp03a.P03cCod)
        DTPDesde.Value = wrkDate
        DTPHasta.Value = wrkDate
        If SegLanmedex.Wp03a.P03aNIV >= 3 Then
            TxtCodAtt.Enabled = False
            BoxNamApeAtt.Enabled = False
            BtnColor.Enabled = False
        End If

        QueMostrar = 0

        Comun()

        Return "Ok"
    End Function

    ''' <summary>
    ''' Opens on a given attendant and range. The color button starts disabled and only
    ''' ValidaAttendant re-enables it when the code exists. The lock on attendant selection here
    ''' starts at level 4, not 3. Identical date strings pick combo index 0, different ones pick 1.
    ''' </summary>
    Function PrgCG1906b_Uno(pCod As String, pDesde As String, pHasta As String) As String
        TxtCodAtt.Text = pCod
        DTPDesde.Value = CDate(pDesde)
        DTPHasta.Value = CDate(pHasta)
        BtnColor.Enabled = False
        If SegLanmedex.Wp03a.P03aNIV >= 4 Then
            TxtCodAtt.Enabled = False
            BoxNamApeAtt.Enabled = False
        End If

        If pDesde = pHasta Then
            QueMostrar = 0
        Else
            QueMostrar = 1
        End If

        Comun()

        Return "Ok"
    End Function

    ''' <summary>
    ''' NoDisparar is raised before the index change so the handler does not reload; ValidaTodo is
    ''' then called once explicitly, and ShowDialog blocks until the form closes.
    ''' </summary>
    Private Sub Comun()
        Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim() + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = PrgTitulo + String.Format("{0:MMM-dd-yyyy}", wrkDate) + vbCrLf +
                                     "Update your Appointments Status according to your security level"

        CargarAutoCompletar()

        NoDisparar = True
        ComboCualApp.SelectedIndex = QueMostrar

        ValidaTodo()

        ShowDialog()
    End Sub

    Private Sub CargarAutoCompletar()
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""

        Me.Cursor = Cursors.WaitCursor

        ' A fresh object here means G19Att, names and dates from the previous load never leak into
        ' the next one.
        wg19 = New ClGes19App()

        If HayError = False Then ValidaDate()
        If HayError = False Then ValidaAttendant()
        If HayError = False Then CargarDt19()

        MostrarError()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shows the pending message, colors the label maroon only on error, then clears the text so
    ''' the next run starts empty.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError

        If HayError Then
            LblMsg.BackColor = Color.Maroon
        Else
            LblMsg.BackColor = LblTitulo.BackColor
        End If

        TxtError = ""
    End Sub

    ''' <summary>
    ''' Passes the loaded appointment table and its G19Att column name to LeePorLista, giving the
    ''' Dt14 rows that the mail loop walks.
    ''' </summary>
    Private Sub CargarDt14()
        wg14 = New ClGes14()
        wg14.LeePorLista(wg19.Dt19App, "G19Att")

    End Sub

    Private Sub CargarDt19()
        ' The attendant column is shown only when G19Att is 0, that is when all attendants are
        ' listed.
        DgG19.Columns("G19Att").Visible = False

        If wg19.G19Att = 0 Then
            DgG19.Columns("G19Att").Visible = True
        End If

        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        ' The first two characters of the selected item are read as a number, so each combo item's
        ' text must start with two characters CInt accepts.
        wg19.wCualApp = CInt(ComboCualApp.SelectedItem.substring(0, 2))
        wg19.strOrden = ""
        wg19.AddTimeOff = True

        wg19.LeeApp()
        ' Ubicar_Clash runs only when rows exist.
        If wg19.Dt19App.Rows.Count > 0 Then
            wg19.Ubicar_Clash()
        End If

        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19.Dt19App

        LblCanReg.Text = "Selected: " + CStr(wg19.Dt19App.Rows.Count)

        Dim mTotMin As Integer = 0
        ' Guarded because Sum over an empty table yields DBNull, which CInt cannot convert.
        If wg19.Dt19App.Rows.Count > 0 Then
            mTotMin = CInt(wg19.Dt19App.Compute("Sum(G19Min3)", "")) 'G19Min3 = invoice mins.
        End If

        LblMinutes.Text = ClinDTMem.ConvertirMinutosEnHoras(mTotMin)

    End Sub

    Private Sub ValidaDate()
        ' The yyyy-MM-dd strings sort in date order, so the string comparison below works as a
        ' date comparison.
        wg19.wFehDes = String.Format("{0:yyyy-MM-dd}", DTPDesde.Value)
        wg19.wFehHas = String.Format("{0:yyyy-MM-dd}", DTPHasta.Value)

        ' A start after the end collapses both pickers onto the end date.
        If wg19.wFehDes > wg19.wFehHas Then
            wg19.wFehDes = wg19.wFehHas
            DTPDesde.Value = CDate(wg19.wFehDes)
            DTPHasta.Value = CDate(wg19.wFehDes)
        End If

        If wg19.wFehDes <> wg19.wFehHas Then
            ' SelectedIndexChanged fires only when the index really changes, so the flag is raised
            ' exactly when that event will come and consume it; the reload then continues within
            ' this same ValidaTodo.
            NoDisparar = (ComboCualApp.SelectedIndex <> 1)
            ComboCualApp.SelectedIndex = 1
        End If

    End Sub

    Private Sub ValidaAttendant()
        wg10 = New ClGes10()

        ' Cleared first so an empty, non-numeric or zero code falls through to the early return
        ' meaning all attendants, without an error.
        wg19.G19Att = 0
        wg19.G11NamAtt = ""

        If IsNumeric(TxtCodAtt.Text) Then
            wg10.G10Cod = CInt(TxtCodAtt.Text)
        End If

        If wg10.G10Cod = 0 Then
            Exit Sub
        End If

        wg10.LeeUnAttendant()

        If wg10.Existe Then
            wg19.G19Att = wg10.G10Cod
            wg19.G11NamAtt = wg10.G11NamApe.Trim()
            UsaAutoComplete = True
            ' UsaAutoComplete is True, so this assignment raises TextChanged with parsing enabled.
            BoxNamApeAtt.Text = wg10.G11NamApe.Trim()
            BtnColor.Enabled = True
        Else
            wg19.G19Att = 0
            wg19.G11NamAtt = ""
            ' Stops the ValidaTodo chain, so the grid is not reloaded and keeps its previous
            ' binding.
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
        End If
    End Sub

    Private Sub VerDetalle()
        If SavIde = 0 Then
            Exit Sub
        End If

        Dim f As New Ge1905a()
        f.PrgGe1905a(SavIde)
    End Sub

    ''' <summary>
    ''' A G19Ide of 0 marks a time-off row, added because AddTimeOff is set, so it goes to the
    ''' time-off editor; real appointments go to Ge1901b2, then the list reloads.
    ''' </summary>
    Private Sub Marcar_Done(ByVal pIde As Integer, ByVal pCus As Integer)
        If pIde = 0 Then
            Modificar_TimeOff()
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim cWins As New Ge1901b2()
            cWins.PrgMarca_Done(wg19, pIde, pCus)
            Me.Cursor = Cursors.Default
            ValidaTodo()
        End If
    End Sub

    ''' <summary>
    ''' Same routing as Marcar_Done, but time-off rows go to confirmation instead of editing.
    ''' </summary>
    Private Sub ModificarCita_Stt(ByVal pIde As Integer, ByVal pCus As Integer)
        If pIde = 0 Then
            Confirmar_TimeOff()
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim cWins As New Ge1901b2()
            cWins.PrgGe1901b2(pIde, pCus)
            Me.Cursor = Cursors.Default
            ValidaTodo()
        End If
    End Sub

    Private Sub ModificarCita_App(ByVal pIde As Integer)
        If pIde = 0 Then
            Confirmar_TimeOff()
        Else
            Me.Cursor = Cursors.WaitCursor
            Dim cWins As New Ge1901b()
            cWins.PrgGe1901b(pIde)
            Me.Cursor = Cursors.Default
            ValidaTodo()
        End If
    End Sub

    Private Sub Modificar_TimeOff()
        Dim f As New Ge1901k1()
        ' With all attendants listed, the attendant is taken from the current grid row, which
        ' relies on the G19Att column.
        Dim wAtt As Integer = wg19.G19Att
        If wAtt = 0 Then wAtt = CInt(DgG19.CurrentRow.Cells("G19Att").Value)
        f.PrgGe1901k(wAtt)
        ValidaTodo()
    End Sub
    Private Sub Confirmar_TimeOff()
        ' Operators at level 3 or higher get no confirmation dialog and no reload.
        If SegLanmedex.Wp03a.P03aNIV >= 3 Then
            Exit Sub
        End If

        Dim f As New Ge1901k2()
        f.PrgGe1901K2(wg19.G19Att)
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' Hides this form while the directory is open. The ByRef values change only when a selection
    ''' comes back, so callers test pCod for zero to detect a cancel.
    ''' </summary>
    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim f As New Ge1106a()
        f.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True

        If f.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If

        pCod = f.RetornoGe1106a.G10Cod
        pNam = f.RetornoGe1106a.G11Nam
        pApe = f.RetornoGe1106a.G11Ape

        CargarAutoCompletar()

    End Sub

    ''' <summary>
    ''' Only digits and backspace are accepted, but any keystroke, even a rejected one, clears the
    ''' name box so code and name cannot disagree.
    ''' </summary>
    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim wChr = e.KeyChar
        If (wChr >= "0"c AndAlso wChr <= "9"c) Or wChr = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If BoxNamApeAtt.Text <> "" Then
            BoxNamApeAtt.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Only text longer than 10 characters is parsed into name, surname and code; a positive code
    ''' is copied to TxtCodAtt and triggers a reload.
    ''' </summary>
    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        If UsaAutoComplete Then
            If BoxNamApeAtt.Text.Length > 10 Then
                Dim wNamApeCod = BoxNamApeAtt.Text
                Dim mCod As Integer = 0
                Dim mNam As String = ""
                Dim mApe As String = ""
                ClinDTMem.SeparaNamApeCod(wNamApeCod, mNam, mApe, mCod)
                If mCod > 0 Then
                    TxtCodAtt.Text = CStr(mCod)
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub TxtNamAtt_KeyPress(sender As Object, e As KeyPressEventArgs)
        If TxtCodAtt.Text <> "" Then
            TxtCodAtt.Text = ""
        End If
    End Sub

    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        ' Skips the reload once when code changed the index, then re-arms the handler.
        If Not NoDisparar Then
            ValidaTodo()
        End If
        NoDisparar = False
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        ' Header clicks arrive with row index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If DgG19.RowCount > 0 Then
            With DgG19
                If .CurrentRow.Index >= 0 Then
                    ' Actions are chosen by the clicked column's DataPropertyName; each branch
                    ' reads G19Ide, and G19Cus where needed, from the current row.
                    Dim wColNam = DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName

                    If wColNam = "BtnVer" Then
                        SavIde = CInt(.CurrentRow.Cells("G19Ide").Value)
                        Call VerDetalle()
                        Exit Sub
                    End If

                    If wColNam = "BtnMod" Then
                        Call ModificarCita_Stt(CInt(.CurrentRow.Cells("G19Ide").Value), CInt(.CurrentRow.Cells("G19Cus").Value))
                        Exit Sub
                    End If

                    If wColNam = "BtnModApp" Then
                        Call ModificarCita_App(CInt(.CurrentRow.Cells("G19Ide").Value))
                        Exit Sub
                    End If

                    If wColNam = "BtnDone" Then
                        Call Marcar_Done(CInt(.CurrentRow.Cells("G19Ide").Value), CInt(.CurrentRow.Cells("G19Cus").Value))
                    Else

                    End If

                Else

                End If
            End With
        End If

    End Sub

    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        Dim wCod As Integer = 0
        Dim wNam As String = ""
        Dim wApe As String = ""

        ' On return, wCod stays 0 if nothing was chosen.
        VerDirectorio(83, wCod, wNam, wApe)
        If wCod > 0 Then
            TxtCodAtt.Text = CStr(wCod)
            ' Parsing is disabled because the name set next has no embedded code; ValidaTodo
            ' reloads with the code put in TxtCodAtt.
            UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNam) + " " + RTrim(wApe)
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor

        Dim TituloPlano = Me.Name + "-Appointments"
        ' Exports the grid as bound, with the form name in the sheet title.
        Dim wDg As New HsUtil.DgToExcel
        wDg.HojaDeExcel(Conex.parSistema, DgG19, TituloPlano)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnMail_Click(sender As Object, e As EventArgs) Handles BtnMail.Click
        ' Sends one message per Dt14 row, each built from that row's attendant appointments and
        ' addressed to G14MailDom; the text from EmailBody is passed as mEmailSubj.
        CargarDt14()

        If wg14.Dt14.Rows.Count > 0 Then
            If wg14.Existe Then
                For Each Dr In wg14.Dt14.Rows
                    wg14.CargarRegistro(Dr)
                    EmailBody()

                    Dim mEmailFrom = Conex.parEmailFrom
                    Dim mEmailTo = wg14.G14MailDom
                    Dim mNam = ClinDTMem.wg01.G01NAM.Trim()
                    Dim mEmailSubj As String = wEBody

                    Dim vEmail = New HsUtil.EMailF1()
                    vEmail.EMailF1a(mEmailFrom, mEmailTo, mNam, mEmailSubj, Conex.parEmailPass, Conex.parEmailPort, Conex.parEmailHost)

                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a fixed-width text table: a heading line, an underline line, then one line per
    ''' appointment, appending G19Tex0 only when G19Step is above 0.
    ''' </summary>
    Private Sub EmailBody()
        Email_Body_ArmaDt()

        If Dw.Length > 0 Then
            wEBody = ""
            wEBody += "Appointments Information to: " + wg19.G11NamAtt.Trim() + vbCrLf + " " + vbCrLf
            Dim wDato As String

            wDato = "  DATE"
            Email_Body_Dato(wDato, 15)
            wDato = "Start"
            Email_Body_Dato(wDato, 11)
            wDato = "Minut."
            Email_Body_Dato(wDato, 11)
            wDato = "End"
            Email_Body_Dato(wDato, 11)
            wDato = "Service"
            Email_Body_Dato(wDato, 18)
            wDato = "CUSTOMER NAME"
            Email_Body_Dato(wDato, 40)

            wEBody += " " + vbCrLf
            Email_Body_Dato("_________", 12)
            Email_Body_Dato("_____", 8)
            Email_Body_Dato("_____", 7)
            Email_Body_Dato("_____", 8)
            Email_Body_Dato("________________", 15)
            Email_Body_Dato("_______________________", 40)
            wEBody += " " + vbCrLf

            For I As Integer = 0 To Dw.Length - 1
                Email_Body_Dato(CStr(Dw(I)("G19Date")), 13)
                Email_Body_Dato(CStr(Dw(I)("G19Tim1")), 11)
                Email_Body_Dato(CStr(Dw(I)("G19Min1")), 4, "L")
                Email_Body_Dato(CStr(Dw(I)("G19Tim1E")), 10)
                Email_Body_Dato(CStr(Dw(I)("G19Tipo")), 20)
                Email_Body_Dato(CStr(Dw(I)("G11NamCus")), 40)
                If Not IsDBNull(Dw(I)("G19Step")) AndAlso CInt(Dw(I)("G19Step")) > 0 Then
                    Email_Body_Dato(CStr(Dw(I)("G19Tex0")), 26)
                End If
                wEBody += " " + vbCrLf
            Next

        End If

    End Sub

    Private Sub Email_Body_ArmaDt()
        ' Selects the loaded appointments of the attendant in the current wg14 record and takes
        ' the attendant name from the first match.
        wFiltro = "G19Att = " + CStr(wg14.G14Cod)

        Dw = wg19.Dt19App.Select(wFiltro)
        If Dw.Length > 0 Then
            wg19.G11NamAtt = CStr(Dw(0)("G11NamAtt"))
        End If
    End Sub

    ''' <summary>
    ''' Trims, then pads or cuts to wLargo. With "R", "Start" at 11 gets six trailing spaces. With
    ''' "L", "30" at 4 becomes two spaces, "30" and four more spaces. A value longer than wLargo is
    ''' cut to wLargo, and a width of 0 or less appends the trimmed text unchanged.
    ''' </summary>
    Private Sub Email_Body_Dato(wDato As String, wLargo As Integer, Optional wLR As String = "R")
        Dim wNewDato As String = wDato.Trim()
        If wLargo > 0 Then
            If wNewDato.Length <= wLargo Then
                Dim wCant As Integer = wLargo - wNewDato.Length
                If wCant > 0 Then
                    If wLR = "R" Then
                        wNewDato += wEBlan.Substring(0, wCant)
                    Else
                        wNewDato = wEBlan.Substring(0, wCant) + wNewDato + "    "
                    End If
                End If
            Else
                wNewDato = wNewDato.Substring(0, wLargo)
            End If
        End If
        wEBody += wNewDato

    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnColor_Click(sender As Object, e As EventArgs) Handles BtnColor.Click
        ' Uses a fresh local lookup scoped to the company, so the shared wg10 is left untouched.
        Dim wg10 As New ClGes10()
        wg10.G10Cia = ClinDTMem.wg01.G01CIA
        If IsNumeric(TxtCodAtt.Text) Then wg10.G10Cod = CInt(TxtCodAtt.Text)

        If wg10.G10Cod > 0 Then
            wg10.LeeReg()
            If wg10.Existe Then
                Dim f As New Ge1003a()
                ' After the color editor closes, its chosen color name is applied to the code box;
                ' a failure shows the message through MostrarError.
                f.PrgGe1003a(wg10)

                Try
                    TxtCodAtt.BackColor = Color.FromName(wg10.G10Color)
                Catch
                    HayError = True
                    TxtError = "No admite este color"
                    MostrarError()
                End Try

            End If
        End If
    End Sub

    Private Sub BtnToday_Click(sender As Object, e As EventArgs) Handles BtnToday.Click
        DTPDesde.Value = CDate(ClinDTMem.wg00.G00Hoy)
        DTPHasta.Value = CDate(ClinDTMem.wg00.G00Hoy)
        ' Raised only if the index will change, so the one explicit ValidaTodo below is the only
        ' reload.
        NoDisparar = (ComboCualApp.SelectedIndex <> 0)
        ComboCualApp.SelectedIndex = 0
        ValidaTodo()
    End Sub

    Private Sub BtnWeek_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        Dim f As New Ge9106a()
        f.PrgGe9106_Menos(-14)

        ' A cancelled picker returns Nothing and leaves the range unchanged.
        If f.RetornoGe9106a Is Nothing Then
            Exit Sub
        End If

        DTPDesde.Value = CDate(f.RetornoGe9106a.G91sIni)
        DTPHasta.Value = CDate(f.RetornoGe9106a.G91sFin)
        ValidaTodo()
    End Sub

    Private Sub BtnOff_Click(sender As Object, e As EventArgs) Handles BtnOff.Click
        ' Time-off editing here needs one selected attendant.
        If wg19.G19Att > 0 Then
            Modificar_TimeOff()
        End If

    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        If wg19.Dt19App Is Nothing Then
            Exit Sub
        End If

        If wg19.Dt19App.Rows.Count < 1 Then
            Exit Sub
        End If

        ' The report is fed a copy of Dt19App; the cloned schema assigned first is replaced by
        ' that copy.
        Dim DsImpresion As New DsGes19a()
        Dim DtImpresion As New DataTable()

        Dim wTxCia As TextObject

        Dim wOpcImp As New HsUtil.OpcionesImpresion()
        ' Cancelling the options dialog disposes it and prints nothing.
        If wOpcImp.ShowDialog() = DialogResult.Cancel Then
            wOpcImp.Dispose()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Dim wCr As New Ge1906bCR()

        Try
            wTxCia = wCr.Section2.ReportObjects("txCia")
            wTxCia.Text = ClinDTMem.wg01.G01NAM.Trim()

            DtImpresion = DsImpresion.Tables(0).Clone()
            DtImpresion = wg19.Dt19App.Copy()

            wCr.SetDataSource(DtImpresion)

            Me.Cursor = Cursors.Arrow

            If wOpcImp.OpcionesImpresion.PorImpresora Then
                wCr.PrintOptions.PrinterName = wOpcImp.OpcionesImpresion.PrinterSetting.PrinterName
                ' One copy, uncollated, with page bounds 0 and 0, which Crystal treats as all
                ' pages.
                wCr.PrintToPrinter(1, False, 0, 0)
            Else
                Dim f As New HsUtil.ImpresionPantalla
                f.CRViewer.ReportSource = wCr
                f.ShowDialog()
                f.Dispose()
                f = Nothing
            End If
        Catch ex As Exception
            Throw ex
        Finally
            ' The options form and the report are disposed on every path, including when the
            ' exception is rethrown.
            wOpcImp.Dispose()
            wCr.Dispose()
            Me.Cursor = Cursors.Arrow
        End Try

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub DgG19_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgG19.CellFormatting
        ' The step number is hidden and shown only as a background color; null counts as 0 and
        ' gets no color, and unlisted values become BlueViolet.
        If DgG19.Columns(e.ColumnIndex).Name = "G19Step" Then
            If IsDBNull(e.Value) Then e.Value = "0"

            Dim wG19Step = CInt(CStr(e.Value))
            e.Value = " "
            Select Case wG19Step
                Case 0
                Case 1
                    e.CellStyle.BackColor = Color.Yellow
                Case 2
                    e.CellStyle.BackColor = Color.Pink
                Case 5
                    e.CellStyle.BackColor = Color.YellowGreen
                Case 6
                    e.CellStyle.BackColor = Color.Green
                Case 12
                    e.CellStyle.BackColor = Color.Brown
                Case 13
                    e.CellStyle.BackColor = Color.Red
                Case 14
                    e.CellStyle.BackColor = Color.Orange
                Case 21
                    e.CellStyle.BackColor = Color.Gray
                Case 22
                    e.CellStyle.BackColor = Color.Black
                Case 31
                    e.CellStyle.BackColor = Color.AliceBlue
                Case 32
                    e.CellStyle.BackColor = Color.AntiqueWhite
                Case 35
                    e.CellStyle.BackColor = Color.Aquamarine
                Case Else
                    e.CellStyle.BackColor = Color.BlueViolet
            End Select
        End If

        ' Places reading CLASH after trimming and uppercasing are painted red.
        If DgG19.Columns(e.ColumnIndex).Name = "G19Lugar" Then
            If IsDBNull(e.Value) Then e.Value = " "

            Dim Text = CStr(e.Value)
            Text = Text.Trim().ToUpper()
            If Text = "CLASH" Then
                e.CellStyle.BackColor = Color.Red
            End If

        End If

    End Sub
End Class
