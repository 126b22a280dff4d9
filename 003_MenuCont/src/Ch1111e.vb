''' <summary>
''' Trial balance by cost centre (menu level 09), built on clCon11s.Armar_Balance_Cta_CdC: one line
''' per account and cost centre with the opening balance, the year and period movements and the
''' balance at the period's end.
''' </summary>
Public Class Ch1111e
    ''' <summary>
    ''' Created anew by UbicaDatos; its Dt11s table holds the source rows.
    ''' </summary>
    Dim wC11s As clCon11s = Nothing
    ''' <summary>
    ''' Its Con11 table receives the merged lines and is bound to the grid.
    ''' </summary>
    Dim DsBal As New dsCh1110BalanceComprobacionF
    Dim SavEjr As Integer = 0
    Dim SavPdo As Integer = 0

    ''' <summary>
    ''' Stores the year and period, loads the grid under the wait cursor, then shows the form
    ''' modally.
    ''' </summary>
    Public Sub PrgCh1111e(ByVal pEjr As Integer, ByVal pPdo As Integer)
        Me.Text = Me.Name + ", Operador:" + SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " + CType(SegSagu.Wp03a.P03aNIV, String)
        SavEjr = pEjr
        SavPdo = pPdo
        ' The period is padded to two digits, e.g. 7 shows as "07".
        Titulos.Text = ConDTMem.wCon01c.C01Nom.Trim & vbNewLine & "Ejercicio: " & SavEjr & "  Periodo: " & SavPdo.ToString("00")
        ' Only the columns defined in the designer are shown.
        DGSaldo.AutoGenerateColumns = False
        Me.Cursor = Cursors.WaitCursor
        UbicaDatos()
        Me.Cursor = Cursors.Default
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Heading rows (C03TotReg = 0) are remembered by account. Other rows are merged by account,
    ''' cost-centre code and its four levels, so repeated source rows add into one line. A heading
    ''' supplies its code and name only to lines met after it in Dt11s.
    ''' </summary>
    Private Sub UbicaDatos()
        wC11s = New clCon11s
        wC11s.Armar_Balance_Cta_CdC(SavEjr, SavPdo)
        Dim wCtas As New Dictionary(Of String, DataRow)
        Dim wLin As New Dictionary(Of String, DataRow)
        For Each XDr As DataRow In wC11s.Dt11s.Rows
            Dim wCtaL As String = CStr(XDr("C03CtaL")).Trim
            ' If an account has more than one heading row, the last one wins.
            If CInt(XDr("C03TotReg")) = 0 Then
                wCtas(wCtaL) = XDr
                Continue For
            End If
            ' Balances kept without a cost centre are not part of this report.
            If CStr(XDr("C11CdC")).Trim = "" AndAlso CInt(XDr("C11Nv1")) = 0 Then Continue For
            ' Key example: account 110101, code "ADM", levels 1, 2, 0 and 0 give
            ' "110101-ADM.1.2.0.0". A row with a blank code but a non-zero first level still gets
            ' a line.
            Dim wKey As String = wCtaL & "-" & CStr(XDr("C11CdC")).Trim & "." & XDr("C11Nv1") & "." & XDr("C11Nv2") & "." & XDr("C11Nv3") & "." & XDr("C11Nv4")
            Dim wr As DataRow = Nothing
            If Not wLin.TryGetValue(wKey, wr) Then
                wr = DsBal.Con11.NewRow()
                wr("C03CTAE") = wCtaL
                ' The cost-centre code comes first and its name follows; a null name adds nothing.
                wr("C03NOM") = CStr(XDr("C11CdC")).Trim & " " & If(IsDBNull(XDr("C05Nom")), "", XDr("C05Nom"))
                ' With the heading seen, the name becomes "heading name / code name" and the
                ' edited account code replaces the ledger one.
                If wCtas.ContainsKey(wCtaL) Then
                    wr("C03CTAE") = CStr(wCtas(wCtaL)("C03CtaE")).Trim
                    wr("C03NOM") = CStr(wCtas(wCtaL)("C03Nom")).Trim & " / " & wr("C03NOM")
                End If
                ' The four levels are taken from the first source row of the line; the key
                ' guarantees that later rows have the same values.
                wr("C05NV1") = XDr("C11Nv1")
                wr("C05NV2") = XDr("C11Nv2")
                wr("C05NV3") = XDr("C11Nv3")
                wr("C05NV4") = XDr("C11Nv4")
                ' Zero start so the sums below add to a number.
                For Each wCol As String In {"C11SalAnt", "C11DebEjr", "C11HabEjr", "C11DebPdo", "C11HabPdo", "C11SalAct"}
                    wr(wCol) = 0D
                Next
                DsBal.Con11.Rows.Add(wr)
                wLin(wKey) = wr
            End If
            ' Amounts of every row with the same key accumulate here.
            wr("C11SalAnt") += CDec(XDr("C11SalAnt"))
            wr("C11DebEjr") += CDec(XDr("C11DebEjr"))
            wr("C11HabEjr") += CDec(XDr("C11HabEjr"))
            wr("C11DebPdo") += CDec(XDr("C11DebPdo"))
            wr("C11HabPdo") += CDec(XDr("C11HabPdo"))
            ' Recomputed after every merge as opening plus year debits minus year credits, e.g.
            ' 200 + 80 - 50 = 230; the period columns are not used.
            wr("C11SalAct") = wr("C11SalAnt") + wr("C11DebEjr") - wr("C11HabEjr")
        Next
        DGSaldo.DataSource = DsBal.Con11
        LblCanReg.Text = "LINEAS: " & DsBal.Con11.Rows.Count
        ' No lines shows a maroon notice, and the grid stays empty.
        If DsBal.Con11.Rows.Count < 1 Then
            LblMsg.Text = "No hay saldos por Centro de Costo para el Ejercicio " & SavEjr & " Periodo " & SavPdo
            LblMsg.BackColor = Color.Maroon
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
