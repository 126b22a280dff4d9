''' <summary>
''' Windows form that lists one customer's appointments between two dates, filtered by an
''' appointment kind chosen in a combo, and can export that list to Excel or email it to the
''' customer. Both entry points call ArmaComun to set the title, the autocomplete source and the
''' default dates before showing the dialog. Every reload goes through ValidaTodo, which runs
''' ValidaDate, ValidaCustomer and CargarDt19 in that order and stops at the first step that sets
''' HayError, then shows the outcome with MostrarError. The customer can be picked by code, by
''' autocomplete name or through the directory form. The record validated into wg10 and the table
''' loaded into wg19 are then used by the mail and detail actions.
''' </summary>
Public Class Ge1906c
    Dim wg10 As ClGes10 = Nothing
    Dim wg14 As ClGes14 = Nothing
    Dim wg19 As ClGes19App = Nothing
    Dim PrgTitulo As String = "Customers Appointments"
    Dim TxtError As String
    ''' <summary>
    ''' Set by each validation step and read by ValidaTodo to skip the steps that follow.
    ''' </summary>
    Dim HayError As Boolean = False
    ''' <summary>
    ''' When False, the next change of the name box is ignored by BoxNamApeCus_TextChanged, which
    ''' sets it back to True afterwards, so False suppresses only one change.
    ''' </summary>
    Dim UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Appointment id taken from the clicked grid row and passed to the detail form.
    ''' </summary>
    Dim SavIde As Integer = 0
    Dim SavCus As Integer = 0
    Dim DateDes As Date = Nothing
    Dim DateHas As Date = Nothing
    Dim wEBody As String
    ''' <summary>
    ''' Source of padding for email columns; its 55 spaces cover the widest column width used, which
    ''' is 40.
    ''' </summary>
    Dim wEBlan As String = "                                                       "
    Dim wERaya As String = "_______________________________________________________"
    Public Sub PrgCG1906c()
        ArmaComun()
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Opens the form already filtered on pCus, with a range of twelve months on either side of the
    ''' clinic's current date, and loads the data before the dialog appears; the range must be set
    ''' after ArmaComun, which would otherwise overwrite it with its default dates.
    ''' </summary>
    Public Sub PrgCG1906cCus(ByRef pCus As Integer)
        SavCus = pCus
        TxtCodCus.Text = SavCus
        ArmaComun()
        DateDes = LanmedexComun.ClinDTMem.wg00.G00Hoy
        DateHas = LanmedexComun.ClinDTMem.wg00.G00Hoy
        DTPDesde.Value = DateDes.AddMonths(-12)
        DTPHasta.Value = DateHas.AddMonths(12)
        ValidaTodo()
        ShowDialog()
    End Sub
    Private Sub ArmaComun()
        Text = Name + ",  Operator: " + LanmedexComun.SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + LanmedexComun.SegLanmedex.Wp03a.P03aNIV.ToString
        LblTitulo.Text = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        BoxNamApeCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeCus.AutoCompleteCustomSource = LanmedexComun.ClinDTMem.ACG11NamApe
        DateDes = LanmedexComun.ClinDTMem.wSemDes
        DateHas = LanmedexComun.ClinDTMem.wSemHas
        DTPDesde.Value = DateDes
        DTPHasta.Value = DateHas

        BtnMail.Enabled = False
        ' Setting the combo can raise SelectedIndexChanged, but that handler reloads only once
        ' wg10 is set, so no query runs here.
        ComboCualApp.SelectedIndex = 0
    End Sub
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Cursor = Cursors.WaitCursor
        ' A fresh ClGes19App on each run keeps the customer and date filters of an earlier search
        ' out of this one; the mail button stays off until CargarDt19 finds rows.
        wg19 = New ClGes19App
        BtnMail.Enabled = False
        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaCustomer()
        If Not HayError Then CargarDt19()
        MostrarError()
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Maroon marks an error and lavender a run without one; TxtError is cleared afterwards so the
    ''' next run starts with no leftover text.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""
    End Sub
    Private Sub CargarDt14()
        wg14 = New ClGes14
        ' Reads the customer's mail record, keyed by the code validated in ValidaCustomer.
        wg14.G14Cod = wg10.G10Cod
        wg14.LeeReg()
    End Sub
    Private Sub CargarDt19()
        BtnMail.Enabled = False
        wg19.G19Cia = LanmedexComun.ClinDTMem.wg01.G01CIA
        ' The query filter takes only the first two characters of the selected combo text, so
        ' every item must start with its two-character key.
        wg19.wCualApp = ComboCualApp.SelectedItem.substring(0, 2)
        wg19.strOrden = "Order by G19Cus, G19Date, G19Tim1, a.G19Ide"
        wg19.LeeSinAtt()
        wg19.EliminarEspaciosEnDt(wg19.Dt19App)
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19.Dt19App
        LblCanReg.Text = "Selected: " + wg19.Dt19App.Rows.Count.ToString
        ' An empty result is treated as an error, so the mail button stays disabled and focus
        ' moves to the start date.
        If wg19.Dt19App.Rows.Count() < 1 Then
            TxtError = "NO data. Check de date From and To please"
            HayError = True
            DTPDesde.Focus()
        Else
            BtnMail.Enabled = True
        End If
    End Sub
    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value
        ' The yyyy-MM-dd strings sort in the same order as the dates, so the string comparison
        ' below is chronological; a start later than the end collapses to a one-day range on the
        ' end date.
        wg19.wFehDes = String.Format("{0:yyyy-MM-dd}", DateDes)
        wg19.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)

        If wg19.wFehDes > wg19.wFehHas Then
            wg19.wFehDes = wg19.wFehHas
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If

    End Sub
    Private Sub ValidaCustomer()
        wg10 = New ClGes10
        ' The customer filter is cleared first, so a failed lookup never leaves a previous
        ' customer in the query.
        wg19.G19Cus = 0
        wg19.G11NamCus = ""
        If TxtCodCus.Text.Length > 0 Then
            wg10.G10Cod = TxtCodCus.Text
        End If
        ' A blank code box leaves G10Cod as new ClGes10 holds it; zero means no customer has been
        ' chosen.
        If wg10.G10Cod = 0 Then
            TxtError = "Find The Customer by Name or Code Please"
            HayError = True
            BoxNamApeCus.Focus()
        Else
            wg10.LeeReg()
            If wg10.Existe Then
                wg19.G19Cus = wg10.G10Cod
                wg19.G11NamCus = wg10.G11NamApe.Trim
                ' Writing the found name raises TextChanged with the flag on, so a name longer
                ' than ten characters is parsed again by that handler.
                UsaAutoComplete = True
                BoxNamApeCus.Text = wg10.G11NamApe.Trim

            Else
                TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
                HayError = True
                TxtCodCus.Focus()
            End If
        End If
    End Sub
    Private Sub VerDetalle()
        Dim myFrm As New Ge1905a
        myFrm.PrgGe1905a(SavIde)
    End Sub
    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)
        Dim wCod As Integer = 0
        pCod = ""
        pNam = pNam + "  "
        Dim wN() = Split(pNam, " ")
        Dim wNam As String = wN(0)
        Dim wApe As String = wN(1)
        VerDirectorio(0, wCod, wNam, wApe)

        If wCod > 0 Then
            pCod = wCod
            pNam = wNam + " " + wApe
        End If
    End Sub
    Private Sub BoxNamApeCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeCus.TextChanged
        ' Acts only on text longer than ten characters; SeparaNamApeCod splits the autocomplete
        ' entry into name, surname and code, and a positive code triggers a full reload.
        If UsaAutoComplete = True Then
            If BoxNamApeCus.Text.Length > 10 Then
                Dim wNamApeCod As String = BoxNamApeCus.Text
                Dim RegCod As Integer
                Dim RegNam As String = ""
                Dim RegApe As String = ""
                LanmedexComun.ClinDTMem.SeparaNamApeCod(wNamApeCod, RegNam, RegApe, RegCod)
                If RegCod > 0 Then
                    TxtCodCus.Text = RegCod
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        ' This form is hidden while the directory form is open. If the directory returns nothing,
        ' the ByRef outputs keep the values the caller passed in.
        Visible = False
        Dim myFrm As New Ge1106a
        myFrm.PrgGe1106a(pQue, pNam, pApe)
        Visible = True
        If myFrm.RetornoGe1106a Is Nothing Then
        Else
            pCod = myFrm.RetornoGe1106a.G10Cod
            pNam = myFrm.RetornoGe1106a.G11Nam
            pApe = myFrm.RetornoGe1106a.G11Ape
        End If
    End Sub
    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim wTecla As Char = e.KeyChar
        ' Only digits and Backspace reach the box. Any keypress, even a rejected one, empties the
        ' name box so that name and code cannot disagree; empty text is too short for the name
        ' parser to act.
        If (wTecla >= "0"c AndAlso wTecla <= "9"c) Or wTecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If Not BoxNamApeCus.Text = "" Then BoxNamApeCus.Text = ""

    End Sub
    Private Sub TxtNamCus_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not TxtCodCus.Text = "" Then
            TxtCodCus.Text = ""
        End If
    End Sub

    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        ' Changing the kind reloads only after a customer has been looked up at least once.
        If wg10 Is Nothing Then
        Else
            ValidaTodo()
        End If

    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount <= 0 Then
            Exit Sub
        End If
        ' Clicks on the header row give a RowIndex of -1 and are ignored.
        If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        ' The clicked column is identified by its DataPropertyName; only the BtnVer column opens
        ' the detail for that row's G19Ide.
        Select Case DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName

            Case "BtnVer"
                SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
                VerDetalle()
            Case Else
        End Select

    End Sub

    Private Sub BtnCusAtt_Click(sender As Object, e As EventArgs) Handles BtnCusAtt.Click
        Dim wCod As Integer = 0
        Dim wNam As String = ""
        Dim wApe As String = ""
        VerDirectorio(81, wCod, wNam, wApe)

        If wCod > 0 Then
            TxtCodCus.Text = wCod
            ' The flag is turned off before the name is written so that TextChanged does not parse
            ' it; the code is already in TxtCodCus.
            UsaAutoComplete = False
            BoxNamApeCus.Text = RTrim(wNam) + " " + RTrim(wApe)
            ValidaTodo()
        End If

    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim wSheetTit As String = Name + "-Appointments"
        Dim myExcel As New HsUtil.DgToExcel
        ' Exports the grid as displayed, under a sheet title built from the form name.
        HsUtil.DgToExcel.HojaDeExcel(LanmedexComun.Conex.parSistema, DgG19, wSheetTit)
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnMail_Click(sender As Object, e As EventArgs) Handles BtnMail.Click
        CargarDt14()
        ' Mail goes out only when the customer has a mail record; otherwise nothing happens and no
        ' message is shown.
        If wg14.Existe Then

            EmailBody()
            Dim wEFrom As String = LanmedexComun.Conex.parEmailFrom
            Dim wETo As String = wg14.G14MailDom
            Dim wENam As String = LanmedexComun.ClinDTMem.wg01.G01NAM.Trim
            Dim wEMsg As String = wEBody
            Dim myMail As New HsUtil.EMailF1
            myMail.EMailF1a(wEFrom, wETo, wENam, wEMsg,
                            LanmedexComun.Conex.parEmailPass, LanmedexComun.Conex.parEmailPort, LanmedexComun.Conex.parEmailHost)

        End If
    End Sub
    ''' <summary>
    ''' Builds a plain-text table: a heading with the customer name, a title row, an underline row
    ''' and one row per loaded appointment, with each cell sized by EmailBodyDato.
    ''' </summary>
    Private Sub EmailBody()
        wEBody = ""
        wEBody += "Appointments Information to: " + wg19.G11NamCus.Trim + vbCrLf + " " + vbCrLf
        EmailBodyDato("APP. DATE", 10)
        EmailBodyDato("S/Time", 6)
        EmailBodyDato("Minut.", 6)
        EmailBodyDato("E/Time", 6)
        EmailBodyDato("APPOINTMEN STATUS", 25)
        EmailBodyDato("ATTENDANT NAME", 40)
        wEBody += " " + vbCrLf

        ' The underline widths differ from the title widths, so each run is cut from wERaya to its
        ' own length.
        EmailBodyDato(wERaya, 9)
        EmailBodyDato(wERaya, 6)
        EmailBodyDato(wERaya, 5)
        EmailBodyDato(wERaya, 6)
        EmailBodyDato(wERaya, 19)
        EmailBodyDato(wERaya, 40)
        wEBody += " " + vbCrLf

        For Each MyReg As DataRow In wg19.Dt19App.Rows

            EmailBodyDato(MyReg.Item("G19Date"), 10)
            EmailBodyDato(MyReg.Item("G19Tim1"), 6)
            EmailBodyDato(MyReg.Item("G19Min1"), 6)
            EmailBodyDato(MyReg.Item("G19Tim1E"), 6)
            EmailBodyDato(MyReg.Item("G19Tex0"), 25)
            EmailBodyDato(MyReg.Item("G11NamAtt"), 40)
            wEBody += " " + vbCrLf
        Next

    End Sub
    ''' <summary>
    ''' Trims the value, then cuts it to wLargo characters or pads it with spaces up to wLargo, and
    ''' appends it to wEBody followed by a tab. For example, APP. DATE has nine characters, so at
    ''' width 10 it gets one space. With a width of zero or less, the trimmed value is appended
    ''' unchanged.
    ''' </summary>
    Private Sub EmailBodyDato(ByRef wDato As String, wLargo As Integer)
        Dim wCampo As String = wDato.Trim
        Dim wBlan As Integer = 0
        If wLargo > 0 Then
            If wCampo.Length > wLargo Then
                wCampo = wCampo.Substring(0, wLargo)
            Else
                wBlan = wLargo - wCampo.Length
                If wBlan > 0 Then wCampo += wEBlan.Substring(0, wBlan)
            End If
        End If

        wEBody += wCampo + vbTab
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
