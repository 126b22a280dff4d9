''' <summary>
''' A dialog that lists appointments up to a chosen date, optionally for one customer, filtered to
''' those not yet rated or those invoiced, and totals their amounts. Every refresh goes through
''' ValidaTodo: it builds a fresh ClGes19App, sets the date and then the customer, and loads the
''' grid only if neither step flagged an error. HayError and TxtError are shared error state; steps
''' set them and MostrarError shows and clears them. Grid buttons and toolbar buttons open other
''' dialogs and then call ValidaTodo again so the list shows their changes.
''' </summary>
Public Class Ge1931a
    Dim wC11a As ClClt11a = Nothing
    Dim wg10b As ClGes10 = Nothing
    Dim wG11a As ClGes11 = Nothing
    Dim wG19a As ClGes19App = Nothing
    Dim PrgTitulo As String = "Place a Price on Services Rendered"
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' Set while a filter handler changes the other check boxes, so their CheckedChanged handlers
    ''' skip the refresh.
    ''' </summary>
    Dim NoGenereEvento As Boolean = False
    Dim UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Appointment id and customer code handed to the dialogs opened from the grid.
    ''' </summary>
    Dim SavIde As Integer = 0
    Dim SavCus As Integer = 0
    Dim DateHas As Date
    ''' <summary>
    ''' Only the setup runs here. Setting the date picker and check box in ArmaComun can raise their
    ''' change handlers, and those handlers call ValidaTodo.
    ''' </summary>
    Public Sub PrgCG1931a()
        Call ArmaComun()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' The customer code is put in the text box before ValidaTodo, so the grid is already filtered
    ''' to that customer when the dialog opens.
    ''' </summary>
    Public Sub PrgCG1931aCus(ByRef pCus As Integer)
        SavCus = pCus
        TxtCodCus.Text = SavCus
        Call ArmaComun()
        Call ValidaTodo()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' The default filter is "not rated", and the end date starts at the shared current date.
    ''' </summary>
    Private Sub ArmaComun()
        Me.Text = Me.Name + ",  Operator: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + _
            ", Level: " + CStr(SaguComun.SegSagu.Wp03a.P03aNIV)
        LblTitulo.Text = SaguComun.ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
        BoxNamApeCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApeCus.AutoCompleteCustomSource = SaguComun.ClinDTMem.ACG11NamApe
        DateHas = SaguComun.ClinDTMem.wg00.G00Hoy
        DTPHasta.Value = DateHas
        ChkBoxRated.Checked = True
    End Sub
    ''' <summary>
    ''' The order matters: the date must be set before loading. A customer error skips CargarDt19,
    ''' so the grid stays bound to the previous table while the message is shown.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        wG19a = New ClGes19App
        wG19a.G19Cia = SaguComun.ClinDTMem.wg01.G01CIA
        If HayError = False Then Call ValidaDate()
        If HayError = False Then Call ValidaCustomer()
        If HayError = False Then Call CargarDt19()
        Call MostrarError()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError = True Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub
    ''' <summary>
    ''' With the "all" box checked, both flags stay False and the grid shows every appointment up to
    ''' the date. AutoGenerateColumns is off, so only the columns defined on the grid are shown.
    ''' </summary>
    Private Sub CargarDt19()
        wG19a.G19Cia = SaguComun.ClinDTMem.wg01.G01CIA
        wG19a.SinValorizar = False
        wG19a.FiltroFactura = False
        If ChkBoxRated.Checked = True Then wG19a.SinValorizar = True
        If ChkBoxInvoice.Checked = True Then wG19a.FiltroFactura = True
        wG19a.LeePagosPor21()
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wG19a.Dt19App
        LblCanReg.Text = "Selected: " + CStr(wG19a.Dt19App.Rows.Count)
        LblValued.Text = "Valued: " + CStr(wG19a.ConMon21)
        LblInvoiced.Text = "Invoiced: " + CStr(wG19a.ConFactu)
        Call SumarMontos()
    End Sub
    ''' <summary>
    ''' No start date is set. The end date is passed as year-month-day text with zero-padded parts.
    ''' </summary>
    Private Sub ValidaDate()
        DateHas = DTPHasta.Value
        wG19a.wFehDes = ""
        wG19a.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
    End Sub
    ''' <summary>
    ''' The customer is cleared first, so an empty or zero code means all customers and raises no
    ''' error. When the customer exists, its name is copied into the name box.
    ''' </summary>
    Private Sub ValidaCustomer()
        wg10b = New ClGes10
        wG19a.G19Cus = 0
        wG19a.G11NamCus = ""
        If TxtCodCus.Text.Length > 0 Then wg10b.G10Cod = TxtCodCus.Text
        If wg10b.G10Cod = 0 Then Exit Sub
        wg10b.LeeReg()
        If wg10b.Existe = True Then
            wG19a.G19Cus = wg10b.G10Cod
            wG19a.G11NamCus = wg10b.G11NamApe.Trim
            UsaAutoComplete = True
            BoxNamApeCus.Text = wg10b.G11NamApe.Trim
        Else
            TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
            HayError = True
            TxtCodCus.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Two spaces are appended so that Split always returns at least two parts. For example "Ana"
    ''' gives {"Ana","",""}, so Toma(1) is "". Replace runs once, so four spaces in a row become
    ''' two, not one. When there are several matches, the user picks one from the directory, and an
    ''' empty pick is reported as an error.
    ''' </summary>
    Private Sub BuscarPorNombre(ByRef pCod As String, ByRef pNamApe As String)
        wG11a = New ClGes11
        pNamApe = pNamApe.Replace("  ", " ")
        pNamApe = pNamApe + "  "
        Dim Toma() As String = Split(pNamApe, " ")
        wG11a.G11Nam = Toma(0)
        wG11a.G11Ape = Toma(1)
        wG11a.LeeXnombre()
        If wG11a.Existe = False Then
            TxtError = "I did not find anyone with that name"
            HayError = True
        Else
            If wG11a.Dt11.Rows.Count > 1 Then
                Call DirectorioProfesional(pCod, pNamApe)
                If pCod.Length < 1 Then
                    TxtError = "The User did Not select any code"
                    HayError = True
                End If
            Else
                pCod = wG11a.G11Cod
                pNamApe = wG11a.G11Nam.Trim + " " + wG11a.G11Ape.Trim
            End If
        End If
    End Sub
    Private Sub VerDetalle()
        Dim MiSubGE1905a As New Ge1905a
        MiSubGE1905a.PrgGe1905a(SavIde)
    End Sub
    ''' <summary>
    ''' Uses the same two-space padding as BuscarPorNombre. If nothing is picked, Cual stays 0 and
    ''' pCod stays "", which callers read as no selection.
    ''' </summary>
    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)
        Dim Cual As Integer = 0
        pCod = ""
        pNam = pNam + "  "
        Dim Toma() As String = Split(pNam, " ")
        Dim pNom As String = Toma(0)
        Dim pApe As String = Toma(1)
        Call VerDirectorio(0, Cual, pNom, pApe)
        If Cual > 0 Then
            pCod = Cual
            pNam = pNom + " " + pApe
        End If
    End Sub
    ''' <summary>
    ''' The form is hidden while the directory dialog is open. When the dialog returns Nothing,
    ''' pCod, pNam and pApe keep the values they came in with.
    ''' </summary>
    Private Sub VerDirectorio(ByVal pQue As Integer, ByRef pCod As Integer, _
                              ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim MiSubGE1106a As New Ge1106a
        MiSubGE1106a.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If MiSubGE1106a.RetornoGe1106a Is Nothing Then Exit Sub
        pCod = MiSubGE1106a.RetornoGe1106a.G10Cod
        pNam = MiSubGE1106a.RetornoGe1106a.G11Nam
        pApe = MiSubGE1106a.RetornoGe1106a.G11Ape
    End Sub
    Private Sub ValidaRate21()
        Dim MiSubGE2101a As New Ge2101a
        MiSubGE2101a.PrgGe2101aUno(SavIde, SavCus, " ")
    End Sub
    ''' <summary>
    ''' An empty table, or an error such as a null sum that CDec cannot convert, leaves the total at
    ''' 0. N2 shows two decimals with group separators, for example 1234.5 becomes 1,234.50,
    ''' depending on culture.
    ''' </summary>
    Private Sub SumarMontos()
        Dim wSuma As Decimal = 0
        Try
            If wG19a.Dt19App.Rows.Count > 0 Then
                wSuma = CDec(wG19a.Dt19App.Compute("sum(G21Mon)", Nothing))
            End If
        Catch
        End Try
        TxtG21Mon.Text = Format(wSuma, "N2")
    End Sub
    ''' <summary>
    ''' Only operators at level 1 or 2 may edit. Setting HayError here also tells the grid handler
    ''' to skip the refresh.
    ''' </summary>
    Private Sub ModificarCita()
        If SaguComun.SegSagu.Wp03a.P03aNIV > 1 Then
            HayError = True
            TxtError = "Option only for Security Level less or equal: 2"
            Call MostrarError()
            Exit Sub
        End If
        Dim MiSubGe1901b As New Ge1901b
        MiSubGe1901b.PrgGe1901b(SavIde)
    End Sub
    ''' <summary>
    ''' The entered text is treated as an entry only when it has more than 10 characters.
    ''' SeparaNamApeCod extracts the code from it, and a positive code becomes the customer filter.
    ''' </summary>
    Private Sub BoxNamApeCus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxNamApeCus.TextChanged
        If UsaAutoComplete = True Then
            If BoxNamApeCus.Text.Length > 10 Then
                Dim wNam As String = BoxNamApeCus.Text
                Dim wCod As Integer = 0
                Dim wApe As String = ""
                Dim WFlag As String = ""
                SaguComun.ClinDTMem.SeparaNamApeCod(wNam, wApe, WFlag, wCod)
                If wCod > 0 Then
                    TxtCodCus.Text = wCod
                    Call ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    ''' <summary>
    ''' Only digits and backspace are accepted. Any key press clears the name box, so a stale name
    ''' cannot sit next to a new code.
    ''' </summary>
    Private Sub TxtCodCus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim wKey As Char = e.KeyChar
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamApeCus.Text <> "" Then BoxNamApeCus.Text = ""
    End Sub
    Private Sub TxtNamCus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Clears the code box so that it does not disagree with a name being typed.
        If TxtCodCus.Text <> "" Then TxtCodCus.Text = ""
    End Sub
    Private Sub ComboCualApp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call ValidaTodo()
    End Sub
    ''' <summary>
    ''' Clicks on the header row (index -1) are ignored. The button is identified by the column's
    ''' DataPropertyName. Viewing changes nothing, so only rating and editing refresh the list
    ''' afterwards.
    ''' </summary>
    Private Sub DgG19_CellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount > 0 Then
            If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
            If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
                Call VerDetalle()
                Exit Sub
            ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnPvp" Then
                SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
                SavCus = DgG19.CurrentRow.Cells("G19Cus").Value
                Call ValidaRate21()
                Call ValidaTodo()
                Exit Sub
            ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
                SavCus = DgG19.CurrentRow.Cells("G19Cus").Value
                HayError = False
                Call ModificarCita()
                ' The refresh is skipped when ModificarCita refused the edit, so its error message
                ' stays on screen.
                If HayError = False Then Call ValidaTodo()
            Else
            End If
        Else
        End If
    End Sub
    Private Sub DTPHasta_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTPHasta.ValueChanged
        Call ValidaTodo()
    End Sub
    Private Sub ChkBoxAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkBoxAll.CheckedChanged
        ' When this handler changes another box, that box's handler skips its body but sets the
        ' flag back to False. That is why the flag is set to True again before the second change.
        ' Together the three handlers leave at most one box checked.
        If NoGenereEvento = False Then
            NoGenereEvento = True
            ChkBoxRated.Checked = False
            NoGenereEvento = True
            ChkBoxInvoice.Checked = False
            Call ValidaTodo()
        End If
        NoGenereEvento = False
    End Sub
    Private Sub ChkBoxRated_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkBoxRated.CheckedChanged
        If NoGenereEvento = False Then
            NoGenereEvento = True
            ChkBoxAll.Checked = False
            NoGenereEvento = True
            ChkBoxInvoice.Checked = False
            Call ValidaTodo()
        End If
        NoGenereEvento = False
    End Sub
    Private Sub ChkBoxInvoice_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkBoxInvoice.CheckedChanged
        If NoGenereEvento = False Then
            NoGenereEvento = True
            ChkBoxAll.Checked = False
            NoGenereEvento = True
            ChkBoxRated.Checked = False
            Call ValidaTodo()
        End If
        NoGenereEvento = False
    End Sub
    Private Sub BtnCusAtt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCusAtt.Click
        Dim pNam As String = ""
        ' Because VB passes a property ByRef by copying it in and back out, the selected code is
        ' written back into TxtCodCus. If the user cancels, the box is left empty and no refresh
        ' happens.
        Call DirectorioProfesional(TxtCodCus.Text, pNam)
        If TxtCodCus.Text.Length > 0 Then Call ValidaTodo()
    End Sub
    Private Sub BtnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor
        ' The sheet is named after the form, for example "Ge1931a-Appointments".
        Dim NambreJoja As String = Me.Name + "-Appointments"
        Dim DgToExcel As New HsUtil.DgToExcel
        DgToExcel.HojaDeExcel(SaguComun.Conex.parSistema, DgG19, NambreJoja)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        Call ValidaTodo()
    End Sub
    ''' <summary>
    ''' Rating needs a loaded list, and the "not rated" filter must be on, so that only unrated
    ''' appointments are passed to Crear_Rate_Desde_Otro. After rating, the list is reloaded.
    ''' </summary>
    Private Sub BtnRateApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRateApp.Click
        If wG19a Is Nothing Then Exit Sub
        If wG19a.Dt19App.Rows.Count < 1 Then Exit Sub
        If ChkBoxRated.Checked = False Then
            TxtError = "Please, Mark the BOX: 'VIEW NOT RATED' to find the Appointmentes NOT RATED"
            HayError = True
            Call MostrarError()
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim Miclass As New ClGes22
        Miclass.Crear_Rate_Desde_Otro(wG19a)
        Call ValidaTodo()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnInvoApp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInvoApp.Click
        ' The form is hidden while the invoicing dialog is open, and the list is reloaded
        ' afterwards so invoiced counts are current.
        Me.Visible = False
        Dim MiSubGe2201a As New Ge2201a
        MiSubGe2201a.PrgGe2201a()
        Me.Visible = True
        Call ValidaTodo()
    End Sub
    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
