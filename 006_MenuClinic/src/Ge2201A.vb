' A window that lists service records up to a chosen date, optionally for one customer and only
' those not yet invoiced, and shows their count and the sum of G22Mon. The date picker, invoice
' box, code box, name box and refresh button all route to ValidaTodo, which runs ValidaDate,
' ValidaCustomer and CargarDt22 in that order, stopping at the first error, and then shows any
' message. wG22a holds both the query criteria and the results, and wg10b holds the last customer
' looked up. SavIde and SavCus hold the clicked row's keys for the detail, rate and edit screens
' and for the invoice button.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Ge2201a
    Dim wC11a As ClClt11a = Nothing
    Dim wg10b As ClGes10 = Nothing
    Dim wG11a As ClGes11 = Nothing
    Dim wG22a As ClGes22 = Nothing

    Dim PrgTitulo As String = "Place a Price on Services Rendered"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim NoGenereEvento As Boolean = False
    Dim UsaAutoComplete As Boolean = True
    ''' <summary>
    ''' Id of the last grid row acted on, taken from the G19Ide cell.
    ''' </summary>
    Dim SavIde As Integer = 0
    ''' <summary>
    ''' Customer code, set either by PrgGe2201Cus or from the clicked row's G22Cod cell.
    ''' </summary>
    Dim SavCus As Integer = 0
    Dim DateHas As DateTime

    Sub PrgGe2201a()
        ArmaComun()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Preloads the code box and runs the query before the dialog opens, so the list starts
    ''' filtered to that customer.
    ''' </summary>
    Sub PrgGe2201Cus(ByRef pCus As Integer)
        SavCus = pCus
        TxtCodCus.Text = SavCus
        ArmaComun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub

    Private Sub ArmaComun()
        Me.Text = Name & ",  Operator: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Level: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblTitulo.Text = SaguComun.ClinDTMem.wg01.G01NAM.Trim & vbCrLf & PrgTitulo
        BoxNamCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamCus.AutoCompleteCustomSource = SaguComun.ClinDTMem.ACG11NamApe
        ' The default cutoff is today's date from shared memory. Assigning the picker or the
        ' checkbox raises their change events, which run ValidaTodo when the value actually
        ' changes.
        DateHas = CType(SaguComun.ClinDTMem.wg00.G00Hoy, DateTime)
        DTPHasta.Value = DateHas
        ChkBoxInvoice.Checked = True
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""

        Cursor = Cursors.WaitCursor
        'Validar Servicio
        wG22a = New ClGes22
        wG22a.G22Cia = SaguComun.ClinDTMem.wg01.G01CIA
        If Not HayError Then
            ValidaDate()
        End If
        If Not HayError Then
            ValidaCustomer()
        End If
        If Not HayError Then
            CargarDt22()
        End If
        ' MostrarError also clears TxtError, so a message is shown once and not repeated on the
        ' next run.
        MostrarError()
        Cursor = Cursors.Default
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Sub CargarDt22()
        wG22a.G22Cia = SaguComun.ClinDTMem.wg01.G01CIA
        ' When the box is checked, SinFactura is True, which is the not-invoiced view that
        ' BtnInvoApp requires.
        wG22a.SinFactura = False
        If ChkBoxInvoice.Checked Then
            wG22a.SinFactura = True
        End If
        wG22a.LeeReg()
        ' With column generation off, only the grid's designed columns are shown, bound by
        ' DataPropertyName.
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wG22a.Dt22
        LblCanReg.Text = "Selected: " & wG22a.Dt22.Rows.Count
        SumarMontos()
    End Sub

    Private Sub ValidaDate()
        DateHas = DTPHasta.Value
        ' The cutoff is passed as year-month-day text, and BtnInvoApp reuses this same string.
        wG22a.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
    End Sub

    Private Sub ValidaCustomer()
        wg10b = New ClGes10
        wG22a.G22Cod = 0
        wG22a.G11NamCus = ""
        ' An empty code box leaves G22Cod at 0 and G11NamCus empty, and the method returns without
        ' raising an error.
        If TxtCodCus.Text.Length > 0 Then
            wg10b.G10Cod = TxtCodCus.Text
        End If

        If wg10b.G10Cod = 0 Then
            Exit Sub
        End If

        wg10b.LeeReg()
        If wg10b.Existe Then
            wG22a.G22Cod = wg10b.G10Cod
            wG22a.G11NamCus = wg10b.G11NamApe.Trim
            ' Setting the name box raises TextChanged, which may parse the name text and call
            ' ValidaTodo again.
            UsaAutoComplete = True
            BoxNamCus.Text = wg10b.G11NamApe.Trim
        Else
            TxtError = "The Customer Code Does Not Exist or Is'n a Patient"
            HayError = True
            TxtCodCus.Focus()
        End If
    End Sub

    Private Sub BuscarPorNombre(ByRef pCod As String, ByRef pNamApe As String)
        wG11a = New ClGes11
        ' Double spaces are collapsed and two spaces appended, so Split always gives at least two
        ' parts. For example, "Ana" becomes "Ana  ", giving "Ana", "" and "", so the surname is
        ' empty.
        pNamApe = pNamApe.Replace("  ", " ")
        pNamApe = pNamApe & "  "
        Dim Names() As String = Split(pNamApe, " ")
        wG11a.G11Nam = Names(0)
        wG11a.G11Ape = Names(1)

        wG11a.LeeXnombre()
        If Not wG11a.Existe Then
            TxtError = "I did not find anyone with that name"
            HayError = True
        Else
            ' Several matches open the directory so the user can pick one. A single match fills
            ' the code and name directly.
            If wG11a.Dt11.Rows.Count > 1 Then
                DirectorioProfesional(pCod, pNamApe)
                If pCod.Length < 1 Then
                    TxtError = "The User did Not select any code"
                    HayError = True
                End If
            Else
                pCod = wG11a.G11Cod
                pNamApe = (wG11a.G11Nam.Trim) & " " & (wG11a.G11Ape.Trim)
            End If
        End If
    End Sub

    Private Sub VerDetalle()
        Dim Verifica As New Ge1905a
        Verifica.PrgGe1905a(SavIde)
    End Sub

    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)
        Dim wCodSel As Integer = 0
        ' The code is cleared first, so the caller sees an empty code when nothing is chosen.
        pCod = ""
        pNam = pNam & "  "
        Dim Names() As String = Split(pNam, " ")
        Dim wNam1 As String = Names(0)
        Dim wNam2 As String = Names(1)
        VerDirectorio(0, wCodSel, wNam1, wNam2)
        If wCodSel > 0 Then
            pCod = wCodSel
            pNam = wNam1 & " " & wNam2
        End If
    End Sub

    Private Sub VerDirectorio(ByVal pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)

        'Directorio de Profesionales 
        Me.Visible = False
        Dim Dir As Ge1106a = New Ge1106a
        Dir.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If Dir.RetornoGe1106a Is Nothing Then
        Else
            pCod = Dir.RetornoGe1106a.G10Cod
            pNam = Dir.RetornoGe1106a.G11Nam
            pApe = Dir.RetornoGe1106a.G11Ape
        End If
    End Sub

    Private Sub ValidaRate21()
        Dim Verifica As New Ge2101a
        Verifica.PrgGe2101aUno(SavIde, SavCus, " ")
    End Sub

    Private Sub SumarMontos()
        Dim wG22Tot As Decimal = 0
        Try
            If wG22a.Dt22.Rows.Count > 0 Then
                ' If Compute throws, for example when it returns DBNull because every G22Mon is
                ' null, the catch leaves the total at 0. N2 shows two decimals, so 1234.5 becomes
                ' "1,234.50", with separators that depend on the culture.
                wG22Tot = wG22a.Dt22.Compute("sum(G22Mon)", Nothing)
            End If
        Catch ex As Exception
        End Try
        TxtG21Mon.Text = Format(wG22Tot, "N2")
    End Sub

    Private Sub ModificarCita()
        ' As Ge1901's: the appointment's edit screen; the caller reloads the grid after it.
        Dim objMod As Ge1901b = New Ge1901b
        objMod.PrgGe1901b(SavIde)
    End Sub

#Region "----- Eventos -----"
    Private Sub BoxNamCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamCus.TextChanged
        If UsaAutoComplete Then
            ' Only text longer than 10 characters is parsed. A positive code from SeparaNamApeCod
            ' fills the code box and reruns the query.
            If BoxNamCus.Text.Length > 10 Then
                Dim NamApe As String = BoxNamCus.Text
                Dim wNumCat = 0
                Dim Cod As String = ""
                Dim Nam As String = ""
                SaguComun.ClinDTMem.SeparaNamApeCod(NamApe, Cod, Nam, wNumCat)
                If wNumCat > 0 Then
                    TxtCodCus.Text = wNumCat
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim Carac As Char = e.KeyChar
        ' Only digits and backspace are let through. Any key also clears the name box, and that
        ' empty text is too short to be parsed.
        If (Carac >= "0"c AndAlso Carac <= "9"c) Or (Carac = ChrW(Keys.Back)) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamCus.Text <> "" Then
            BoxNamCus.Text = ""
        End If
    End Sub

    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If DgG19.RowCount > 0 Then
            ' A header click has RowIndex -1, and an empty grid has no current row. Both cases
            ' return.
            If DgG19.CurrentRow.Index < 0 OrElse e.RowIndex < 0 Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ' The action is chosen by the clicked column's DataPropertyName.
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            VerDetalle()
            Exit Sub
        End If
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnPvp" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            SavCus = DgG19.CurrentRow.Cells("G22Cod").Value
            ValidaRate21()
            ' The grid is reloaded so it reflects whatever the rate screen changed.
            ValidaTodo()
            Exit Sub
        End If
        If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
            SavIde = DgG19.CurrentRow.Cells("G19Ide").Value
            SavCus = DgG19.CurrentRow.Cells("G22Cod").Value
            ModificarCita()
            ValidaTodo()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub DTPHasta_ValueChanged(sender As Object, e As EventArgs) Handles DTPHasta.ValueChanged
        ValidaTodo()
    End Sub

    Private Sub ChkBoxInvoice_CheckedChanged(sender As Object, e As EventArgs) Handles ChkBoxInvoice.CheckedChanged
        ValidaTodo()
    End Sub

    Private Sub BtnCusAtt_Click(sender As Object, e As EventArgs) Handles BtnCusAtt.Click
        Dim NamApeCus As String = ""
        ' Because a property is passed ByRef, VB writes the value back. The code box ends up
        ' holding the selected code, or empty text on cancel, and an empty box skips the reload.
        DirectorioProfesional(TxtCodCus.Text, NamApeCus)
        If TxtCodCus.Text.Length > 0 Then
            ValidaTodo()
        End If
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim wHoja As String = Name & "-Appointments"
        Dim P1 As New HsUtil.DgToExcel
        HsUtil.DgToExcel.HojaDeExcel(SaguComun.Conex.parSistema, DgG19, wHoja)
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnInvoApp_Click(sender As Object, e As EventArgs) Handles BtnInvoApp.Click
        ' Nothing to invoice until a query has run and returned rows.
        If wG22a Is Nothing Then
            Exit Sub
        End If
        If wG22a.Dt22.Rows.Count < 1 Then
            Exit Sub
        End If
        If Not ChkBoxInvoice.Checked Then
            TxtError = "Please, Mark the BOX: 'VIEW NOT INVOICED' to find the Appointmentes NOT INVOICED"
            HayError = True
            MostrarError()
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        wC11a = New ClClt11a
        ' This passes the cutoff text and the code of the last customer looked up, which stays 0
        ' when the code box was empty.
        wC11a.GenerarFactura1(wG22a.wFehHas, wg10b.G10Cod)

        Cursor = Cursors.Default
        ' The list is reloaded so it shows the result of invoicing.
        ValidaTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

#End Region

End Class
