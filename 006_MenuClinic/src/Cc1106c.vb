' Shows a modal accounts-receivable report per invoice for a date range, optionally filtered by a
' payer code and a customer code, with totals of previous balance, invoiced, paid and current
' balance. Both entry points preset the dates or codes, then call Comun to set up the window and
' ValidaTodo, which checks the dates, the payer and the customer in that order and fills the grid
' only if none failed. The validated codes are kept in SavClt and SavCus, which CargarDt11 and the
' collections button pass on. Picking a name in either autocomplete box finds its code and reruns
' ValidaTodo, while typing in a code box clears the matching name.
Imports CrystalDecisions.Shared
Imports LanmedexComun
Public Class Cc1106c
    '.................................... Dim'
    Private wg10a As ClGes10 = Nothing
    Private wC11a As ClClt11a = Nothing
    '................................... Dim'
    Private PrgTitulo As String = "Accounts Receivables - Detayled by Invoice"
    Private TxtError As String
    Private HayError As Boolean = False
    Private UsaAutoComplete As Boolean = True
    Private SavClt As Integer = 0
    Private SavCus As Integer = 0
    '................................... FechasDesde Hasta'
    Private DateDes As DateTime = Nothing
    Private DateHas As DateTime = Nothing
    Private FechaDesde As String = ""
    Private FechaHasta As String = ""
    '.................................... End of Week'
    Private wEndofWeek As Integer = 6
    '..............................Llamada si es la primer pantalla'
    Public Sub PrgCc1106c()
        '.................Todas pedidas'
        FechaHasta = ClinDTMem.wg00.G00Hoy
        ' Keeps the first eight characters of today's date and appends "01", giving the first day
        ' of the month; this relies on G00Hoy having the same yyyy-MM-dd layout that ValidaDate
        ' produces.
        FechaDesde = FechaHasta.Substring(0, 8) + "01"
        Comun()
        ValidaTodo()
        Me.ShowDialog()
    End Sub
    '..............................Llamada con pagador, cliente y fechas'
    Public Sub PrgCc1106c_Clt(pClt As Integer, pCus As Integer, pDes As String, pHas As String)
        ' A code of zero or less leaves the box untouched, so that filter stays open.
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

    '.................................. Comun para todas las llamadas'
    Private Sub Comun()
        Me.Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = PrgTitulo + vbCrLf + ClinDTMem.wg01.G01NAM.Trim
        '.........................................Auto Complete BoxNamClt'
        BoxNamClt.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamClt.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
        '............................................Auto Complete BoxNamCus'
        BoxNamCus.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamCus.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe

        ' The date strings are converted implicitly to DateTime here, so text that does not parse
        ' as a date throws.
        DTPDesde.Value = FechaDesde
        DTPHasta.Value = FechaHasta
        Dim wHoy As Date = ClinDTMem.wg00.G00Hoy
        LblFechaHoy.Text = "Today's Date: " & String.Format("{0:MMM-dd-yyyy}", wHoy)
    End Sub

    '................................... Valida todo'
    Private Sub ValidaTodo()
        ' Clears the previous result so each step below runs only while no earlier step has
        ' failed.
        HayError = False
        TxtError = ""
        wC11a = New ClClt11a
        If HayError = False Then
            ValidaDate()
        End If
        If HayError = False Then
            ValidaClt()
        End If
        If HayError = False Then
            ValidaCus()
        End If
        If HayError = False Then
            CargarDt11()
        End If
        MostrarError()
    End Sub
    '................................. Mostrar Error o Limpiar'
    Private Sub MostrarError()
        If HayError Then
        Else
        End If
        TxtError = ""
    End Sub

    '................................. Buscar Record and fill grid'
    Private Sub CargarDt11()
        wC11a = New ClClt11a
        wC11a.wFehDes = FechaDesde
        wC11a.wFehHas = FechaHasta
        wC11a.C11Cia = ClinDTMem.wg01.G01CIA
        ' SavClt and SavCus are zero when their box was empty, which means no payer or customer
        ' filter.
        wC11a.LeeBalance_Detallado_Pagador(SavClt, SavCus)

        '............................ Prepare Datagrid'
        DgC11a.AutoGenerateColumns = False
        DgC11a.DataSource = wC11a.Dt11a

        '................................... Prepare Bottom Totales'
        Dim wTotalSalAnt As Decimal = 0.0
        Dim wTotalFacMes As Decimal = 0.0
        Dim wTotalPagMes As Decimal = 0.0
        Dim wTotalSaldo As Decimal = 0.0
        '................................... Si no hay registros terminar'
        If wC11a.Dt11a.Rows.Count > 0 Then
            wTotalSalAnt = wC11a.Dt11a.Compute("Sum(SalAnt)", "")
            wTotalFacMes = wC11a.Dt11a.Compute("Sum(FacMes)", "")
            wTotalPagMes = wC11a.Dt11a.Compute("Sum(PagMes)", "")
            wTotalSaldo = wC11a.Dt11a.Compute("Sum(Saldo)", "")
        End If
        '.......................................... Fill Tedxtbox con Total'
        LblSalAnt.Text = Format(wTotalSalAnt, "N2")
        LblFacMes.Text = Format(wTotalFacMes, "N2")
        LblPagMes.Text = Format(wTotalPagMes, "N2")
        LblSalAct.Text = Format(wTotalSaldo, "N2")
    End Sub

    '...................................  Fechas'
    Private Sub ValidaDate()
        DateDes = DTPDesde.Value
        DateHas = DTPHasta.Value
        FechaDesde = String.Format("{0:yyyy-MM-dd}", DateDes)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DateHas)

        ' The strings are yyyy-MM-dd, so text order matches date order; a start after the end
        ' collapses the range to the single end day, and both pickers are written back to show it.
        If FechaDesde > FechaHasta Then
            FechaDesde = FechaHasta
            DateDes = DateHas
            DTPDesde.Value = DateDes
            DTPHasta.Value = DateHas
        End If
    End Sub
    '.................................. Validar Clt'
    Private Sub ValidaClt()
        wg10a = New ClGes10
        SavClt = 0
        wC11a.G11NamClt = ""

        ' An empty box leaves G10Cod as the new object set it; a code of zero ends here with no
        ' filter and no error.
        If TxtCodClt.Text.Length > 0 Then
            wg10a.G10Cod = TxtCodClt.Text
        End If
        If wg10a.G10Cod = 0 Then Exit Sub
        wg10a.LeeReg()
        If wg10a.Existe Then
            SavClt = wg10a.G10Cod
            '.......................................... Load Data into table Text to display it 
            wC11a.G11NamClt = wg10a.G11NamApe.Trim
            ' Writing the name raises BoxNamClt_TextChanged, so the flag is set to say how that
            ' handler should treat the change.
            UsaAutoComplete = True
            BoxNamClt.Text = wg10a.G11NamApe.Trim
        Else
            SavClt = 0
            wC11a.G11NamClt = ""
            ' The message and flag stop ValidaTodo before ValidaCus and CargarDt11, and focus
            ' returns to the code box for correction.
            TxtError = "The Payer Code Does Not Exist"
            HayError = True
            TxtCodClt.Focus()
        End If
    End Sub


    '.................................. Validar Customer'
    Private Sub ValidaCus()
        wg10a = New ClGes10
        SavCus = 0
        wC11a.G11NamCus = ""
        If TxtCodCus.Text.Length > 0 Then
            wg10a.G10Cod = TxtCodCus.Text
        End If
        ' Same rule as the payer: no customer code means no customer filter and no error.
        If wg10a.G10Cod = 0 Then Exit Sub
        wg10a.LeeReg()
        If wg10a.Existe Then
            SavCus = wg10a.G10Cod
            '.......................................... Load Data into table Text to display it 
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

    End Sub

    '.................................... Ver Detall Invoice'
    Private Sub VerDetalle(pIde As Integer)
        Dim P1105a As New Cc1105a
        P1105a.PrgCc1105a(pIde)
    End Sub

    ''' <summary>
    ''' Only texts longer than 10 characters are tried; SeparaNamApeCod splits the chosen entry into
    ''' name, surname and code, and a positive code fills the code box and reruns the whole
    ''' validation and grid load.
    ''' </summary>
    Private Sub BoxNamClt_TextChanged(sender As Object, e As EventArgs) Handles BoxNamClt.TextChanged
        If UsaAutoComplete = True Then
            If BoxNamClt.Text.Length > 10 Then
                Dim wTexto As String = BoxNamClt.Text
                Dim wCod As Integer = 0
                Dim wNom As String = ""
                Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wTexto, wNom, wApe, wCod)
                If wCod > 0 Then
                    TxtCodClt.Text = wCod
                    '............................ Validate Clt'
                    ValidaTodo()
                End If
            End If
        End If
        ' Reset on every change, so any suppression of the lookup lasts for one change at most.
        UsaAutoComplete = True
    End Sub

    Private Sub BoxNamCus_TextChanged(sender As Object, e As EventArgs) Handles BoxNamCus.TextChanged
        If UsaAutoComplete = True Then
            If BoxNamCus.Text.Length > 10 Then
                Dim wTexto As String = BoxNamCus.Text
                Dim wCod As Integer = 0
                Dim wNom As String = ""
                Dim wApe As String = ""
                ClinDTMem.SeparaNamApeCod(wTexto, wNom, wApe, wCod)
                If wCod > 0 Then
                    TxtCodCus.Text = wCod
                    '............................ Validate Cus'
                    ValidaTodo()
                End If
            End If
        End If
        UsaAutoComplete = True
    End Sub

    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        Dim wChar As Char = e.KeyChar
        ' Only digits and backspace get into the box, so it holds a non-negative number or nothing
        ' when read by ValidaClt.
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Every key press, even a rejected one, clears the name box so a name never stays beside a
        ' code it may no longer match.
        If BoxNamClt.Text <> "" Then
            BoxNamClt.Text = ""
        End If
    End Sub

    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim wChar As Char = e.KeyChar
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If BoxNamCus.Text <> "" Then
            BoxNamCus.Text = ""
        End If
    End Sub


    '.........................................Click the View button to see the invoice detail'
    Private Sub DgC11a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11a.CellClick
        ' A row index of -1 is the header row, which has no invoice behind it.
        If e.RowIndex < 0 Then Exit Sub
        If DgC11a.RowCount > 0 Then
            Dim wColumnIndex As Integer = e.ColumnIndex
            ' Column 0 is never treated as the view button, and only a column named BTNVER
            ' (case-insensitive) opens the detail.
            If wColumnIndex > 0 Then
                Dim wColName As String = DgC11a.Columns(wColumnIndex).Name.Trim.ToUpper
                If wColName = "BTNVER" Then
                    ' The clicked row is already current, so its C11IDE value identifies the
                    ' invoice passed to the Cc1105a detail form.
                    Dim Pide As Integer = DgC11a.CurrentRow.Cells("C11IDE").Value
                    VerDetalle(Pide)
                Else
                End If
            Else
            End If
        Else
            Exit Sub
        End If
    End Sub

    '.................................... Refresh'
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ' Reruns the full validation with whatever the pickers and code boxes hold now.
        ValidaTodo()
    End Sub
    '................................ Salir'
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    '================================ Cobranza'
    Private Sub BtnCobranza_Click(sender As Object, e As EventArgs) Handles BtnCobranza.Click
        Dim P1208a As New Cc1208a
        ' Passes the current date range and payer code; the customer filter is not passed on.
        P1208a.PrgCc1208a_Ver(FechaDesde, FechaHasta, SavClt)
    End Sub
End Class
