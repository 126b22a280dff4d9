Imports SaguComun

''' <summary>
''' Vouchers in process (Con14, not yet posted) of the company, by type, year and period. "Ver"
''' shows one in CH1405a; "Selecc." returns it in RetornoCh1406a.
''' </summary>
Public Class CH1406a

    ''' <summary>
    ''' Nothing until Selecc. is clicked on a row.
    ''' </summary>
    Public RetornoCh1406a As RetornoCh1406a = Nothing
    ''' <summary>
    ''' Holds the caller's filter on entry and is replaced by a new object on every search.
    ''' </summary>
    Dim ww14 As clCon14 = Nothing

    ''' <summary>
    ''' Only the company, type, year and period of pww14 are read. Searches replace ww14, so the
    ''' caller's object is left as it was passed. The returned text is the same in every case, so
    ''' the selection is read from RetornoCh1406a instead.
    ''' </summary>
    Public Function ConCH1406a(ByRef pww14 As clCon14) As String
        Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", " +
                    "Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        ww14 = pww14
        LblTitCia.Text = ConDTMem.wCon01c.C01Cia & ": " + ConDTMem.wCon01c.C01NomL.Trim
        ' Only positive values pre-fill the boxes; zero leaves the filter empty.
        If ww14.C14Tip > 0 Then TxtC14Tip.Text = ww14.C14Tip
        If ww14.C14Ejr > 0 Then TxtC14Ejr.Text = ww14.C14Ejr
        If ww14.C14Pdo > 0 Then TxtC14Pdo.Text = ww14.C14Pdo
        BuscarCon14CPB()
        ShowDialog()
        ' RetornoCh1406a stays Nothing unless a row was picked with Selecc.
        Return "Ok"
    End Function

    ''' <summary>
    ''' An empty box counts as 0.
    ''' </summary>
    Private Function Numero(pTxt As TextBox) As Integer
        If pTxt.Text.Trim.Length < 1 Then Return 0
        Return CInt(pTxt.Text)
    End Function

    Private Sub BuscarCon14CPB()
        Cursor = Cursors.WaitCursor
        ' The company is saved before ww14 is replaced, because the new object starts without it.
        Dim wCia As Integer = ww14.C14Cia
        ww14 = New clCon14
        ww14.C14Cia = wCia
        ww14.C14St1 = 0
        ww14.C14Tip = Numero(TxtC14Tip)
        ww14.C14Ejr = Numero(TxtC14Ejr)
        ww14.C14Pdo = Numero(TxtC14Pdo)
        ww14.LeeReg()
        ww14.Colocar_Status()
        ' Posted vouchers (status 1) stay in Con14 until the day close, they are not in process.
        Dim wDv As New DataView(ww14.Dt14, "C14St1 <> 1", "C14IdeCpb", DataViewRowState.CurrentRows)
        DgCon14.AutoGenerateColumns = False
        DgCon14.DataSource = wDv
        LblLeidos.Text = "Comprobantes: " & wDv.Count & " "
        Cursor = Cursors.Default
    End Sub

    Private Sub DgCon14_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon14.CellClick
        If DgCon14.RowCount < 1 Then Exit Sub
        ' ColumnIndex < 1 excludes column 0 as well as header clicks.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 1 Then Exit Sub
        Dim ColName As String = DgCon14.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim wIde As Integer = CInt(DgCon14.CurrentRow.Cells("C14IdeCpb").Value)
        If ColName = "BTNVER" Then
            Dim DtaUno As New CH1405a
            DtaUno.ContCH1405a(wIde)
        ElseIf ColName = "BTNSEL" Then
            ' The grid is bound to a DataView, so the bound item is a DataRowView whose fields are
            ' read by name.
            Dim wr As DataRowView = DgCon14.CurrentRow.DataBoundItem
            RetornoCh1406a = New RetornoCh1406a
            RetornoCh1406a.C14IdeCpb = wIde
            RetornoCh1406a.C14Cia = wr("C14Cia")
            RetornoCh1406a.C14Ejr = wr("C14Ejr")
            RetornoCh1406a.C14Pdo = wr("C14Pdo")
            RetornoCh1406a.C14Tip = wr("C14Tip")
            RetornoCh1406a.C14Cpb = wr("C14Cpb")
            RetornoCh1406a.C14Feh = wr("C14Feh")
            Close()
        End If
    End Sub

    Private Sub TxtNumero_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtC14Tip.KeyPress, TxtC14Ejr.KeyPress, TxtC14Pdo.KeyPress
        Dim ch As Char = e.KeyChar
        ' Only digits and Backspace get through; for example, "-" or "a" is swallowed.
        e.Handled = Not ((ch >= "0"c AndAlso ch <= "9"c) Or ch = ChrW(Keys.Back))
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        BuscarCon14CPB()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
