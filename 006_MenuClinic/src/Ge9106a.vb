''' <summary>
''' A modal form that lists the week records held by ClGes91Sem in a grid and lets the user pick
''' one, which is handed back in RetornoGe9106a. Each of the two public entry points sets a working
''' date and then calls Comun, which fills the header, sets the date picker without firing its
''' handler, loads the grid and shows the dialog. The year and week text boxes and the date picker
''' are turned into wg91 filter fields by ValidaTodo before the rows are read. Comun shows the
''' new-year button for level 0 operators, and that button creates or deletes a whole year for the
''' current company.
''' </summary>
Public Class Ge9106a
    '-----------------------------------------------------------------------
    Public RetornoGe9106a As RetornoGe9106a = Nothing
    ''' <summary>
    ''' Created anew in Comun on each call, and holds both the filter fields and the result table Dt
    ''' that the grid binds to.
    ''' </summary>
    Dim wg91 As ClGes91Sem = Nothing
    Dim HayError As Boolean = False
    Dim TxtError As String = ""
    Dim WrkDate As Date
    Dim wrkAno As Integer = 0
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Public Sub PrgGe9106a(Optional pYear As Integer = 0, Optional pSema As Integer = 0)
        ' G00Hoy is text whose first four characters ValidaWeek reads as the year, and
        ' Dg91_CellFormatting compares grid text against it.
        WrkDate = CDate(ClinDTMem.wg00.G00Hoy)
        ' The week is copied only together with a year, so a week passed without a year is
        ' ignored.
        If pYear > 0 Then
            TxtYear.Text = pYear
            TxtWeek.Text = pSema
        End If
        Comun()
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Public Sub PrgGe9106_Menos(pDias As Integer)
        WrkDate = CDate(ClinDTMem.wg00.G00Hoy)
        ' The day count is subtracted, so pDias 7 moves the working date one week back.
        WrkDate = WrkDate.AddDays(pDias * -1)
        Comun()
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTit.Text = ClinDTMem.wg01.G01NAM.Trim
        If SegLanmedex.Wp03a.P03aNIV = 0 Then BtnNewYear.Visible = True
        wg91 = New ClGes91Sem()
        ' The handler is detached so that setting the picker does not run DateTime1_ValueChanged,
        ' which would clear the year and week that PrgGe9106a just put in the boxes.
        RemoveHandler DateTime1.ValueChanged, AddressOf DateTime1_ValueChanged
        DateTime1.Value = WrkDate
        AddHandler DateTime1.ValueChanged, AddressOf DateTime1_ValueChanged
        wg91.G91sFin = String.Format("{0:yyyy-MM-dd}", WrkDate)
        ' The grid is loaded before ShowDialog, and ShowDialog blocks until a row click or Exit
        ' closes the form.
        ValidaTodo()
        Me.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub BuscarSemanas()
        wg91.LeeReg()
        DG91.AutoGenerateColumns = False
        DG91.DataSource = wg91.Dt
    End Sub
    '-----------------------------------------------------------------------
    Private Sub ValidaTodo()
        ' The order matters: ValidaYear resets year and week, ValidaWeek may fill in a default
        ' year, and ValidaFecha needs both results before BuscarSemanas reads.
        ValidaYear()
        ValidaWeek()
        ValidaFecha()
        BuscarSemanas()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub MostrarError()
        If TxtError.Length > 0 Then MessageBox.Show(TxtError, "Weeks of the Year", MessageBoxButtons.OK, MessageBoxIcon.Error)
        TxtError = ""
    End Sub
    '-----------------------------------------------------------------------
    Private Sub ValidaYear()
        wg91.G91sYea = 0
        wg91.G91sNro = 0
        ' Text shorter than four characters or not numeric clears the box and leaves the year at
        ' 0, so "24" is dropped and "2024" is kept.
        If TxtYear.Text.Length < 4 OrElse Not IsNumeric(TxtYear.Text) Then
            TxtYear.Text = ""
        Else
            wg91.G91sYea = CInt(TxtYear.Text)
        End If
    End Sub
    '-----------------------------------------------------------------------
    Private Sub ValidaWeek()
        wg91.G91sNro = 0
        If IsNumeric(TxtWeek.Text) Then wg91.G91sNro = CInt(TxtWeek.Text)
        ' An empty week or week 0 is cleared. A week given without a year takes the year from
        ' today's date, and 60 is clamped to 53, with the box rewritten.
        If wg91.G91sNro < 1 Then
            TxtWeek.Text = ""
        Else
            If wg91.G91sYea < 1 Then wg91.G91sYea = CInt(ClinDTMem.wg00.G00Hoy.Substring(0, 4))
            If wg91.G91sNro > 53 Then
                wg91.G91sNro = 53
                TxtWeek.Text = wg91.G91sNro
            End If
        End If
    End Sub
    '-----------------------------------------------------------------------
    Private Sub ValidaFecha()
        wg91.G91sIni = ""
        wg91.G91sFin = ""

        ' Only when neither year nor week is set does the picker date become the start filter
        ' G91sIni; otherwise both date fields stay empty.
        If wg91.G91sYea = 0 And wg91.G91sNro = 0 Then
            WrkDate = DateTime1.Value
            wg91.G91sIni = String.Format("{0:yyyy-MM-dd}", WrkDate)
        End If
    End Sub
    '-----------------------------------------------------------------------
    '-----------------------------------------------------------------------
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtWeek.KeyPress, TxtYear.KeyPress
        Dim key As Char = e.KeyChar
        ' Pasted text does not pass through KeyPress, so ValidaYear and ValidaWeek still check
        ' IsNumeric.
        If (key >= "0"c AndAlso key <= "9"c) Or key = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    '--------------------------------------------------------------------------------------------
    Private Sub DateTime1_ValueChanged(sender As Object, e As EventArgs) Handles DateTime1.ValueChanged
        ' Clearing both boxes makes ValidaFecha fall into the date-only filter taken from the new
        ' picker value.
        TxtYear.Text = ""
        TxtWeek.Text = ""
        ValidaTodo()
    End Sub
    '-----------------------------------------------------------------------
    Private Sub DG91_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG91.CellClick
        If DG91.RowCount > 0 Then
            ' ==== Verifica que Exista la Linea ========================================================
            If DG91.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
            ' Only a click in the column bound to "BtnSel" returns a row. The cells are read by
            ' column name, so the grid columns must be named G91sYea, G91sNro, G91sIni and
            ' G91sFin.
            If DG91.Columns(DG91.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then
                RetornoGe9106a = New RetornoGe9106a()
                RetornoGe9106a.G91sYea = CInt(DG91.CurrentRow.Cells("G91sYea").Value)
                RetornoGe9106a.G91sNro = CInt(DG91.CurrentRow.Cells("G91sNro").Value)
                RetornoGe9106a.G91sIni = DG91.CurrentRow.Cells("G91sIni").Value
                RetornoGe9106a.G91sFin = DG91.CurrentRow.Cells("G91sFin").Value
                Me.Close()
            End If
        End If
    End Sub
    '------------------------------------------------------------------------
    Private Sub BtnNewYear_Click(sender As Object, e As EventArgs) Handles BtnNewYear.Click
        ValidaYear()
        wrkAno = WrkDate.Year()
        ' ValidaYear leaves 0 for missing or short input, so nothing is created or deleted without
        ' a four-digit year.
        If wg91.G91sYea = 0 Then
            TxtError = "Write the YEAR to Create and then press 'New Year'"
            MostrarError()
            TxtYear.Focus()
            Exit Sub
        End If
        LeeUnYear()

        ' Any row read for that year counts as an existing year and leads to the delete offer;
        ' otherwise creation is offered. Either way, the grid is then reloaded with just that
        ' year.
        If wg91.Dt.Rows.Count > 0 Then
            '---- El Ano ya Existe, Desea Eliminarlo ?
            TxtError = "The YEAR: " + TxtYear.Text + " exists, do you want to delete it ? "
            Dim result As DialogResult = MessageBox.Show(TxtError, "Weeks of the Year", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then Exit Sub
            wg91.EliminarReg()
            LeeUnYear()
        Else
            ' Crea el nuevo Ano
            TxtError = "Do you want to create the YEAR: " + TxtYear.Text + " ? "
            Dim result As DialogResult = MessageBox.Show(TxtError, "Weeks of the Year", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.No Then Exit Sub
            wg91.CreaYear(wg91.G91sCia, wg91.G91sYea, 1)
            LeeUnYear()
        End If
    End Sub
    Private Sub LeeUnYear()
        ' The company is set here, and CreaYear uses it, which is why LeeUnYear runs before a year
        ' is created.
        wg91.G91sCia = ClinDTMem.wg01.G01CIA
        wg91.ReadOneYear()
        DG91.AutoGenerateColumns = False
        DG91.DataSource = wg91.Dt
    End Sub
    Private Sub Dg91_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DG91.CellFormatting
        Dim g91Date As String
        ' The dates are compared as text, which gives date order only while both sides share a
        ' form like yyyy-MM-dd. A DBNull becomes a space, which sorts below digits, so an empty
        ' start cell turns pink. A week that spans today gets both pink and green.
        If DG91.Columns(e.ColumnIndex).Name = "G91sIni" Then
            If IsDBNull(e.Value) Then e.Value = " "
            g91Date = e.Value
            If g91Date <= ClinDTMem.wg00.G00Hoy Then
                e.CellStyle.BackColor = Color.Pink
            End If
        End If
        If DG91.Columns(e.ColumnIndex).Name = "G91sFin" Then
            If IsDBNull(e.Value) Then e.Value = " "
            g91Date = e.Value
            If g91Date >= ClinDTMem.wg00.G00Hoy Then
                e.CellStyle.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' Re-reads the grid using whatever is now in the boxes and picker.
        ValidaTodo()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
