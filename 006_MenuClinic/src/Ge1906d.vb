' A dialog that lists appointments for a date range, optionally narrowed to one attendant and one
' customer, in a grid. PrgCG1906d seeds the date pickers from the stored current day and then
' opens the form modally. Every load goes through ValidaTodo, which runs the date, attendant and
' customer checks in that order and fills the grid only if none of them sets HayError. For each
' filter a code or a name can be given. A name is resolved by BuscarPorNombre, which opens the
' directory dialog when several people match. Clicking a view button in the grid opens the detail
' form for that row's id.
Imports LanmedexComun

Public Class Ge1906d

    Private wg10a As ClGes10 = Nothing
    Private wg10b As ClGes10 = Nothing
    Private wg11a As ClGes11 = Nothing
    Private wg19a As ClGes19App = Nothing

    Private PrgTitulo As String = "General Appointments"

    Private TxtError As String
    ''' <summary>
    ''' HayError is reset at the start of each ValidaTodo run and set by any failing check. Each
    ''' later step tests it, so the first failure stops the chain and its TxtError is the one shown.
    ''' </summary>
    Private HayError As Boolean = False
    ''' <summary>
    ''' Id of the last row whose view button was clicked; VerDetalle passes it to the detail form.
    ''' </summary>
    Private SavIde As Integer = 0
    Private SavClt As Integer = 0
    Private StrCualApp As String
    Private DateDes As Date
    Private DateHas As Date

    Public Function PrgCG1906d() As String

        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim() & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim & vbCrLf & PrgTitulo

        DateDes = CDate(ClinDTMem.wg00.G00Hoy)
        DateHas = CDate(ClinDTMem.wg00.G00Hoy)

        DTPToday.Value = CDate(ClinDTMem.wg00.G00Hoy)
        ' The default range runs from one day before the stored day to one month after it.
        DTPDesde.Value = DateDes.AddDays(-1)
        DTPHasta.Value = DateHas.AddMonths(1)

        ' Setting the index can raise SelectedIndexChanged, which runs ValidaTodo, so the grid may
        ' already be filled when the dialog opens.
        ComboCualApp.SelectedIndex = 0

        ' ShowDialog blocks until the form closes, and "Ok" is returned whatever the user did.
        Me.ShowDialog()

        Return "Ok"
    End Function

    Private Sub ValidaTodo()

        HayError = False
        TxtError = ""

        Me.Cursor = Cursors.WaitCursor

        ' A new ClGes19App is created on every run, so the filters are rebuilt from the current
        ' controls each time.
        wg19a = New ClGes19App

        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaAttendant()
        If Not HayError Then ValidaCustomer()

        If Not HayError Then CargarDt19()

        ' MostrarError also runs on success, so an earlier red message is replaced by an empty
        ' lavender one.
        MostrarError()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""

    End Sub

    Private Sub CargarDt19()

        wg19a.G19Cia = ClinDTMem.wg01.G01CIA
        ' The first two characters of the selected item are parsed as the appointment kind. Each
        ' item must therefore start with text CInt can read, such as "01".
        wg19a.wCualApp = CInt(ComboCualApp.SelectedItem().substring(0, 2))
        wg19a.strFiltro = ""
        wg19a.strOrden = "Order by G19Date, G19Tim1, G19Cus"
        wg19a.ApxAttUno = False
        wg19a.ApxCusUno = False

        wg19a.LeeApp()

        ' With AutoGenerateColumns off, only the designer's columns appear, each bound through its
        ' DataPropertyName.
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19a.Dt19App

        LblCanReg.Text = "Selected: " & wg19a.Dt19App.Rows.Count

    End Sub

    Private Sub ValidaDate()

        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value

        ' Fixed-width year-month-day strings sort as text in the same order as the dates, which
        ' the string comparison below depends on.
        wg19a.wFehDes = String.Format("{0:yyyy-MM-dd}", DateDes)
        wg19a.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)

        ' A start after the end is not reported as an error. The start is moved to the end, giving
        ' a one-day range.
        If wg19a.wFehDes > wg19a.wFehHas Then
            wg19a.wFehDes = wg19a.wFehHas
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If

    End Sub

    Private Sub ValidaAttendant()

        ' wg10a persists between runs, so an unchanged attendant code is not read again.
        If wg10a Is Nothing Then wg10a = New ClGes10

        wg19a.G19Att = 0

        If IsNumeric(TxtCodAtt.Text) Then wg19a.G19Att = CInt(TxtCodAtt.Text)

        TxtNamAtt.Text = TxtNamAtt.Text.Trim.ToUpper

        ' An empty code and an empty name mean no attendant filter, and G19Att stays 0.
        If wg19a.G19Att = 0 And TxtNamAtt.Text.Length < 1 Then
            Exit Sub
        End If

        If wg19a.G19Att = 0 Then
            TxtCodAtt.Text = "0"
            ' Properties passed ByRef in VB are copied back after the call, so the code
            ' BuscarPorNombre finds lands in TxtCodAtt.
            BuscarPorNombre(TxtCodAtt.Text, TxtNamAtt.Text)
            If HayError Then
                TxtCodAtt.Text = ""
                TxtNamAtt.Focus()
            Else
                wg19a.G19Att = CInt(TxtCodAtt.Text)
            End If
        Else
            TxtNamAtt.Text = ""
            ' wg10a is kept between runs and only read again when the code changes or the last read found nothing.
            If wg10a.G10Cod <> wg19a.G19Att OrElse Not wg10a.Existe Then
                wg10a = New ClGes10
                wg10a.G10Cod = wg19a.G19Att
                wg10a.LeeUnAttendant()
                If Not wg10a.Existe Then
                    TxtError = "The Attendant Code Does Not Exist or Is NOT a Profesional staff"
                    HayError = True
                    TxtCodAtt.Focus()
                    Exit Sub
                End If
            End If
            TxtNamAtt.Text = wg10a.G11NamApe.Trim
        End If

    End Sub

    Private Sub ValidaCustomer()

        ' Unlike the attendant, the customer record is read again on every run.
        wg10b = New ClGes10

        wg19a.G19Cus = 0

        If IsNumeric(TxtCodCus.Text) Then wg19a.G19Cus = CInt(TxtCodCus.Text)

        TxtNamCus.Text = TxtNamCus.Text.Trim.ToUpper

        If wg19a.G19Cus = 0 And TxtNamCus.Text.Length < 1 Then
            Exit Sub
        End If

        ' BuscarPorNombre also leaves its resolved full name in TxtNamCus.
        If wg19a.G19Cus = 0 Then
            TxtCodCus.Text = "0"
            BuscarPorNombre(TxtCodCus.Text, TxtNamCus.Text)
            If HayError Then
                TxtCodCus.Text = ""
                TxtNamCus.Focus()
            Else
                wg19a.G19Cus = CInt(TxtCodCus.Text)
            End If
        Else
            TxtNamCus.Text = ""
            wg10b.G10Cod = wg19a.G19Cus
            wg10b.LeeReg()
            If Not wg10b.Existe Then
                TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
                HayError = True
                TxtCodCus.Focus()
            Else
                TxtNamCus.Text = wg10b.G11NamApe.Trim
            End If
        End If

    End Sub

    Private Sub BuscarPorNombre(ByRef pCod As String, ByRef pNamApe As String)

        wg11a = New ClGes11

        ' One pass halves double spaces. Two trailing spaces make Split return at least three
        ' parts, so pNampal(1) always exists: "X" becomes "X  ", which splits into "X", "" and "".
        pNamApe = pNamApe.Replace("  ", " ")
        pNamApe = pNamApe & "  "
        Dim pNampal As String() = Split(pNamApe, " ")

        wg11a.G11Nam = pNampal(0)
        wg11a.G11Ape = pNampal(1)
        wg11a.LeeXnombre()
        If Not wg11a.Existe Then
            TxtError = "I did not find anyone with that name"
            HayError = True
        Else
            ' One match is taken directly, while several matches let the user choose in the
            ' directory dialog.
            If wg11a.Dt11.Rows.Count > 1 Then
                DirectorioProfesional(pCod, pNamApe)
                ' An empty code here means the directory was closed without a choice.
                If pCod.Length < 1 Then
                    TxtError = "The User did Not select any code"
                    HayError = True
                End If
            Else
                pCod = wg11a.G11Cod
                pNamApe = wg11a.G11Nam.Trim & " " & wg11a.G11Ape.Trim
            End If
        End If

    End Sub

    Private Sub VerDetalle()
        Dim wfrm1905a As New Ge1905a
        wfrm1905a.PrgGe1905a(SavIde)
    End Sub

    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)

        Dim resNum As Integer = 0
        ' The code is cleared first, so the caller gets an empty code when nothing is chosen.
        pCod = ""

        pNam = pNam & "  "
        Dim pNampal As String() = Split(pNam, " ")
        Dim resNom As String = pNampal(0)
        Dim resApe As String = pNampal(1)

        VerDirectorio(0, resNum, resNom, resApe)

        If resNum > 0 Then
            pCod = CStr(resNum)
            pNam = resNom & " " & resApe
        End If

    End Sub

    Private Sub VerDirectorio(pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)

        ' This form is hidden while the directory dialog is open and shown again afterwards.
        Me.Visible = False

        Dim wdir As New Ge1106a
        wdir.PrgGe1106a(pQue, pNam, pApe)

        Me.Visible = True

        ' Nothing means no one was selected, so pCod keeps the 0 its caller passed in and
        ' DirectorioProfesional leaves its outputs alone.
        If wdir.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If

        pCod = wdir.RetornoGe1106a.G10Cod
        pNam = wdir.RetornoGe1106a.G11Nam
        pApe = wdir.RetornoGe1106a.G11Ape

    End Sub

    Private Sub TxtCodAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAtt.KeyPress
        Dim key As Char = e.KeyChar
        'CONDICION PARA NUMEROS Y MAS DE UN PUNTO
        If ((key >= "0"c AndAlso key <= "9"c) Or key = ControlChars.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Typing a code clears the name so that the two cannot disagree. The name boxes clear the
        ' code in the same way.
        If TxtNamAtt.Text <> "" Then TxtNamAtt.Text = ""

    End Sub

    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim key As Char = e.KeyChar
        'CONDICION PARA NUMEROS Y MAS DE UN PUNTO
        If ((key >= "0"c AndAlso key <= "9"c) Or key = ControlChars.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If TxtNamCus.Text <> "" Then TxtNamCus.Text = ""

    End Sub

    Private Sub TxtNamAtt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNamAtt.KeyPress
        If TxtCodAtt.Text <> "" Then TxtCodAtt.Text = ""
    End Sub

    Private Sub TxtNamCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNamCus.KeyPress
        If TxtCodCus.Text <> "" Then TxtCodCus.Text = ""
    End Sub

    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        ValidaTodo()
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick

        If DgG19.RowCount <= 0 Then Exit Sub

        ' Header clicks come with a row index of -1 and are ignored.
        If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub

        ' The clicked column is recognised by its DataPropertyName and not by its position.
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            SavIde = CInt(DgG19.CurrentRow.Cells("G19Ide").Value)
            VerDetalle()
            Exit Sub
        End If

        ' A click on the BtnMod column takes no action.
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            Exit Sub
        End If

    End Sub

    Private Sub BtnDirAtt_Click(sender As Object, e As EventArgs) Handles BtnDirAtt.Click
        ' The text boxes are passed ByRef, so the directory's choice is written straight into
        ' them. The list is reloaded only when a code was picked.
        DirectorioProfesional(TxtCodAtt.Text, TxtNamAtt.Text)
        If TxtCodAtt.Text.Length > 0 Then ValidaTodo()
    End Sub

    Private Sub BtnDirCus_Click(sender As Object, e As EventArgs) Handles BtnDirCus.Click
        DirectorioProfesional(TxtCodCus.Text, TxtNamCus.Text)
        If TxtCodCus.Text.Length > 0 Then ValidaTodo()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click

        Me.Cursor = Cursors.WaitCursor

        Dim wHojaNam As String = Me.Name & "-Appointments"

        Dim hoja As New HsUtil.DgToExcel()

        ' The export copies the grid to a worksheet named after the form, so the user's filters
        ' apply to it.
        hoja.HojaDeExcel(Conex.parSistema, DgG19, wHojaNam)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
