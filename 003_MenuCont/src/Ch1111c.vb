''' <summary>
''' Trial balance by auxiliary (menu level 08), built on clCon11s.Armar_Balance_Cta_Aux: one line
''' per account and auxiliary with the opening balance, the year and period movements and the
''' balance at the period's end.
''' </summary>
Public Class Ch1111c
    ''' <summary>
    ''' Created anew by UbicaDatos; its Dt11s table holds the source rows that are read once and
    ''' merged.
    ''' </summary>
    Dim wC11s As clCon11s = Nothing
    ''' <summary>
    ''' Its Con11 table receives the merged lines and is bound to the grid; UbicaDatos runs once per
    ''' opening, so the rows are not duplicated.
    ''' </summary>
    Dim DsBal As New dsCh1110BalanceComprobacionD
    Dim SavEjr As Integer = 0
    Dim SavPdo As Integer = 0

    ''' <summary>
    ''' Stores the year and period, fills the grid while the wait cursor shows, and only then opens
    ''' the form modally, so the data is ready when it appears.
    ''' </summary>
    Public Sub PrgCh1111c(ByVal pEjr As Integer, ByVal pPdo As Integer)
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CType(SegSagu.Wp03a.P03aNIV, String)
        SavEjr = pEjr
        SavPdo = pPdo
        ' The period is padded to two digits, so period 3 shows as "03".
        Titulos.Text = ConDTMem.wCon01c.C01Nom.Trim & vbNewLine & "Ejercicio: " & SavEjr & "  Periodo: " & SavPdo.ToString("00")
        ' Only the columns defined in the designer are shown, not one per table column.
        DGSaldo.AutoGenerateColumns = False
        Me.Cursor = Cursors.WaitCursor
        UbicaDatos()
        Me.Cursor = Cursors.Default
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Walks Dt11s in order. Heading rows (C03TotReg = 0) are remembered by account; other rows are
    ''' merged by account and auxiliary, so several source rows for the same pair add into one line.
    ''' A heading only lends its code and name to lines met after it.
    ''' </summary>
    Private Sub UbicaDatos()
        wC11s = New clCon11s
        wC11s.Armar_Balance_Cta_Aux(SavEjr, SavPdo)
        Dim wCtas As New Dictionary(Of String, DataRow)
        Dim wLin As New Dictionary(Of String, DataRow)
        For Each XDr As DataRow In wC11s.Dt11s.Rows
            Dim wCtaL As String = CStr(XDr("C03CtaL")).Trim
            ' If an account has more than one heading row, the last one seen is kept.
            If CInt(XDr("C03TotReg")) = 0 Then
                wCtas(wCtaL) = XDr
                Continue For
            End If
            Dim wIdeAux As Long = CLng(XDr("C11Aux"))
            ' Balances kept without an auxiliary are not part of this report.
            If wIdeAux = 0 Then Continue For
            ' The merge key joins the account and the whole auxiliary number, e.g.
            ' "110101-30000042".
            Dim wKey As String = wCtaL & "-" & wIdeAux
            Dim wr As DataRow = Nothing
            If Not wLin.TryGetValue(wKey, wr) Then
                wr = DsBal.Con11.NewRow()
                wr("C03CTAE") = wCtaL
                wr("C03NOM") = If(IsDBNull(XDr("C06Nom")), "", XDr("C06Nom"))
                ' With its heading already seen, the line shows the edited account code and
                ' "heading name / auxiliary name"; otherwise it keeps the ledger code and the
                ' auxiliary name alone.
                If wCtas.ContainsKey(wCtaL) Then
                    wr("C03CTAE") = CStr(wCtas(wCtaL)("C03CtaE")).Trim
                    wr("C03NOM") = CStr(wCtas(wCtaL)("C03Nom")).Trim & " / " & wr("C03NOM")
                End If
                ' Splits the combined number: integer division by 10,000,000 gives C06IDE and the
                ' remainder gives C06AUX, so 30000042 becomes 3 and 42.
                wr("C06IDE") = CInt(wIdeAux \ 10000000)
                wr("C06AUX") = CInt(wIdeAux Mod 10000000)
                ' Amounts start at zero so the additions below work on a number, not on the
                ' column's default.
                For Each wCol As String In {"C11SalAnt", "C11DebEjr", "C11HabEjr", "C11DebPdo", "C11HabPdo", "C11SalAct"}
                    wr(wCol) = 0D
                Next
                DsBal.Con11.Rows.Add(wr)
                wLin(wKey) = wr
            End If
            ' Each source row's amounts are added to its line.
            wr("C11SalAnt") += CDec(XDr("C11SalAnt"))
            wr("C11DebEjr") += CDec(XDr("C11DebEjr"))
            wr("C11HabEjr") += CDec(XDr("C11HabEjr"))
            wr("C11DebPdo") += CDec(XDr("C11DebPdo"))
            wr("C11HabPdo") += CDec(XDr("C11HabPdo"))
            ' Recomputed after every merge from opening balance plus year debits minus year
            ' credits, e.g. 100 + 50 - 30 = 120; the period columns do not enter it.
            wr("C11SalAct") = wr("C11SalAnt") + wr("C11DebEjr") - wr("C11HabEjr")
        Next
        DGSaldo.DataSource = DsBal.Con11
        LblCanReg.Text = "LINEAS: " & DsBal.Con11.Rows.Count
        ' An empty result is flagged in maroon, but the form still opens with an empty grid.
        If DsBal.Con11.Rows.Count < 1 Then
            LblMsg.Text = "No hay saldos por Auxiliar para el Ejercicio " & SavEjr & " Periodo " & SavPdo
            LblMsg.BackColor = Color.Maroon
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
