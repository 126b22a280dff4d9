' Shows a customer statement: one line per document for a required customer code, with an optional
' payer code and a date range or only pending items, plus totals. Both entry points set the dates,
' call Comun to prepare labels, autocomplete and date pickers, call ValidaTodo, and then show the
' form modally. ValidaTodo checks the customer, then the payer, then the dates, stopping at the
' first error, and then loads the grid through ClClt11a. SavCus, SavClt, FechaDesde and FechaHasta
' carry the checked values into the load. UsaAutoComplete lets code fill a name box without its
' TextChanged handler parsing that text.
Imports LanmedexComun

Public Class Cc1112c
    Dim wg10a As ClGes10 = Nothing
    Dim wC11a As ClClt11a = Nothing

    Dim PrgTitulo As String = "Customer Statement"
    Dim TxtError As String
    Dim HayError As Boolean = False

    Dim UsaAutoComplete As Boolean = True

    Dim SavClt As Integer = 0
    Dim SavCus As Integer = 0
    Dim DateDes As Date = Nothing
    Dim DateHas As Date = Nothing
    Dim FechaDesde As String = ""
    Dim FechaHasta As String = ""
    Dim wEndofWeek As Integer = 6
    ''' <summary>
    ''' Defaults the range to the first of the current month through today. The first eight
    ''' characters of a yyyy-MM-dd today are kept and "01" is appended.
    ''' </summary>
    Public Sub PrgCc1112c()

        FechaHasta = ClinDTMem.wg00.G00Hoy
        FechaDesde = FechaHasta.Substring(0, 8) & "01"

        Comun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' A code of zero or less leaves its box unchanged, so in that case a customer must still be
    ''' entered before anything loads.
    ''' </summary>
    Public Sub PrgCc1112c_Clt(pClt As Integer, pCus As Integer, pDes As String, pHas As String)

        If pClt > 0 Then TxtCodClt.Text = pClt
        If pCus > 0 Then TxtCodCus.Text = pCus
        FechaDesde = pDes
        FechaHasta = pHas

        Comun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & vbNewLine & ClinDTMem.wg01.G01NAM.Trim

        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        BoxNamCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        ' The date strings are converted implicitly to Date when they are assigned to the pickers.
        DTPDesde.Value = FechaDesde
        DTPHasta.Value = FechaHasta

        Dim wDateHoy As Date = ClinDTMem.wg00.G00Hoy
        LblFechaHoy.Text = "Today's Date: " & String.Format("{0:MMM-dd-yyyy}", wDateHoy)
    End Sub
    ''' <summary>
    ''' A new ClClt11a is created on each run, so flags such as LeeSoloPendientes start unset and
    ''' are set again only from the current form state. If any check fails, CargarDt11 is skipped
    ''' and the grid keeps its previous rows.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""

        wC11a = New ClClt11a

        If Not HayError Then ValidaCus()
        If Not HayError Then ValidaClt()
        If Not HayError Then ValidaDate()
        If Not HayError Then CargarDt11()

        MostrarError()
    End Sub
    Private Sub MostrarError()
        If HayError Then

        Else

        End If
        TxtError = ""
    End Sub

    ''' <summary>
    ''' SavClt is zero when no payer was given, which passes no payer to
    ''' EstadoDeCuenta_Por_Servicio.
    ''' </summary>
    Private Sub CargarDt11()
        wC11a.wFehDes = FechaDesde
        wC11a.wFehHas = FechaHasta
        wC11a.C11Cia = ClinDTMem.wg01.G01CIA

        If CheckBoxPending.Checked Then
            wC11a.LeeSoloPendientes = True
        End If

        wC11a.EstadoDeCuenta_Por_Servicio(SavClt, SavCus)

        ' Only the grid's designed columns are shown, not one column per table column.
        DgC11a.AutoGenerateColumns = False
        DgC11a.DataSource = wC11a.Dt11a

        Dim LaNet As Decimal = 0
        Dim LaMov As Decimal = 0
        Dim LaSal As Decimal = 0
        Dim LaMon As Decimal = 0
        ' Compute with Sum over an empty table yields DBNull rather than zero, so the totals stay
        ' 0 when no documents are found.
        If wC11a.Dt11a.Rows.Count > 0 Then
            LaNet = wC11a.Dt11a.Compute("Sum(C11Net)", "")
            LaMov = wC11a.Dt11a.Compute("Sum(C11Mov)", "")
            LaSal = wC11a.Dt11a.Compute("Sum(C11Sal)", "")
            ' G22Mon comes from a left join, so it is Null on every row when no document has a service.
            Dim wMon As Object = wC11a.Dt11a.Compute("Sum(G22Mon)", "")
            If Not IsDBNull(wMon) Then LaMon = wMon
        End If
        LblC11Net.Text = "Total:  " & Format(LaNet, "N2") & "  "
        LblC11Mov.Text = "Collection:  " & Format(LaMov, "N2") & "  "
        LblC11Sal.Text = "Balance: " & Format(LaSal, "N2") & "  "

        LblCanReg.Text = "Documents: " & wC11a.Dt11a.Rows.Count
    End Sub

    ''' <summary>
    ''' Reads the pickers back into the fields. In the yyyy-MM-dd form, string order matches date
    ''' order, so the comparison is chronological. For example, a start on day 20 and an end on day
    ''' 10 of the same month both become day 10.
    ''' </summary>
    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value

        FechaDesde = String.Format("{0:yyyy-MM-dd}", DateDes)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DateHas)
        If FechaDesde > FechaHasta Then
            FechaDesde = FechaHasta
            DateDes = DateHas

            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If

    End Sub

    ''' <summary>
    ''' The payer is optional. When no payer code is given, SavClt stays 0 and no error is raised.
    ''' </summary>
    Private Sub ValidaClt()
        wg10a = New ClGes10

        SavClt = 0
        wC11a.G11NamClt = ""

        If IsNumeric(TxtCodClt.Text) Then wg10a.G10Cod = CInt(TxtCodClt.Text)

        If wg10a.G10Cod = 0 Then Exit Sub

        wg10a.LeeReg()

        If wg10a.Existe Then
            SavClt = wg10a.G10Cod

            wC11a.G11NamClt = wg10a.G11NamApe.Trim

            ' Clearing the flag before setting the name text makes BoxNamClt_TextChanged skip
            ' parsing, and that handler sets the flag back to True.
            UsaAutoComplete = False
            BoxNamClt.Text = wg10a.G11NamApe.Trim
        Else
            SavClt = 0
            wC11a.G11NamClt = ""
            TxtError = "The Payer Code Does Not Exist"
            HayError = True
            TxtCodClt.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Uses the same ClGes10 lookup as ValidaClt, but here a zero code is an error because the
    ''' statement needs a customer.
    ''' </summary>
    Private Sub ValidaCus()
        wg10a = New ClGes10

        SavCus = 0
        wC11a.G11NamCus = ""
        If IsNumeric(TxtCodCus.Text) Then wg10a.G10Cod = CInt(TxtCodCus.Text)

        If wg10a.G10Cod = 0 Then
            TxtError = "Enter de Customer Code"
            HayError = True
            TxtCodCus.Focus()
            Exit Sub
        End If

        wg10a.LeeReg()

        If wg10a.Existe Then
            SavCus = wg10a.G10Cod

            wC11a.G11NamCus = wg10a.G11NamApe.Trim

            UsaAutoComplete = False
            BoxNamCus.Text = wg10a.G11NamApe.Trim
        Else
            SavCus = 0
            wC11a.G11NamCus = ""
            TxtError = "The Customer Code Does Not Exist"
            HayError = True
            TxtCodCus.Focus()

        End If
    End Sub


    ''' <summary>
    ''' Opens the detail form for the document whose C11IDE was clicked.
    ''' </summary>
    Private Sub VerDetalle(pIde As Integer)
        Dim wCcPrg1105 As New Cc1105a
        wCcPrg1105.PrgCc1105a(pIde)

    End Sub

    ''' <summary>
    ''' Runs when the user picks a suggestion. Text of 10 characters or fewer is ignored, so partial
    ''' typing does not trigger a lookup. SeparaNamApeCod pulls the code out of the chosen entry,
    ''' and a positive code is written to TxtCodClt before everything is re-validated. The flag is
    ''' reset at the end, so only one code-driven change is skipped.
    ''' </summary>
    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged
        If UsaAutoComplete Then
            If BoxNamClt.Text.Length > 10 Then
                Dim wRegistro As String = BoxNamClt.Text
                Dim wCed As Integer = 0
                Dim wNom As String = ""
                Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wRegistro, wNom, wApe, wCed)
                If wCed > 0 Then
                    TxtCodClt.Text = wCed
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub BoxNamCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamCus.TextChanged
        If UsaAutoComplete Then
            If BoxNamCus.Text.Length > 10 Then
                Dim wRegistro As String = BoxNamCus.Text
                Dim wCed As Integer = 0
                Dim wNom As String = ""
                Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wRegistro, wNom, wApe, wCed)
                If wCed > 0 Then
                    TxtCodCus.Text = wCed
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    ''' <summary>
    ''' Allows only digits and backspace. Any key also clears the name box; that empty text is too
    ''' short for BoxNamClt_TextChanged to act on.
    ''' </summary>
    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim wKey As Char = e.KeyChar
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If BoxNamClt.Text <> "" Then BoxNamClt.Text = ""
    End Sub
    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim wKey As Char = e.KeyChar
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If BoxNamCus.Text <> "" Then BoxNamCus.Text = ""
    End Sub

    ''' <summary>
    ''' Header clicks (row index -1) and column 0 are ignored. Only a column named BtnVer, compared
    ''' trimmed and upper-cased, opens the detail view. CellClick has already made the clicked row
    ''' current, so CurrentRow is that row.
    ''' </summary>
    Private Sub DgC11a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11a.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DgC11a.RowCount > 0 Then
            Dim wColCli As Integer = e.ColumnIndex
            If wColCli > 0 Then
                Dim wNomCol As String = DgC11a.Columns.Item(wColCli).Name.Trim.ToUpper
                If wNomCol = "BTNVER" Then
                    Dim wIde As Integer = DgC11a.CurrentRow.Cells("C11IDE").Value
                    VerDetalle(wIde)
                End If
            End If
        End If
    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' In pending mode the date panel is hidden, and every change reloads the statement.
    ''' </summary>
    Private Sub CheckBoxPending_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBoxPending.CheckStateChanged
        If CheckBoxPending.Checked Then
            PanelDate.Visible = False
        Else
            PanelDate.Visible = True
        End If
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' Prints the table currently held by wC11a, titled with the customer name set during
    ''' validation.
    ''' </summary>
    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        Dim wRpEdoCtaS As New RpEdoCtaS
        wRpEdoCtaS.RpEdoCtaSer(wC11a.Dt11a, wC11a.G11NamCus)

    End Sub
End Class
