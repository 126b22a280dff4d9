' Shows one bank account's movements in a modal window, with debit, credit and balance totals,
' filtered by two combo boxes. ContCh3206a fills the header from the received record, sets both
' combo boxes, loads the rows once through Lee32, then opens the dialog. The change handlers save
' the first letter of each choice in SavSit and SavVer and reload through Lee32 only once Primero
' is False.
Imports HsConDatos
Public Class Ch3206a
    Public Function ContCh3206a(ByRef pww31 As clCon31) As String
        ' ------------------------------------------
        Me.Text = Me.Name & ", Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        ww31 = pww31 : ww31.UbicarEnDt()
        ' When the record cannot be located, the window is closed and the call still returns "Ok".
        If Not ww31.Existe Then Me.Close() : Return "Ok"
        LblBcoCta.Text = "Banco: " & ww31.C31Bco & ", Cuenta: " & ww31.C31Cta
        LblBcoNam.Text = ww31.U61Nam.Trim() & " - " & ww31.U62Ctb.Trim
        ' Setting these indexes raises the change handlers, which fill SavSit and SavVer before
        ' Lee32 reads them; Primero is still True, so they do not load yet.
        BoxSit.SelectedIndex = 1
        BoxVer.SelectedIndex = 0
        Lee32()
        Primero = False
        ShowDialog()
        Return "Ok"
    End Function
    Public RetornoCh3206a As RetornoCh3206a = Nothing
    Private ww31 As New clCon31
    Private ww32 As New clCon32
    Private Sub Lee32()
        me.Cursor = Cursors.WaitCursor
        ww32 = New clCon32
        ww32.C32Cia = ww31.C31Cia : ww32.C32Bco = ww31.C31Bco : ww32.C32Cta = ww31.C31Cta
        ' Org and Clb2 stay at 99 unless the view letter is C (1) or B (2), or the situation
        ' letter is N (0) or S (1).
        ww32.C32Org = 99 : If SavVer = "C" Then ww32.C32Org = 1
        If SavVer = "B" Then ww32.C32Org = 2
        ww32.C32Clb1 = 99 : ww32.C32Clb2 = 99
        If SavSit = "N" Then ww32.C32Clb2 = 0
        If SavSit = "S" Then ww32.C32Clb2 = 1
        ww32.strOrden = "Order by C32Nro, C32Doh, C32Mon"
        ww32.LeeReg()
        wDeb = 0 : wHab = 0
        For Each dr In ww32.Dt32.Rows
            wMon = dr.Item("C32Mon")
            ' Each amount goes into the debit or credit column by its D flag and is added to the
            ' matching total; rows D 100 and H 30 give Debe 100.00, Haber 30.00, Saldo 70.00.
            If dr.Item("C32DoH") = "D"
                dr.Item("C32DEB") = dr.Item("C32Mon") : dr.Item("C32HAB") = 0
                    wDeb = wDeb + wMon
            Else
                dr.Item("C32HAB") = dr.Item("C32Mon") : dr.Item("C32DEB") = 0
                wHab = wHab + wMon
            End If
        Next
        wSal = wDeb - wHab
        TxtDeb.Text = "Debe:  " & Format(wDeb, "N2")
        TxtHab.Text = "Haber: " & Format(wHab, "N2")
        TxtSal.Text = "Saldo: " & Format(wSal, "N2")
        
        DgCon32.AutoGenerateColumns = False
        DgCon32.DataSource = ww32.Dt32
        TxtCanReg.Text = "Reg: " & ww32.Dt32.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub
    '
    Private SavSit As String
    Private SavVer As String
    Private dr As DataRow
    Private wMon, wDeb, wHab, wSal As Decimal
    Private Primero As Boolean = true
    Private Sub BoxSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxSit.SelectedIndexChanged
        ' Only the first character of the chosen item's text is kept as the filter letter.
        SavSit = BoxSit.SelectedItem.substring(0, 1)
        if not Primero Then Lee32()
    End Sub

    Private Sub BoxVer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxVer.SelectedIndexChanged
        SavVer = BoxVer.SelectedItem.substring(0, 1)
        If SavVer = "B" Then
            LblMostrando.Text = "BANCO" : LblMostrando.BackColor = Color.Green
        Elseif SavVer = "C" Then
            LblMostrando.Text = "CONTABILIDAD" : LblMostrando.BackColor = Color.Navy
        Else
            LblMostrando.Text = "CONT. + BANCO" : LblMostrando.BackColor = LblTitulo.BackColor    
        End If
        if not Primero Then Lee32()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()        
    End Sub
End Class
