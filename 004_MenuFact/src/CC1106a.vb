''' <summary>
''' A modal window that lists open or pending receivable balances summarized per client, totals
''' them, and lets the user open a client's documents or pick a client to return to the caller.
''' PrgCC1106a seeds the filters and loads the grid before ShowDialog. Every reload goes through
''' Ejecuta_Buscar, which reads the agency and client boxes into wAge and wClt and then queries
''' clClt11 with the document-type choice in wQueVer. The grid's button columns either open the
''' CC1106b detail or fill RetornoCC1106a and close.
''' </summary>
Public Class CC1106a
    ''' <summary>
    ''' Stays Nothing unless a BTNSEL cell is clicked, so the caller can tell a selection from a
    ''' plain close.
    ''' </summary>
    Public RetornoCC1106a As RetornoCC1106a = Nothing

    Dim ww11a As clClt11 = Nothing

    Dim wCia As Integer = 0
    Dim wAge As Integer = 0
    Dim wClt As Integer = 0

    Dim wMonBs As Decimal = 0
    Dim wMonUs As Decimal = 0
    Dim wDoc As Integer = 0

    ''' <summary>
    ''' Document-type filter set by the radio buttons (0 to 3) and copied into clClt11 on each
    ''' search.
    ''' </summary>
    Dim wQueVer As Integer = 0

    Dim wrkDate As Date = CDate(LanmedexFact.FacDTMem.ww00a.I00Hoy)

    ''' <summary>
    ''' Loads the grid once before ShowDialog, so the window opens already filled for the given
    ''' agency with no client filter.
    ''' </summary>
    Sub PrgCC1106a(ByVal pCia As Integer, ByVal pAge As Integer)
        Me.Text += ",  Operador: " + LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim + ", Nivel:" & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        LblTit.Text = "(CxC) Resumen de Documentos ABIERTOS o PENDIENTES AL: " + String.Format("{0:dd-MMM-yyyy}", wrkDate) + vbCrLf +
                        LanmedexFact.FacDTMem.ww01a.I01Nom.Trim
        wCia = pCia
        Val_Cia()

        TxtAge.Text = pAge
        TxtClt.Text = ""

        Ejecuta_Buscar()

        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' A new clClt11 is built on every call, so the grid always binds to a freshly read table.
    ''' </summary>
    Private Sub Buscar_Saldos(pCia As Integer, pAge As Integer, pClt As Integer)
        Me.Cursor = Cursors.WaitCursor
        '
        ww11a = New clClt11
        ww11a.wQueVer = wQueVer
        ww11a.wQueNom = TxtNombre.Text
        ww11a.Lee_Resumen_Por_Cliente(pCia, pAge, pClt)
        ' Only the columns defined on the grid are shown, not one per table field.
        DGClt11.AutoGenerateColumns = False
        DGClt11.DataSource = ww11a.Dt11

        LblCanReg.Text = "Registros: " & ww11a.Dt11.Rows.Count

        wMonBs = 0
        wMonUs = 0
        wDoc = 0
        ' Compute returns DBNull on an empty table, which cannot go into a Decimal, so the totals
        ' stay 0 when no rows come back.
        If ww11a.Dt11.Rows.Count > 0 Then
            wMonBs = ww11a.Dt11.Compute("sum(C11SalBs)", "")
            wMonUs = ww11a.Dt11.Compute("sum(C11SalUs)", "")
            wDoc = ww11a.Dt11.Compute("sum(CanFac)", "")
        End If
        LblSaldoBs.Text = Format(wMonBs, "N2")
        LblSaldoUs.Text = Format(wMonUs, "N2")
        LblCanDoc.Text = Format(wDoc, "N0")
        '
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Val_Age must run before Val_Clt, because Val_Clt zeroes wAge when a client is given;
    ''' reversing them would restore the agency filter.
    ''' </summary>
    Private Sub Ejecuta_Buscar()
        Val_Age()
        Val_Clt()
        Buscar_Saldos(wCia, wAge, wClt)
    End Sub

    Private Sub Val_Cia()
        If wCia <> LanmedexFact.FacDTMem.ww01a.I01Cia Then
        End If
    End Sub

    Private Sub Val_Age()
        wAge = 0
        If TxtAge.Text.Length > 0 AndAlso Not Integer.TryParse(TxtAge.Text, wAge) Then wAge = 0
        ' A zero or unparsable agency empties the box.
        If wAge = 0 Then TxtAge.Text = ""
    End Sub

    Private Sub Val_Clt()
        wClt = 0
        If TxtClt.Text.Length > 0 AndAlso Not Integer.TryParse(TxtClt.Text, wClt) Then wClt = 0
        ' A client code overrides the other filters: with agency 3 and client 120 the search runs
        ' with agency 0, client 120 and no name, though TxtAge still shows 3.
        If wClt > 0 Then
            TxtNombre.Text = ""
            wAge = 0
        Else
            TxtClt.Text = ""
            ' The name filter is trimmed and upper-cased before it reaches clClt11 through
            ' wQueNom.
            TxtNombre.Text = TxtNombre.Text.Trim.ToUpper
        End If
    End Sub

    Private Sub Ver_Facturas()
        ' The form is hidden during the CC1106b call and shown again when it returns.
        Me.Visible = False
        Dim itm As New CC1106b
        itm.PrgCC1106b(wCia, wAge, wClt, " ", " ")
        Me.Visible = True
    End Sub

    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) _
    Handles TxtAge.KeyPress, TxtClt.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and backspace reach the agency and client boxes.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub VerTodas_Click(sender As Object, e As EventArgs) Handles RdTodos.Click
        wQueVer = 0
        Ejecuta_Buscar()
    End Sub

    Private Sub VerVentas_Click(sender As Object, e As EventArgs) Handles RdVentas.Click
        wQueVer = 1
        Ejecuta_Buscar()
    End Sub

    Private Sub VerDevol_Click(sender As Object, e As EventArgs) Handles RdDevol.Click
        wQueVer = 2
        Ejecuta_Buscar()
    End Sub

    Private Sub VerNotas_Click(sender As Object, e As EventArgs) Handles RdNotas.Click
        wQueVer = 3
        Ejecuta_Buscar()
    End Sub

    Private Sub DgClt11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGClt11.CellClick
        If DGClt11.RowCount < 1 Then Exit Sub

        If e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex < 0 Then Exit Sub

        Dim c As Integer = e.ColumnIndex
        ' Column 0 and columns with other names are ignored.
        If c > 0 Then
            Select Case DGClt11.Columns(c).Name.Trim.ToUpper
                Case "BTNVER"
                    ' These values are overwritten on the next search by Val_Age and Val_Clt, but
                    ' wCia keeps the row's company.
                    wCia = DGClt11.CurrentRow.DataBoundItem("C11Cia")
                    wAge = DGClt11.CurrentRow.DataBoundItem("C11Age")
                    wClt = DGClt11.CurrentRow.DataBoundItem("C11Clt")
                    Ver_Facturas()
                Case "BTNSEL"
                    RetornoCC1106a = New RetornoCC1106a
                    RetornoCC1106a.C11Age = DGClt11.CurrentRow.DataBoundItem("C11Age")
                    RetornoCC1106a.C11Clt = DGClt11.CurrentRow.DataBoundItem("C11Clt")
                    RetornoCC1106a.C01NAM = DGClt11.CurrentRow.DataBoundItem("C01Nam")
                    Me.Close()
                Case Else
                    Exit Sub
            End Select
        Else
            Exit Sub
        End If

    End Sub

    Private Sub BtnMoney_Click(sender As Object, e As EventArgs) Handles BtnMoney.Click
        Val_Age()
        Val_Clt()

        Dim wHoy As String = LanmedexFact.FacDTMem.ww00a.I00Hoy
        ' Keeps the first eight characters of today's date string and appends 01, giving the first
        ' day of the month for a string with a two-digit day at its end.
        Dim wPriMes As String = wHoy.Substring(0, 8) & "01"

        Dim Ent As New CC1208a
        Ent.PrgCc1208a_Ver(wAge, wClt, wPriMes, wHoy)
    End Sub

    Private Sub BtnClt_Click(sender As Object, e As EventArgs) Handles BtnClt.Click
        ' The box is cleared first, so cancelling the picker leaves it empty and does not reload
        ' the grid.
        TxtClt.Text = ""
        Dim Ent As New CC0106b
        Ent.FactCC0106b(" ")
        If Ent.RetornoCC0106b Is Nothing Then Exit Sub
        TxtClt.Text = Ent.RetornoCC0106b.C01COD
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Ejecuta_Buscar()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
