' Shows a modal statement of documents for one required customer and an optional payer, with net,
' collection and balance totals below the grid. Both entry points set the starting date range, run
' Comun to fill labels, autocomplete sources and date pickers, run ValidaTodo, and only then open
' the dialog. ValidaTodo is the reload path that refresh, the pending checkbox and a name pick all
' call again. Each pass creates a fresh wC11a, and the validation routines write names onto it
' before CargarDt11 queries it, so that order must hold.
Imports LanmedexComun

Public Class Cc1112a
    Private wg10a As ClGes10 = Nothing
    Private wC11a As ClClt11a = Nothing
    Private PrgTitulo As String = "Customer Statement"
    Private TxtError As String
    Private HayError As Boolean = False
    Private UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Codes confirmed by the last validation, zero meaning none; CargarDt11 passes them to wC11a
    ''' as the query filters.
    ''' </summary>
    Private SavClt As Integer = 0
    Private SavCus As Integer = 0
    Private DateDes As Date = Nothing
    Private DateHas As Date = Nothing
    ''' <summary>
    ''' ValidaDate rewrites these as yyyy-MM-dd text, whose zero-padded, most-significant-first
    ''' fields make string comparison follow calendar order.
    ''' </summary>
    Private FechaDesde As String = ""
    Private FechaHasta As String = ""
    Private wEndofWeek As Integer = 6
    '
    Public Sub PrgCc1112a()
        FechaHasta = ClinDTMem.wg00.G00Hoy
        ' When the current-date value has the same yyyy-MM-dd shape, its first eight characters
        ' plus 01 give the first day of the current month as the default start.
        FechaDesde = FechaHasta.Substring(0, 8) & "01"
        Comun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Codes of zero or less leave their boxes untouched, so only positive codes preselect a
    ''' customer or payer; the date strings go straight to the pickers in Comun.
    ''' </summary>
    Public Sub PrgCc1112a_Clt(ByVal pClt As Integer, ByVal pCus As Integer, ByVal pDes As String, ByVal pHas As String)
        If pClt > 0 Then
            TxtCodClt.Text = pClt
        End If
        If pCus > 0 Then
            TxtCodCus.Text = pCus
        End If
        FechaDesde = pDes
        FechaHasta = pHas
        Comun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub
    '
    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim() _
              & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        BoxNamCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        ' The text dates convert implicitly to Date here, so FechaDesde and FechaHasta must hold
        ' parseable dates before Comun runs.
        DTPDesde.Value = FechaDesde
        DTPHasta.Value = FechaHasta
        Dim wFec As Date = ClinDTMem.wg00.G00Hoy
        LblFechaHoy.Text = "Today's Date: " & String.Format("{0:MMM-dd-yyyy}", wFec)
    End Sub
    '
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        ' A new wC11a is needed before ValidaCus and ValidaClt, because they store the customer
        ' and payer names on it, and the print button later reads the customer name from it.
        wC11a = New ClClt11a
        '
        If HayError = False Then
            ' Customer goes first: a missing or unknown customer sets HayError, which skips the
            ' payer, dates and data load, leaving the grid as it was.
            ValidaCus()
        End If
        If HayError = False Then
            ValidaClt()
        End If
        If HayError = False Then
            ValidaDate()
        End If
        '
        If HayError = False Then
            CargarDt11()
        End If
        MostrarError()
    End Sub

    '
    Private Sub MostrarError()
        If HayError Then
        Else
        End If
        TxtError = ""
    End Sub
    Private Sub CargarDt11()
        ' Guards the path where CargarDt11 could run without ValidaTodo having built the object.
        If wC11a Is Nothing Then wC11a = New ClClt11a
        wC11a.wFehDes = FechaDesde
        wC11a.wFehHas = FechaHasta
        wC11a.C11Cia = ClinDTMem.wg01.G01CIA
        wC11a.C11Cus = SavCus
        wC11a.C11Clt = SavClt
        '
        If CheckBoxPending.Checked Then
            wC11a.LeeSoloPendientes = True
            wC11a.wFehDes = ""
            wC11a.wFehHas = ""
        End If
        '
        wC11a.LeeReg()
        DgC11a.AutoGenerateColumns = False
        DgC11a.DataSource = wC11a.Dt11a
        Dim wTot As Decimal = 0
        Dim wMov As Decimal = 0
        Dim wSal As Decimal = 0
        ' Sums are computed only when rows exist, since DataTable.Compute over no rows returns
        ' DBNull, which cannot be assigned to a Decimal; with no rows the labels show 0.00.
        If wC11a.Dt11a.Rows.Count > 0 Then
            wC11a.Edita_La_Fecha_Emi()
            wTot = wC11a.Dt11a.Compute("Sum(C11Net)", "")
            wMov = wC11a.Dt11a.Compute("Sum(C11Mov)", "")
            wSal = wC11a.Dt11a.Compute("Sum(C11Sal)", "")
        End If
        ' N2 uses two decimals with group separators, so 1234.5 is shown as 1,234.50 in a culture
        ' that uses commas.
        LblC11Net.Text = "Total:  " & Format(wTot, "N2") & "  "
        LblC11Mov.Text = "Collection:  " & Format(wMov, "N2") & "  "
        LblC11Sal.Text = "Balance: " & Format(wSal, "N2") & "  "
        LblCanReg.Text = "Documents: " & wC11a.Dt11a.Rows.Count
    End Sub
    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value
        FechaDesde = String.Format("{0:yyyy-MM-dd}", DateDes)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DateHas)
        ' If the start date is later than the end date, the start collapses to the end date and
        ' both pickers are reset, giving a one-day range.
        If FechaDesde > FechaHasta Then
            FechaDesde = FechaHasta
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If
    End Sub
    '
    Private Sub ValidaClt()
        wg10a = New ClGes10
        SavClt = 0
        wC11a.G11NamClt = ""
        If TxtCodClt.Text.Length > 0 Then
            wg10a.G10Cod = TxtCodClt.Text
        End If
        ' The payer is optional: an empty box leaves the code at zero and returns without an
        ' error, so the statement is not filtered by payer.
        If wg10a.G10Cod = 0 Then
            Return
        Else
            wg10a.LeeReg()
            If wg10a.Existe Then
                SavClt = wg10a.G10Cod
                wC11a.G11NamClt = wg10a.G11NamApe.Trim
                UsaAutoComplete = True
                BoxNamClt.Text = wg10a.G11NamApe.Trim
            Else
                SavClt = 0
                wC11a.G11NamClt = ""
                TxtError = "The Payer Code Does Not Exist"
                HayError = True
                TxtCodClt.Focus()
            End If
        End If
    End Sub
    Private Sub ValidaCus()
        wg10a = New ClGes10
        SavCus = 0
        wC11a.G11NamCus = ""
        If TxtCodCus.Text.Length > 0 Then
            wg10a.G10Cod = TxtCodCus.Text
        End If
        ' Unlike the payer, the customer is required, so an empty or zero code stops the reload
        ' with an error and returns focus to the box.
        If wg10a.G10Cod = 0 Then
            TxtError = "Enter de Customer Code"
            HayError = True
            TxtCodCus.Focus()
            Return
        Else
            wg10a.LeeReg()
            If wg10a.Existe Then
                SavCus = wg10a.G10Cod
                wC11a.G11NamCus = wg10a.G11NamApe.Trim
                UsaAutoComplete = True
                BoxNamCus.Text = wg10a.G11NamApe.Trim
            Else
                SavCus = 0
                wC11a.G11NamCus = ""
                TxtError = "The Customer Code Does Not Exist"
                HayError = True
                TxtCodCus.Focus()
            End If
        End If
    End Sub
    Private Sub VerDetalle(ByVal pIde As Integer)
        Dim wForma As New Cc1105a
        wForma.PrgCc1105a(pIde)
    End Sub
    '
    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged
        If UsaAutoComplete Then
            ' Only text longer than ten characters is parsed, which skips partial typing; when
            ' SeparaNamApeCod yields a positive code it goes into the code box and the whole form
            ' is revalidated.
            If BoxNamClt.Text.Length > 10 Then
                Dim wNamApe As String = BoxNamClt.Text
                Dim wIde As Integer = 0
                Dim wCed As String = ""
                Dim wNam As String = ""
                ClinDTMem.SeparaNamApeCod(wNamApe, wCed, wNam, wIde)
                If wIde > 0 Then
                    TxtCodClt.Text = wIde
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    Private Sub BoxNamCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamCus.TextChanged
        If UsaAutoComplete Then
            If BoxNamCus.Text.Length > 10 Then
                Dim wNamApe As String = BoxNamCus.Text
                Dim wIde As Integer = 0
                Dim wCed As String = ""
                Dim wNam As String = ""
                ClinDTMem.SeparaNamApeCod(wNamApe, wCed, wNam, wIde)
                If wIde > 0 Then
                    TxtCodCus.Text = wIde
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub
    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim e_asc As Integer = AscW(e.KeyChar)
        ' Only digits and backspace are accepted, so the code converts to an Integer
        ' in the Valida routines.
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) = True Or e_asc = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Typing a code clears the name box so the shown name cannot disagree with the new code;
        ' the emptied text is too short to trigger a lookup.
        If BoxNamClt.Text <> "" Then
            BoxNamClt.Text = ""
        End If
    End Sub
    '
    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim e_asc As Integer = AscW(e.KeyChar)
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) = True Or e_asc = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamCus.Text <> "" Then
            BoxNamCus.Text = ""
        End If
    End Sub
    Private Sub DgC11a_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgC11a.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DgC11a.RowCount > 0 Then
            Dim wNCol As Integer = e.ColumnIndex
            ' Column zero is never treated as the view button; only a column named BTNVER opens
            ' the detail form for the current row's C11IDE.
            If wNCol > 0 Then
                Dim wCol = DgC11a.Columns(wNCol).Name.Trim.ToUpper
                If wCol = "BTNVER" Then
                    Dim wIDE As Integer = DgC11a.CurrentRow.Cells("C11IDE").Value
                    VerDetalle(wIDE)
                End If
            End If
        End If
    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub
    '
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    '
    Private Sub CheckBoxPending_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBoxPending.CheckStateChanged
        ' The date panel is hidden while pending-only is on, matching CargarDt11 ignoring the
        ' range in that mode.
        If CheckBoxPending.Checked = True Then
            PanelDate.Visible = False
        Else
            PanelDate.Visible = True
        End If
        ValidaTodo()
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim wRpEdoCtaF As New RpEdoCtaF
        ' Prints the rows and customer name from the last load, so it reflects the grid as shown,
        ' not unsaved changes in the code boxes.
        wRpEdoCtaF.RpEdoCtaFac(wC11a.Dt11a, wC11a.G11NamCus)
    End Sub
End Class
