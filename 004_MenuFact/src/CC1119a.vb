' A Windows form that lists sales for a date range, optionally limited to one agency, and shows
' column totals. PrgCc1119a sets the default range, from the first of the current month to today,
' fills the controls through Comun and opens the form modally. The refresh button and a combo
' selection both run ValidaTodo, which checks the dates, then the agency, then loads rows through
' clClt11.Libro_De_Ventas. Each step runs only while HayError is still false. FechaDesde,
' FechaHasta and SavCodAge are shared between these steps, and clicking a row's view button opens
' CC1105a for that row.
Imports LanmedexFact

Public Class CC1119a
    '-----
    Private wC11a As clClt11 = Nothing

    Dim PrgTitulo As String = "Libro de Ventas del Periodo indicado en Fechas DESDE/HASTA"

    Private TxtError As String
    Private HayError As Boolean = False
    Private UsaAutoComplete As Boolean = True

    Sub PrgCc1119a()
        FechaHasta = FacDTMem.ww00a.I00Hoy     'sagufact
        ' Keeps the first eight characters and appends 01, which in the yyyy-MM-dd layout used by
        ' ValidaDate gives the first day of the same month.
        FechaDesde = FechaHasta.Substring(0, 8) & "01"

        Comun()

        ShowDialog()

    End Sub

    Private Sub Comun()

        Text = Me.Name & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim() _
            & ", Level: " & SegLanmedex.Wp03a.P03aNIV

        LblTitulo.Text = FacDTMem.ww01a.I01Nom.Trim() & vbCrLf & PrgTitulo

        ' Comun converts the string fields to dates here, so FechaDesde and FechaHasta must be set
        ' before it is called.
        DTPDesde.Value = FechaDesde
        DTPHasta.Value = FechaHasta

        Dim wHoy As Date = FacDTMem.ww00a.I00Hoy
        LblFechaHoy.Text = "Fecha de Hoy: " & String.Format("{0:MMM-dd-yyyy}", wHoy)

        ' Both lookups load only when empty, so later calls reuse the same combo table.
        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()   'sagufact
        If FacDTMem.ww02a.DtCB Is Nothing Then FacDTMem.ww02a.LeeParaComboBox()   'sagufact
        CBAges.DataSource = FacDTMem.ww02a.DtCB

    End Sub

    Private Sub ValidaTodo()

        Me.Cursor = Cursors.WaitCursor
        HayError = False
        TxtError = ""

        wC11a = New clClt11

        ' Dates must be normalised before the agency check and the load, because CargarDt11 reads
        ' FechaDesde, FechaHasta and SavCodAge.
        If HayError = False Then ValidaDate()   'sagufact
        If HayError = False Then ValidaAge()   'sagufact
        If HayError = False Then CargarDt11()

        MostrarError()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub MostrarError()

        If HayError = True Then
        Else
        End If

        TxtError = ""

    End Sub

    Private Sub CargarDt11()

        wC11a = New clClt11
        wC11a.Libro_De_Ventas(SavCodAge, FechaDesde, FechaHasta)

        DgC11a.AutoGenerateColumns = False            'FOR BIND
        DgC11a.DataSource = wC11a.Dt11

        Dim wTotNet00 As Decimal = 0
        Dim wTotNoGr As Decimal = 0
        Dim wTotBase As Decimal = 0
        Dim wTotIsrC As Decimal = 0
        Dim wTotIvaR As Decimal = 0

        ' Compute("Sum(...)") on an empty table returns DBNull, which cannot convert to Decimal,
        ' so the totals stay 0 when there are no rows.
        If wC11a.Dt11.Rows.Count > 0 Then
            wTotNet00 = wC11a.Dt11.Compute("Sum(C11Net)", "")
            wTotNoGr = wC11a.Dt11.Compute("Sum(C11NoGr)", "")
            wTotBase = wC11a.Dt11.Compute("Sum(C11Base)", "")
            wTotIsrC = wC11a.Dt11.Compute("Sum(C11Isr)", "")
            wTotIvaR = wC11a.Dt11.Compute("Sum(C11IvaR)", "")
        End If

        LblC11Neto.Text = Format(wTotNet00, "N2")
        LblC11NoGr.Text = Format(wTotNoGr, "N2")
        LblC11Base.Text = Format(wTotBase, "N2")
        LblC11IsrC.Text = Format(wTotIsrC, "N2")
        LblC11IvaR.Text = Format(wTotIvaR, "N2")

    End Sub

    Private Sub ValidaDate()

        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value
        FechaDesde = String.Format("{0:yyyy-MM-dd}", DateDes)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DateHas)

        ' A plain string comparison works here because yyyy-MM-dd text sorts in date order. A
        ' start later than the end is pulled back to the end date, giving a one-day range.
        If FechaDesde > FechaHasta Then
            FechaDesde = FechaHasta
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If

    End Sub

    '-----------

    Private SavCodAge As Integer = 0          'NBTxt - Agencia 
    Private SavNamAge As String = ""

    Private DateDes As Date = Nothing
    Private DateHas As Date = Nothing

    Private FechaDesde As String = ""         'Fecha Grabada
    Private FechaHasta As String = ""         'Fecha Grabada

    Private Sub ValidaAge()

        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()   'sagufact

        SavCodAge = 0
        SavNamAge = ""

        ' Empty text leaves the code at 0; that skips the name lookup and passes 0 to
        ' Libro_De_Ventas. Text that does not parse is reported as an unknown agency.
        If TxtCodAge.Text.Length > 0 AndAlso Not Integer.TryParse(TxtCodAge.Text, SavCodAge) Then
            SavCodAge = 0
            TxtError = "La Agencia NO existe"
            HayError = True
            TxtCodAge.Focus()
            Exit Sub
        End If
        If SavCodAge = 0 Then Exit Sub

        SavNamAge = FacDTMem.ww02a.UbicarNombreAge(FacDTMem.ww01a.I01Cia, SavCodAge)   'sagufact

        ' An empty name from the lookup means no agency with that code exists for the company in
        ' ww01a.I01Cia.
        If SavNamAge.Length < 1 Then
            TxtError = "La Agencia NO existe"
            HayError = True
            TxtCodAge.Focus()
        End If

    End Sub

    Private Sub VerDetalle(pIde As Integer, pSeq As Integer)

        Me.Cursor = Cursors.WaitCursor

        Dim myCC1105a As New CC1105a
        myCC1105a.PrgCC1105b(pIde, pSeq)

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodAge.KeyPress

        Dim datoKey = e.KeyChar
        ' Only the digits 0–9 and Backspace reach the text box; every other key is swallowed.
        If ((datoKey >= "0"c AndAlso datoKey <= "9"c) = True Or datoKey = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub DgC11a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11a.CellClick

        Dim myCol As Integer
        Dim myRow As Integer

        If DgC11a.RowCount <= 0 Then
            Exit Sub
        End If

        myRow = e.RowIndex
        myCol = e.ColumnIndex

        ' Column index -1 is the row header, row index -1 is the column header and column 0 is the hidden C11IdeR.
        If myCol <= 0 OrElse myRow < 0 Then
            Exit Sub
        End If

        ' The column name is trimmed and upper-cased, so the button column matches regardless of
        ' its case.
        Select Case DgC11a.Columns(myCol).Name.Trim().ToUpper
            Case "BTNVER"
                ' The click has already made the clicked row current, so the id and sequence come
                ' from that row.
                Dim wIdeR As Integer = DgC11a.CurrentRow.Cells("C11IDER").Value
                Dim wSeq0 As Integer = DgC11a.CurrentRow.Cells("C11SEQ").Value
                VerDetalle(wIdeR, wSeq0)

            Case Else

        End Select

    End Sub

    Private wColor As Color
    Private wCoRed As String = "RED"
    ''' <summary>
    ''' Cells in the transaction-type column whose trimmed value is "Err." get a red background.
    ''' </summary>
    Private Sub DgC11a_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgC11a.CellFormatting
        If DgC11a.Columns(e.ColumnIndex).Name = "C11TipTrn" Then
            Dim wValor As String = e.Value
            wValor = wValor.Trim
            If wValor = "Err." Then
                Try
                    wColor = Color.FromName(wCoRed)
                    e.CellStyle.BackColor = wColor
                Catch
                    e.CellStyle.BackColor = Color.Black
                End Try
            End If
        End If
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub CBAges_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBAges.SelectedIndexChanged
        ' The first two characters of the combo text are taken as the agency code, and the list
        ' reloads at once.
        TxtCodAge.Text = CBAges.Text.Substring(0, 2)
        ValidaTodo()
    End Sub
End Class
