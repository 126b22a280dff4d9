'----------------------------------------------------------------------------------------
'       Presenta las citas del aaendiante y proceso para Payroll
'----------------------------------------------------------------------------------------
Imports LanmedexComun

''' <summary>
''' Shows the appointment records for an attendant within a date range, filtered by a payment state,
''' and lets the user delete a record back to pending or mark every listed record for final payroll.
''' PrgGe2902a1 sets the attendant and dates, and Comun prepares the screen; setting the view combo
''' then raises its change handler. That handler, the buttons and the grid all end in ValidaTodo,
''' which checks dates and attendant and reloads the grid with minute totals. The shared wg29App
''' object is rebuilt on every reload and carries the filters, the loaded table and the current
''' record. HayError and TxtError pass errors from each step to the message box.
''' </summary>
Public Class Ge2902a
    Dim wg10a As ClGes10 = Nothing
    Dim wg19Att As ClGes19Att = Nothing
    Dim wg29App As ClGes29App = Nothing
    Dim PrgTitulo As String = ""
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim UsaAutoComplete As Boolean = True
    Dim SavIde As Integer = 0
    Dim SavAtt As Integer = 0
    Dim SavClt As Integer = 0
    Dim StrCualApp As String
    Dim QueVer As Integer = 1
    Dim DateDes As Date = Nothing
    Dim DateHas As Date = Nothing
    Dim wSemVal As String = "Sun,Mon,Tue,Wed,Thu,Fri,Sat"
    Dim wSemana() As String = wSemVal.Split(",")
    Dim wTotMin1 As Integer
    Dim wTotMin2 As Integer
    Dim wTotMinT As Integer

    Public Sub PrgGe2902a1(ByVal wAtt As Integer,
                          ByVal wDesde As Date, ByVal whasta As Date)

        ' Operators at level 4 or higher are held to their own staff code and cannot change the
        ' attendant.
        If SegLanmedex.Wp03a.P03aNIV >= 4 Then
            wAtt = SegLanmedex.Wp03a.P03cCod
            BoxNamApeAtt.Enabled = False : TxtCodAtt.Enabled = False
        End If

        QueVer = 0
        If wAtt > 0 Then
            TxtCodAtt.Text = wAtt
            QueVer = 0
        End If
        DateDes = wDesde
        DateHas = whasta
        Comun()
        CBQueVer.SelectedIndex = QueVer
        Me.ShowDialog()
    End Sub
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " & SegLanmedex.Wp03a.P03aNIV
        PrgTitulo = LblTitulo.Text
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        BoxNamApeAtt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeAtt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        ' A Date left at Nothing means no date was passed in, so today's value from the shared
        ' session is used.
        If DateDes = Nothing Then DateDes = ClinDTMem.wg00.G00Hoy
        If DateHas = Nothing Then DateHas = ClinDTMem.wg00.G00Hoy

        DTPDesde.Value = DateDes
        DTPHasta.Value = DateHas
        ' The shared today value is read as yyyy-MM-dd text and shown as MM-DD-YYYY by cutting out
        ' the month, day and year.
        LblFechaHoy.Text = "Today's Date: " +
        ClinDTMem.wg00.G00Hoy.Substring(5, 2) + "-" +
        ClinDTMem.wg00.G00Hoy.Substring(8, 2) + "-" +
        ClinDTMem.wg00.G00Hoy.Substring(0, 4)
        ' Only levels 1 and 2 may run payroll.
        If SegLanmedex.Wp03a.P03aNIV > 2 Then
            BtnPayRoll.Enabled = False
        End If

    End Sub

    Private Sub ValidaTodo()
        HayError = False : TxtError = ""
        ' A fresh object each time keeps earlier filters and results from carrying into the new
        ' load.
        wg29App = New ClGes29App
        If HayError = False Then ValidaDate()
        If HayError = False Then ValidaAttendant()
        If HayError = False Then CargarDt29()
        MostrarError()
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError = True Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblCanReg.BackColor
        End If
        ' The text is cleared once shown, so the next run starts with no leftover message.
        TxtError = ""
    End Sub

    Private Sub CargarDt29()
        wg29App.G29Cia = ClinDTMem.wg01.G01CIA
        wg29App.G29Ide = 0
        wg29App.wCualPagoC = QueVer
        If QueVer = 1 Then
            ' In view 1 the start date is cleared from the filter, so only the end date limits the
            ' load.
            wg29App.wFehDes = ""
        End If
        wg29App.strFiltro = "" : wg29App.strOrden = ""
        wg29App.LeeReg()
        DgG29.AutoGenerateColumns = False
        DgG29.DataSource = wg29App.Dt29App

        LblCanReg.Text = "Selected: " + CStr(wg29App.Dt29App.Rows.Count)

        wTotMin1 = 0 : wTotMin2 = 0 : wTotMinT = 0
        ' Sum on an empty table gives DBNull, which cannot go into an Integer, so the totals stay
        ' 0 when no rows are loaded.
        If wg29App.Dt29App.Rows.Count > 0 Then
            wTotMin1 = wg29App.Dt29App.Compute("Sum(G29Minu1)", "")
            wTotMin2 = wg29App.Dt29App.Compute("Sum(G29Minu2)", "")
        End If
        wTotMinT = wTotMin1 + wTotMin2

        LblMin1.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMin1)
        LblMin2.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMin2)
        LblMinT.Text = ClinDTMem.ConvertirMinutosEnHoras(wTotMinT)

    End Sub

    Private Sub ValidaDate()
        DateDes = DTPDesde.Value : DateHas = DTPHasta.Value
        wg29App.wFehDes = String.Format("{0:yyyy-MM-dd}", DateDes)
        wg29App.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
        ' yyyy-MM-dd text sorts in date order, so a plain string compare finds a start date after
        ' the end date; both pickers are then set to the end date.
        If wg29App.wFehDes > wg29App.wFehHas Then
            wg29App.wFehDes = wg29App.wFehHas : DateDes = DateHas
            DTPDesde.Value = DateDes : DTPHasta.Value = DateHas
        End If
        ' DayOfWeek counts from Sunday as 0, which matches the order of wSemana.
        LblDiaD.Text = wSemana(DateDes.DayOfWeek) : LblDiaH.Text = wSemana(DateHas.DayOfWeek)
    End Sub

    Private Sub ValidaAttendant()
        wg10a = New ClGes10
        wg29App.G29Att = 0 : wg29App.G11NamAtt = ""
        If TxtCodAtt.Text.Length > 0 Then wg10a.G10Cod = TxtCodAtt.Text
        ' With the code box empty, G10Cod keeps its default and the attendant filter stays at 0,
        ' so all attendants are loaded with no error.
        If wg10a.G10Cod = Nothing Then Exit Sub
        wg10a.LeeUnAttendant()
        If wg10a.Existe Then
            wg29App.G29Att = wg10a.G10Cod : wg29App.G11NamAtt = wg10a.G11NamApe.Trim
            UsaAutoComplete = True : BoxNamApeAtt.Text = wg10a.G11NamApe.Trim
        Else
            wg29App.G29Att = 0 : wg29App.G11NamAtt = ""
            TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
            HayError = True
            TxtCodAtt.Focus()
        End If
    End Sub

    Private Sub VerDetalle()
        Dim wPrg As New Ge1905a
        wPrg.PrgGe1905a(SavIde)
    End Sub

    Private Sub EliminarCita()
        ' The record is looked up in the table already loaded, by id and attendant.
        wg29App.G29Ide = SavIde
        wg29App.G29Att = SavAtt
        wg29App.BuscarEnDt()
        If wg29App.Existe = False Then
            HayError = True : TxtError = "Can't find the Appointment for Delete"
            MostrarError() : Exit Sub
        End If

        ' Records whose payment state is already 3 or more can be deleted only by levels 1 and 2.
        If wg29App.G29PagoC >= 3 And SegLanmedex.Wp03a.P03aNIV > 2 Then
            HayError = True : TxtError = "Option only for Security Level less or equal: 1"
            MostrarError() : Exit Sub
        End If

        TxtError = "Delete this register from pay Roll and " + vbCrLf +
            "return it to Pending Appointment" + vbCrLf +
            "Are you Sure ?"
        Dim dialogResult As DialogResult = MessageBox.Show(TxtError, "Pay Roll", MessageBoxButtons.YesNo,
                                                           MessageBoxIcon.Question)
        If dialogResult = DialogResult.No Then Exit Sub

        wg29App.strFiltro = ""
        wg29App.EliminarRegCus()
        ' The attendant link is released only after the delete succeeds, and the list is then
        ' reloaded.
        If wg29App.IOerror = False Then wg29App.LiberarAtt()
        ValidaTodo()
    End Sub

    Private Sub BoxNamApeAtt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApeAtt.TextChanged
        If UsaAutoComplete Then
            ' Text of 10 characters or fewer is treated as still being typed; a longer suggestion
            ' is split to get the staff code.
            If BoxNamApeAtt.Text.Length > 10 Then
                Dim wNamApe As String = BoxNamApeAtt.Text
                Dim wCod As Integer = 0 : Dim wNam As String = "" : Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wNamApe, wNam, wApe, wCod)
                ' In a single-line If, the reload after the colon runs only when a code was found.
                If wCod > 0 Then TxtCodAtt.Text = wCod : ValidaTodo()
            End If
        End If
        ' BtnDirAtt sets the flag to False before filling the box, so its own text change skips
        ' parsing once; the flag is set back to True here.
        UsaAutoComplete = True
    End Sub

    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim wfrm As New Ge1106a
        wfrm.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If IsNothing(wfrm.RetornoGe1106a) Then Exit Sub
        pCod = wfrm.RetornoGe1106a.G10Cod
        pNam = wfrm.RetornoGe1106a.G11Nam
        pApe = wfrm.RetornoGe1106a.G11Ape
    End Sub

    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim key As Char = e.KeyChar
        ' Only digits and Backspace reach the code box.
        If (key >= "0"c AndAlso key <= "9"c) = True Or key = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Typing a code clears the name box; that empty text is too short to be parsed.
        If BoxNamApeAtt.Text <> "" Then BoxNamApeAtt.Text = ""
    End Sub

    Private Sub DgG29_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG29.CellClick

        If DgG29.RowCount > 0 Then
            If DgG29.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then
            Else
                ' The button columns are recognised by their DataPropertyName.
                If DgG29.Columns(DgG29.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then

                    SavIde = DgG29.CurrentRow.Cells("G29Ide").Value
                    VerDetalle()
                    Exit Sub

                ElseIf DgG29.Columns(DgG29.CurrentCell.ColumnIndex).DataPropertyName = "BtnDel" Then
                    SavIde = DgG29.CurrentRow.Cells("G29Ide").Value
                    SavAtt = DgG29.CurrentRow.Cells("G29Att").Value
                    EliminarCita()
                Else
                End If
            End If
        Else
        End If
    End Sub

    Private Sub CBQueVer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBQueVer.SelectedIndexChanged
        ' The first character of the chosen item gives the payment state to show; 0 is sent to the
        ' loader as 99.
        QueVer = CBQueVer.SelectedItem.substring(0, 1)
        If QueVer = 0 Then QueVer = 99
        ValidaTodo()
    End Sub

    Private Sub BtnDirAtt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDirAtt.Click
        Dim wCod As Integer = 0
        Dim wNam As String = ""
        Dim wApe As String = ""
        VerDirectorio(83, wCod, wNam, wApe)
        If wCod > 0 Then
            TxtCodAtt.Text = wCod : UsaAutoComplete = False
            BoxNamApeAtt.Text = RTrim(wNam) + " " + RTrim(wApe) : ValidaTodo()
        End If
    End Sub

    Private Sub BtnPayRoll_Click(sender As Object, e As EventArgs) Handles BtnPayRoll.Click
        ' Payroll always works on view 1; changing the index raises the combo handler, which
        ' reloads the list first.
        If QueVer <> 1 Then QueVer = 1 : CBQueVer.SelectedIndex = QueVer
        If wg29App.Dt29App.Rows.Count < 1 Then Exit Sub

        TxtError = "This option, mark the services for definitive payment. " + vbCrLf +
            "Are you Sure ?"
        Dim dialogResult As DialogResult = MessageBox.Show(TxtError, "Pay Roll", MessageBoxButtons.YesNo,
                                                           MessageBoxIcon.Question)
        If dialogResult = DialogResult.No Then Exit Sub
        ProgressBar.Minimum = 0 : ProgressBar.Maximum = wg29App.Dt29App.Rows.Count
        ProgressBar.Value = 0 : ProgressBar.Visible = True
        Me.Cursor = Cursors.WaitCursor

        wg19Att = New ClGes19Att
        ' Each loaded row gets payment state 3, and its attendance record is then updated. The
        ' progress bar moves only when the first update reports no I/O error.
        For Each dRow29 As DataRow In wg29App.Dt29App.Rows
            wg29App.CargarRegistro(dRow29)
            wg29App.strTabla = "Ges29App" : wg29App.strValores = "G29PagoC = 3"
            wg29App.strFiltro = "G29IDE = " & wg29App.G29Ide
            wg29App.ModificarInterno()
            If wg29App.IOerror = False Then
                wg19Att.G19Ide = wg29App.G29Ide
                wg19Att.G19Att = wg29App.G29Att
                wg19Att.G19PagoC = 3
                wg19Att.ModificarPayRoll_1()
                ProgressBar.Value += 1
            End If
        Next

        ' The list is reloaded so the records just marked drop out of view 1.
        CargarDt29()

        ProgressBar.Visible = False
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub BtnwEEK_Click(sender As Object, e As EventArgs) Handles BtnWeek.Click
        ' Ge9106a lets the user choose a week; with no choice it returns Nothing and the range
        ' stays as it was.
        Dim wPrg As New Ge9106a : wPrg.PrgGe9106_Menos(13)
        If IsNothing(wPrg.RetornoGe9106a) = True Then Exit Sub
        DTPDesde.Value = wPrg.RetornoGe9106a.G91sIni : DTPHasta.Value = wPrg.RetornoGe9106a.G91sFin
        ValidaTodo()
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
