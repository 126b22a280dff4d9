''' <summary>
''' Asiento Legal: the debits and credits of one period summed by account up to the level asked
''' (clCon11s.Armar_Balance_Legal), as the period's entry in the legal journal.
''' </summary>
Public Class Ch1113
    ''' <summary>
    ''' Rebuilt on each search; its Dt11s feeds the filtered view.
    ''' </summary>
    Dim wC11s As clCon11s = Nothing
    Dim SavEjr As Integer = 0
    Dim SavPdo As Integer = 0
    Dim SavNiv As Integer = 0
    Dim TxtError As String = ""
    Dim HayError As Boolean

    ''' <summary>
    ''' Proposes the current year and period and level 3 before opening modally.
    ''' </summary>
    Public Sub PrgCh1113()
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CType(SegSagu.Wp03a.P03aNIV, String)
        TxtEjr.Text = ConDTMem.wCon01c.C01Ejr
        TxtPdo.Text = ConDTMem.wCon01c.C01Pdo
        TxtNiv.Text = "3"
        DGSaldo.AutoGenerateColumns = False
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' A blank box counts as 0.
    ''' </summary>
    Private Function Numero(pTxt As TextBox) As Integer
        If pTxt.Text.Trim.Length < 1 Then Return 0
        Return CInt(pTxt.Text)
    End Function

    ''' <summary>
    ''' Shows the pending message and clears it; maroon only when an error carries text.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    ''' <summary>
    ''' Only the level is range-checked here; year and period go to Armar_Balance_Legal as typed.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        HayError = False
        SavEjr = Numero(TxtEjr)
        SavPdo = Numero(TxtPdo)
        SavNiv = Numero(TxtNiv)
        ' Level 0 (a blank box) and level 8 both fail, e.g.; 1 through 7 pass.
        If SavNiv < 1 Or SavNiv > 7 Then
            HayError = True
            TxtError = "El Nivel de las Cuentas va del 1 al 7"
        End If
        MostrarError()
        If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        ' The title repeats the parameters used, with the period padded to two digits.
        Titulos.Text = ConDTMem.wCon01c.C01Nom.Trim & vbNewLine & "Ejercicio: " & SavEjr & "  Periodo: " & SavPdo.ToString("00") & "  Nivel: " & SavNiv
        wC11s = New clCon11s
        wC11s.Armar_Balance_Legal(SavNiv, SavEjr, SavPdo)
        ' Headings come with zero amounts; only the lines with movement make the entry.
        Dim wDv As New DataView(wC11s.Dt11s, "C11DebPdo <> 0 Or C11HabPdo <> 0", "", DataViewRowState.CurrentRows)
        DGSaldo.DataSource = wDv
        ' The totals add up only the filtered lines, the same ones shown in the grid.
        Dim wDeb As Decimal = 0, wHab As Decimal = 0
        For Each wr As DataRowView In wDv
            wDeb += CDec(wr("C11DebPdo"))
            wHab += CDec(wr("C11HabPdo"))
        Next
        ' Amounts use N2, two decimals with the current culture's separators, e.g. 1234.5 becomes
        ' 1,234.50 in an English culture.
        LblCanReg.Text = "LINEAS: " & wDv.Count & "    Total Debe: " & Format(wDeb, "N2") & "    Total Haber: " & Format(wHab, "N2")
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Digits and Backspace only for the three numeric boxes.
    ''' </summary>
    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtEjr.KeyPress, TxtPdo.KeyPress, TxtNiv.KeyPress
        Dim ch As Char = e.KeyChar
        e.Handled = Not ((ch >= "0"c AndAlso ch <= "9"c) Or ch = ChrW(Keys.Back))
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
