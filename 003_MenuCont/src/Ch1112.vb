''' <summary>
''' Diario de Mayor: the ledger of the company for a year and a range of periods, with totals by
''' account level, auxiliary and cost centre and every posted line (clCon11s.Armar_Balance_Cta_Aux_CdC
''' with the detail).
''' </summary>
Public Class Ch1112
    ''' <summary>
    ''' Rebuilt on each search; its Dt11s is bound straight to the grid.
    ''' </summary>
    Dim wC11s As clCon11s = Nothing
    Dim SavEjr As Integer = 0
    Dim SavPdoD As Integer = 0
    Dim SavPdoH As Integer = 0
    ''' <summary>
    ''' Filled by DameFechaPdo from the year and the HASTA period; only the end date is used
    ''' afterwards.
    ''' </summary>
    Dim SavFehD As String = ""
    Dim SavFehH As String = ""
    Dim TxtError As String = ""
    ''' <summary>
    ''' Set by ValidaTodo and read by MostrarError and BtnBuscar_Click, which depend on it being set
    ''' first.
    ''' </summary>
    Dim HayError As Boolean

    ''' <summary>
    ''' Loads the period calendar if it is not yet in memory, because ValidaTodo needs it. It
    ''' proposes the current year, with the current period as both limits, before opening modally.
    ''' </summary>
    Public Sub PrgCh1112()
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CType(SegSagu.Wp03a.P03aNIV, String)
        If ConDTMem.wCon02e Is Nothing Then ConDTMem.CargarCon02()
        TxtEjr.Text = ConDTMem.wCon01c.C01Ejr
        TxtPdoD.Text = ConDTMem.wCon01c.C01Pdo
        TxtPdoH.Text = ConDTMem.wCon01c.C01Pdo
        DGSaldo.AutoGenerateColumns = False
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' A blank box counts as 0; the key filter below keeps typed input to digits.
    ''' </summary>
    Private Function Numero(pTxt As TextBox) As Integer
        If pTxt.Text.Trim.Length < 1 Then Return 0
        Return CInt(pTxt.Text)
    End Function

    ''' <summary>
    ''' Shows the pending message and clears it for the next round. The label turns maroon only for
    ''' an error with text; otherwise it takes the title colour.
    ''' </summary>
    Private Sub MostrarError()
        LblMsg.Text = TxtError
        TxtError = ""
        LblMsg.BackColor = LblTit.BackColor
        If HayError And LblMsg.Text.Length > 0 Then LblMsg.BackColor = Color.Maroon
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, each leaving focus on the box to fix.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        SavEjr = Numero(TxtEjr)
        SavPdoD = Numero(TxtPdoD)
        SavPdoH = Numero(TxtPdoH)
        ' Equal limits are allowed (one period); DESDE 5 and HASTA 3 is refused.
        If SavPdoH < SavPdoD Then
            HayError = True
            TxtError = "El Periodo DESDE no puede ser mayor al Periodo HASTA "
            TxtPdoD.Focus()
            Exit Sub
        End If
        ' Looks up the dates of the HASTA period; an unknown year or period comes back as an error
        ' from the calendar object.
        ConDTMem.wCon02e.DameFechaPdo(SavFehD, SavFehH, SavEjr, SavPdoH)
        If ConDTMem.wCon02e.HayError Then
            HayError = True
            TxtError = ConDTMem.wCon02e.TxtError
            TxtEjr.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The message is shown, or cleared, before the search, so a stale error disappears on success.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidaTodo()
        MostrarError()
        If HayError Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        Titulos.Text = ConDTMem.wCon01c.C01Nom.Trim & vbNewLine & "Ejercicio: " & SavEjr & "  Periodos: " & SavPdoD.ToString("00") & " al " & SavPdoH.ToString("00") & "   Hasta el: " & SavFehH
        wC11s = New clCon11s
        ' Uses the DESDE and HASTA periods and the HASTA period's end date as the cut-off shown in
        ' the title.
        wC11s.Armar_Balance_Cta_Aux_CdC(SavEjr, SavPdoD, SavPdoH, "S", SavFehH)
        DGSaldo.DataSource = wC11s.Dt11s
        LblCanReg.Text = "LINEAS: " & wC11s.Dt11s.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Only digits and Backspace reach the boxes; any other key is swallowed.
    ''' </summary>
    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtEjr.KeyPress, TxtPdoD.KeyPress, TxtPdoH.KeyPress
        Dim ch As Char = e.KeyChar
        e.Handled = Not ((ch >= "0"c AndAlso ch <= "9"c) Or ch = ChrW(Keys.Back))
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
