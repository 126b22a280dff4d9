''' <summary>
''' Loads the bank's statement of one account into CON36BCO from a text file exported from the
''' spreadsheet (one line per movement: fecha yyyy-MM-dd; referencia; debe; haber; memo, split by
''' ";" or tab), and passes the good lines to the reconciliation work file (Con32Bco, origin 2).
''' </summary>
Public Class Ch3203a
    ''' <summary>
    ''' The bank account passed by the caller; its company, bank and account are the keys of every
    ''' read, delete and write here.
    ''' </summary>
    Dim ww31 As clCon31 = Nothing
    ''' <summary>
    ''' The account's staged statement lines, reread by Leer36; Pasar_A_Conciliacion reads its Dt36
    ''' table.
    ''' </summary>
    Dim ww36 As clCon36 = Nothing
    Dim TxtError As String = ""
    Dim HayError As Boolean

    ''' <summary>
    ''' Loads the period calendar if it is not already loaded, because line checks and the transfer
    ''' take year and period from it. It shows the lines already staged before opening modally.
    ''' </summary>
    Public Sub ContCh3203a(ByRef pww31 As clCon31)
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww31 = pww31
        If SaguComun.ConDTMem.wCon02e Is Nothing Then SaguComun.ConDTMem.CargarCon02()
        LblCta.Text = "Banco: " & ww31.C31Bco & "  Cuenta: " & ww31.C31Cta & "  Cta. Contable: " & ww31.C31CtaL
        Leer36()
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads the staged lines of this company, bank and account and binds them to the grid.
    ''' </summary>
    Private Sub Leer36()
        ww36 = New clCon36
        ww36.C36Cia = ww31.C31Cia : ww36.C36Bco = ww31.C31Bco : ww36.C36Cta = ww31.C31Cta
        ww36.LeeReg()
        DgCon36.AutoGenerateColumns = False
        DgCon36.DataSource = ww36.Dt36
        LblCanReg.Text = "Movimientos: " & ww36.Dt36.Rows.Count
    End Sub

    ''' <summary>
    ''' Shows the pending message and clears it; maroon only for an error with text.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    ''' <summary>
    ''' Replaces the account's staged lines with those of the file; each line gets its error text.
    ''' </summary>
    Private Sub Cargar_Archivo(pArchivo As String)
        HayError = False
        ww36 = New clCon36
        ww36.C36Cia = ww31.C31Cia : ww36.C36Bco = ww31.C31Bco : ww36.C36Cta = ww31.C31Cta
        ' The staged lines of this account are deleted before the file is read, so loading again
        ' replaces them rather than adding to them.
        ww36.EliminaReg()
        Dim wOrd As Integer = 0
        For Each wLinea As String In IO.File.ReadAllLines(pArchivo)
            ' Blank lines are skipped and not numbered.
            If wLinea.Trim.Length < 1 Then Continue For
            Dim wCampos() As String = wLinea.Split(New Char() {";"c, ControlChars.Tab})
            ' Lines with fewer than five fields are skipped without a number; fields after the
            ' fifth are ignored. For example, "2024-03-05;1234;150,00;0;Deposit" has exactly five.
            If wCampos.Length < 5 Then Continue For
            ' Kept lines are numbered 1, 2, 3 and so on in file order; the number becomes the
            ' line's C36Ord.
            wOrd += 1
            ww36.C36Ord = wOrd
            ww36.C36Fecha = wCampos(0).Trim
            ww36.C36Nro = wCampos(1).Trim
            ww36.C36MonD = wCampos(2).Trim
            ww36.C36MonH = wCampos(3).Trim
            ww36.C36Memo = wCampos(4).Trim
            ' The memo is cut to its first 40 characters.
            If ww36.C36Memo.Length > 40 Then ww36.C36Memo = ww36.C36Memo.Substring(0, 40)
            ww36.C36FehR = ww36.C36Fecha
            ' Lines that fail are still saved, with their error text, so the grid shows them. Only
            ' lines whose text is blank later pass to reconciliation.
            ww36.C36Err = Valida_Linea(ww36)
            ww36.GrabaReg()
        Next
        Leer36()
        ' The count includes the lines that failed validation.
        TxtError = "Se cargaron " & wOrd & " movimientos"
        MostrarError()
    End Sub

    ''' <summary>
    ''' Returns the first failure found, or a single space for a good line; the transfer trims it,
    ''' so the space counts as no error.
    ''' </summary>
    Private Function Valida_Linea(p36 As clCon36) As String
        Dim wFeh As Date, wMon As Decimal
        ' Only the exact yyyy-MM-dd form is accepted; "05/03/2024" gives "Fecha errada".
        If Not Date.TryParseExact(p36.C36Fecha, "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, wFeh) Then Return "Fecha errada"
        ' A comma becomes a dot before parsing with the invariant culture, so "150,00" reads as
        ' 150. "1.234,56" turns into "1.234.56", which fails. An empty amount also fails, so both
        ' columns need a value, even if only 0.
        If Not Decimal.TryParse(p36.C36MonD.Replace(",", "."), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, wMon) Then Return "Debe errado"
        If Not Decimal.TryParse(p36.C36MonH.Replace(",", "."), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, wMon) Then Return "Haber errado"
        Dim wEjr, wPdo As Integer
        SaguComun.ConDTMem.wCon02e.Dame_EyP_deFecha(p36.C36Fecha, wEjr, wPdo)
        ' A date outside the calendar returns year 0.
        If wEjr = 0 Then Return "Sin Periodo"
        Return " "
    End Function

    ''' <summary>
    ''' The bank's lines not yet reconciled are replaced by the good lines of the statement.
    ''' </summary>
    Private Sub Pasar_A_Conciliacion()
        Dim ww32 As New clCon32
        ww32.C32Cia = ww31.C31Cia : ww32.C32Bco = ww31.C31Bco : ww32.C32Cta = ww31.C31Cta
        ww32.EliminaMovBco()
        Dim wCan As Integer = 0
        ' Goes over the lines as last read into Dt36, that is, the rows the grid shows.
        For Each wr As DataRow In ww36.Dt36.Rows
            If CStr(wr("C36Err")).Trim.Length > 0 Then Continue For
            ' These parses repeat the ones in Valida_Linea, which already accepted the line.
            Dim wDeb As Decimal = Decimal.Parse(CStr(wr("C36MonD")).Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
            Dim wHab As Decimal = Decimal.Parse(CStr(wr("C36MonH")).Replace(",", "."), Globalization.CultureInfo.InvariantCulture)
            Dim wFeh As String = CStr(wr("C36Fecha")).Trim
            ' Year and period are taken from the line's date and written straight into the record.
            SaguComun.ConDTMem.wCon02e.Dame_EyP_deFecha(wFeh, ww32.C32Ejr, ww32.C32Pdo)
            ww32.C32Org = 2
            ww32.C32Ord = CInt(wr("C36Ord"))
            ' Val takes the leading number of the reference, so "00123A" gives 123 and "CH-5"
            ' gives 0.
            ww32.C32Nro = CInt(Val(wr("C36Nro")))
            ww32.C32Cpb = ww32.C32Nro
            ' A non-zero debit wins: debit 0 and credit 75 gives 75 "H", debit 20 and credit 5
            ' gives 20 "D", and both zero gives 0 "H".
            ww32.C32Mon = If(wDeb <> 0, wDeb, wHab)
            ww32.C32DoH = If(wDeb <> 0, "D", "H")
            ww32.C32Clb1 = 0 : ww32.C32Clb2 = 0 : ww32.C32Tip = 0
            ww32.C32Memo = CStr(wr("C36Memo")).Trim
            ww32.C32FehR = wFeh
            ' The same record object is refilled and written for each line.
            ww32.GrabaReg()
            wCan += 1
        Next
        HayError = False
        TxtError = "Pasaron a Conciliacion " & wCan & " movimientos del Banco"
        MostrarError()
    End Sub

    ''' <summary>
    ''' Offers .csv and .txt files, with all files as a second choice.
    ''' </summary>
    Private Sub BtnArchivo_Click(sender As Object, e As EventArgs) Handles BtnArchivo.Click
        Dim wDlg As New OpenFileDialog
        wDlg.Filter = "Texto (*.csv;*.txt)|*.csv;*.txt|Todos (*.*)|*.*"
        If wDlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Cargar_Archivo(wDlg.FileName)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Does nothing when no lines are staged.
    ''' </summary>
    Private Sub BtnPasar_Click(sender As Object, e As EventArgs) Handles BtnPasar.Click
        If ww36.Dt36.Rows.Count < 1 Then Exit Sub
        Pasar_A_Conciliacion()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
