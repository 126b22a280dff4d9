' Shows a dialog listing appointments filtered by a date range, an optional identifier range and a
' type chosen in a combo box, and lets the operator view, modify or delete a row or export the
' grid to a spreadsheet. PrgCG1906a seeds the pickers and selects the first combo item, which
' raises SelectedIndexChanged, and so runs ValidaTodo, if the index was not already zero.
' ValidaTodo builds a fresh query object, normalises dates and identifiers, then loads the grid.
' Errors pass through the shared HayError and TxtError fields to MostrarError. Grid button clicks
' store the row's G19Ide in SavIde before calling the action routines.
Imports HsUtil
Imports LanmedexComun

Public Class Ge1906a
    Dim wg10a As ClGes10 = Nothing
    Dim wg10b As ClGes10 = Nothing
    Dim wg11a As ClGes11 = Nothing
    Dim wg19a As ClGes19App = Nothing
    Dim PrgTitulo As String = "Customers Appointments"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim SavIde As Integer = 0
    Dim SavClt As Integer = 0
    Dim StrCualApp As String
    Dim DateDes As Date
    Dim DateHas As Date

    Public Function PrgCG1906a() As String

        Text = Name & ",  " &
            "Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV

        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim & vbCrLf & PrgTitulo

        DateDes = ClinDTMem.wg00.G00Hoy
        DateHas = ClinDTMem.wg00.G00Hoy
        ' The default window runs from yesterday to one month ahead; if today is the 10th, it
        ' covers the 9th through the 10th of next month.
        DTPDesde.Value = DateDes.AddDays(-1)
        DTPHasta.Value = DateHas.AddMonths(1)
        ComboCualApp.SelectedIndex = 0

        ShowDialog()
        Return "Ok"

    End Function
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor

        ' A new query object is built for each run, so later reloads after a modify or delete
        ' reuse the filters set here.
        wg19a = New ClGes19App

        If Not HayError Then ValidaDate()
        If Not HayError Then ValidaIde()
        If Not HayError Then CargarDt19()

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
        ' The first two characters of the selected item are used as the appointment type code.
        wg19a.wCualApp = ComboCualApp.SelectedItem.substring(0, 2)
        ' These identifiers were set by ValidaIde; with no identifier filter, rows sort by date,
        ' otherwise by identifier.
        If wg19a.wIdeDes = 0 And wg19a.wIdeHas = 0 Then
            wg19a.strOrden = "Order by G19Date, G19Ide"
        Else
            wg19a.strOrden = "Order by G19Ide "
        End If
        wg19a.ApxAttUno = True
        wg19a.ApxCusUno = True
        wg19a.LeeApp()
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19a.Dt19App
        LblCanReg.Text = "Selected: " & wg19a.Dt19App.Rows.Count
    End Sub

    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value
        wg19a.wFehDes = String.Format("{0:yyyy-MM-dd}", DateDes)
        wg19a.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
        ' The fixed-width yyyy-MM-dd text compares in the same order as the dates. If the start is
        ' later than the end, the start is pulled to the end and both pickers show that single
        ' day.
        If wg19a.wFehDes > wg19a.wFehHas Then
            wg19a.wFehDes = wg19a.wFehHas
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If
    End Sub

    Private Sub ValidaIde()
        wg19a.wIdeDes = 0
        wg19a.wIdeHas = 0
        If TxtIdeDesde.Text.Length > 0 Then wg19a.wIdeDes = TxtIdeDesde.Text
        If TxtIdeHasta.Text.Length > 0 Then wg19a.wIdeHas = TxtIdeHasta.Text
        ' If only a start of 50 is typed, the end of 0 becomes 50 and one identifier is selected;
        ' a start of 50 and an end of 20 also become 50 to 50.
        If wg19a.wIdeHas < wg19a.wIdeDes Then wg19a.wIdeHas = wg19a.wIdeDes
    End Sub

    Private Sub VerDetalle()

        Dim Programa As New Ge1905a
        Programa.PrgGe1905a(SavIde)

    End Sub

    Private Sub ModificarCita()

        ' Only operators with level 1 or lower get past this check.
        If SegLanmedex.Wp03a.P03aNIV > 1 Then
            HayError = True
            TxtError = "Option only for Security Level less or equal: 2"
            MostrarError()
            Exit Sub
        End If

        Dim Programa As New Ge1901b
        Programa.PrgGe1901b(SavIde)
        ' Reloads with the current query object so the grid reflects the change.
        CargarDt19()

    End Sub
    Private Sub EliminaApp()

        If SegLanmedex.Wp03a.P03aNIV > 1 Then
            HayError = True
            TxtError = "Option only for Security Level less or equal: 2"
            MostrarError()
            Exit Sub
        End If

        Dim Programa As New Ge1905a
        Programa.PrgGe1905Eli(SavIde)
        CargarDt19()

    End Sub
    Private Sub TxtNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtIdeDesde.KeyPress, TxtIdeHasta.KeyPress

        Dim caracter As Char = e.KeyChar

        ' Only digits and backspace reach the text box; every other key is marked handled and
        ' dropped.
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub
    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboCualApp.SelectedIndexChanged
        ValidaTodo()
    End Sub

    Private Sub DgG19_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgG19.CellClick
        ' Clicks on an empty grid or on the header row, where RowIndex is -1, are ignored.
        If DgG19.RowCount > 0 Then
            If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then Exit Sub
        Else
            Exit Sub
        End If

        ' The action is chosen by the DataPropertyName of the clicked column.
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            VerDetalle()
            Exit Sub
        End If

        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            ModificarCita()
            Exit Sub
        End If

        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnEli" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            EliminaApp()
            Exit Sub
        End If

    End Sub
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim HojaName As String = Name & "-Appointments"
        Dim Excel As New HsUtil.DgToExcel
        ' Exports the grid to a sheet named after the form plus "-Appointments".
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DgG19, HojaName)
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
