''' <summary>
''' A modal lookup dialog for accounting codes. The caller's ConCH0306a applies a starting account
''' and a T/M/other choice, then blocks in ShowDialog. Each search filters the shared in-memory
''' account data, either by name or by account text, and binds the resulting view to the grid.
''' Clicking the BTNSEL column copies the current row into RetornoCh0306a and closes the dialog. The
''' caller reads that field afterward, and it stays Nothing if the user leaves without choosing.
''' </summary>
Public Class Ch0306a
    Public RetornoCh0306a As RetornoCh0306a = Nothing
    Private AreaRetorno As String
    Private MatrizRetorno() As String
    ''' <summary>
    ''' Holds the first letter of the combo text, which is passed to both kinds of search.
    ''' </summary>
    Private StrToM As String = " "
    Private Titulo As String = " CH0306: Consulta Codigo Contable "
    Private TxtError As String = ""

    ''' <summary>
    ''' Always returns "Ok", so the chosen account has to be read from RetornoCh0306a rather than
    ''' from the return value.
    ''' </summary>
    Public Function ConCH0306a(pCuenta As String, pToM As String, Optional pConex As HsUtil.LanmedexConex = Nothing) As String
        ' A connection passed in is used only when none is set yet.
        If SaguComun.Conex Is Nothing Then SaguComun.Conex = pConex
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV

        Me.LblTit.Text = Me.LblTit.Text + vbNewLine + SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        ' The account passed in narrows the list, when it is what this box takes (digits and dots).
        If pCuenta.Trim.Replace(".", "").All(AddressOf Char.IsDigit) Then TxtCuenta.Text = pCuenta.Trim
        ' Setting the index raises the combo's change handler, which runs the first search before
        ' the dialog is shown whenever the new index differs from the current one.
        If pToM = "T" Then
            ComboToM.SelectedIndex = 0
        ElseIf pToM = "M" Then
            ComboToM.SelectedIndex = 1
        Else
            ComboToM.SelectedIndex = 2
        End If
        Me.ShowDialog()
        Return "Ok"
    End Function
    Private Sub BuscaCon03()
        Me.Cursor = Cursors.WaitCursor
        BuscaCon03_Comun()
        DgCon03.AutoGenerateColumns = False
        DgCon03.DataSource = SaguComun.ConDTMem.wCon03a.Dw03

        LblCanReg.Text = "Registros: " & SaguComun.ConDTMem.wCon03a.Dw03.Rows.Count

        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BuscaCon03_Comun()
        ' The account data is loaded on first use and then reused by later searches.
        If SaguComun.ConDTMem.wCon03a Is Nothing Then
            SaguComun.ConDTMem.CargarCon03()
        End If
        StrToM = ComboToM.Text.Substring(0, 1)
        TxtNombre.Text = TxtNombre.Text.Trim.ToUpper
        ' A non-empty name takes priority, so the account box is only used when the name box is
        ' empty.
        If TxtNombre.Text.Length > 0 Then
            SaguComun.ConDTMem.wCon03a.C03Nom = TxtNombre.Text
            SaguComun.ConDTMem.wCon03a.CrearDataView("N", StrToM)
        Else
            TxtCuenta.Text = TxtCuenta.Text.Trim
            SaguComun.ConDTMem.wCon03a.Buscar_Cta_Lineal(TxtCuenta.Text, StrToM)
        End If
    End Sub

    Private Sub DgCon03_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgCon03.CellClick
        If DgCon03.RowCount <= 0 Then Return
        Dim nc = e.ColumnIndex
        ' This skips column 0 and the header row, which has index -1.
        If nc <= 0 OrElse e.RowIndex < 0 Then Return
        Dim vname As String = DgCon03.Columns(nc).Name.Trim.ToUpper
        If vname <> "BTNSEL" Then Return
        RetornoCh0306a = New RetornoCh0306a()

        RetornoCh0306a.C03CIA = SaguComun.ConDTMem.wCon01c.C01Cia
        RetornoCh0306a.C03Ct1 = DgCon03.CurrentRow.DataBoundItem("C03Ct1")
        RetornoCh0306a.C03Ct2 = DgCon03.CurrentRow.DataBoundItem("C03Ct2")
        RetornoCh0306a.C03Ct3 = DgCon03.CurrentRow.DataBoundItem("C03Ct3")
        RetornoCh0306a.C03Ct4 = DgCon03.CurrentRow.DataBoundItem("C03Ct4")
        RetornoCh0306a.C03Ct5 = DgCon03.CurrentRow.DataBoundItem("C03Ct5")
        RetornoCh0306a.C03Ct6 = DgCon03.CurrentRow.DataBoundItem("C03Ct6")
        RetornoCh0306a.C03Ct7 = DgCon03.CurrentRow.DataBoundItem("C03Ct7")
        RetornoCh0306a.C03Nom = DgCon03.CurrentRow.DataBoundItem("C03Nom").trim
        RetornoCh0306a.C03CtaL = DgCon03.CurrentRow.DataBoundItem("C03Ctal").trim
        RetornoCh0306a.C03CtaE = DgCon03.CurrentRow.DataBoundItem("C03CtaE").trim
        RetornoCh0306a.C03Flg = DgCon03.CurrentRow.DataBoundItem("C03Flg")
        RetornoCh0306a.C03Top = DgCon03.CurrentRow.DataBoundItem("C03Top").trim

        Me.Close()
    End Sub

    Private Sub TxtCuenta_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCuenta.KeyPress
        Dim caracter As Char = e.KeyChar
        ' Only digits, dots and backspace reach the box.
        If (caracter >= "0"c AndAlso caracter <= "9"c) Or caracter = ControlChars.Back Or caracter = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        ' Any key pressed here clears the name, even a rejected one, so the account search is the
        ' one that runs.
        If TxtNombre.Text.Length > 0 Then TxtNombre.Text = ""

    End Sub

    Private Sub TxtNombre_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtNombre.TextChanged
        ' Typing a name clears the account, so the two filters never both hold text.
        If TxtCuenta.Text.Length > 0 Then TxtCuenta.Text = ""
    End Sub

    Private Sub BtnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles BtnBuscar.Click
        BuscaCon03()
    End Sub

    Private Sub BtnSalir_Click(sender As System.Object, e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub ComboToM_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboToM.SelectedIndexChanged
        BuscaCon03()
    End Sub
End Class
