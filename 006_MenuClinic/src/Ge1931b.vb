' Lists appointment rows for the current company up to a chosen end date, with an optional
' customer and a pending-only filter, and shows totals for two amount columns and their
' difference. Every filter change or refresh goes through ValidaTodo. ValidaTodo creates a fresh
' wg19, fills its date and customer fields, then loads the grid and the totals. The first
' validation error stops the remaining steps and is shown in TxtMsg. A customer can be given by
' numeric code or by name; a name that matches several people opens a directory form to pick one.
' Grid button columns store the clicked row's ids in SavIde and SavCus before opening detail or
' rate forms.
Imports LanmedexComun

Public Class Ge1931b
    Dim wg11 As ClGes11
    Dim wg19 As ClGes19App
    Dim PrgTitulo As String = "Create Invoices to Appointments"
    Dim TxtError As String
    Dim HayError As Boolean = False
    Dim SavIde As Integer = 0
    Dim SavCus As Integer = 0
    Dim DateHas As Date
    ''' <summary>
    ''' Shows the form modally; wg19 stays unset until the first ValidaTodo run.
    ''' </summary>
    Public Sub PrgCG1931b()
        ArmaComun()
        Me.ShowDialog()
    End Sub
    ''' <summary>
    ''' Keeps the caller's object, but ValidaTodo later assigns a new instance to the field, and the
    ''' caller's variable is not updated.
    ''' </summary>
    Public Sub PrgCG1931bTodos(ByRef pWg19 As ClGes19App)
        wg19 = pWg19
        ArmaComun()
        Me.Show()
    End Sub
    Private Sub ArmaComun()
        Me.Text = Me.Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre.Trim + ", Level: " + CStr(SegLanmedex.Wp03a.P03aNIV)
        LblTitulo.Text = ClinDTMem.wg01.G01NAM.Trim + vbCrLf + PrgTitulo
    End Sub
    ''' <summary>
    ''' Order matters: wg19 must be recreated before ValidaDate writes its date fields. Each later
    ''' step runs only while HayError is False. MostrarError always runs, so both the error and the
    ''' success colour get shown.
    ''' </summary>
    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        Me.Cursor = Cursors.WaitCursor
        wg19 = New ClGes19App
        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        If HayError = False Then : ValidaDate() : End If
        If HayError = False Then : ValidaCustomer() : End If
        If HayError = False Then : CargarDt19() : End If
        MostrarError()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Clears TxtError after displaying it so the next message starts empty.
    ''' </summary>
    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then : TxtMsg.BackColor = Color.Maroon : Else : TxtMsg.BackColor = Color.Lavender
        End If
        TxtError = ""
    End Sub
    ''' <summary>
    ''' The read depends on the date and customer fields set by ValidaDate and ValidaCustomer.
    ''' Turning off AutoGenerateColumns keeps only the designer's columns, which are bound by
    ''' DataPropertyName.
    ''' </summary>
    Private Sub CargarDt19()
        wg19.G19Cia = ClinDTMem.wg01.G01CIA
        wg19.FiltroFactura = ChkPending.Checked
        wg19.LeePagosPorCust()
        wg19.EliminarEspaciosEnDt(wg19.Dt19App)
        DgG19.AutoGenerateColumns = False
        DgG19.DataSource = wg19.Dt19App
        LblCanReg.Text = "Selected: " + CStr(wg19.Dt19App.Rows.Count)
        SumarMontos()
    End Sub
    ''' <summary>
    ''' The from-date is left empty, so only an upper bound is applied. The bound is sent as text in
    ''' yyyy-MM-dd form.
    ''' </summary>
    Private Sub ValidaDate()
        DateHas = DTPHasta.Value
        wg19.wFehDes = ""
        wg19.wFehHas = String.Format("{0:yyyy-MM-dd}", DateHas)
    End Sub
    ''' <summary>
    ''' A typed code takes precedence over the name. When both boxes are empty, G19Cus stays 0 and
    ''' no customer filter is set. TryParse also fails on overflow: for example, "99999999999" is
    ''' all digits but exceeds Integer, so it still produces the digits error.
    ''' </summary>
    Private Sub ValidaCustomer()
        wg11 = New ClGes11
        wg19.G19Cus = 0
        If TxtCodCus.Text.Length > 0 Then
            Dim nCus As Integer = 0
            If Integer.TryParse(TxtCodCus.Text, nCus) = False Then
                TxtError = "The Customer Code must contain only digits"
                HayError = True
                TxtCodCus.Focus()
                Exit Sub
            End If
            wg19.G19Cus = nCus
        End If
        TxtNamCus.Text = TxtNamCus.Text.Trim.ToUpper
        If wg19.G19Cus = 0 And TxtNamCus.Text.Length < 1 Then
            Exit Sub
        End If
        If HayError = False Then
            ' Name path: the code box is set to "0" and passed ByRef, so after a successful search
            ' it holds the found code.
            If wg19.G19Cus = 0 Then
                TxtCodCus.Text = "0"
                BuscarPorNombre(TxtCodCus.Text, TxtNamCus.Text)
                If HayError Then
                    TxtCodCus.Text = ""
                    TxtNamCus.Focus()
                Else
                    wg19.G19Cus = CInt(TxtCodCus.Text)
                End If
            End If
        End If
        ' Every chosen code, typed or found by name, is checked again with LeeReg. The name box is
        ' cleared first, then refilled with name and surname.
        If HayError = False Then
            TxtNamCus.Text = ""
            wg11.G11Cod = wg19.G19Cus
            wg11.strFiltro = ""
            wg11.LeeReg()
            If wg11.Existe = False Then
                TxtError = "The Customer Code Does Not Exist or Is NOT a Profesional staff"
                HayError = True
                TxtCodCus.Focus()
                Exit Sub
            End If
        End If
        If HayError = False Then : TxtNamCus.Text = wg11.G11Nam.Trim + " " + wg11.G11Ape.Trim : End If

    End Sub
    ''' <summary>
    ''' Double spaces are collapsed, then two spaces are appended so Split always yields at least
    ''' two elements. For example, "ABC" becomes "ABC  ", which gives {"ABC","",""}: the name is ABC
    ''' and the surname is empty.
    ''' </summary>
    Private Sub BuscarPorNombre(ByRef pCod As String, ByRef pNamApe As String)
        wg11 = New ClGes11
        Dim strNombres() As String
        pNamApe = pNamApe.Replace("  ", " ")
        pNamApe = pNamApe + "  "
        strNombres = Split(pNamApe, " ")
        wg11.G11Nam = strNombres(0)
        wg11.G11Ape = strNombres(1)
        wg11.LeeXnombre()
        If wg11.Existe = False Then
            TxtError = "I did not find anyone with that name"
            HayError = True
            Exit Sub
        End If
        ' Several matches open the directory. If the user picks nothing, pCod comes back empty and
        ' that is reported as an error.
        If wg11.Dt11.Rows.Count > 1 Then
            DirectorioProfesional(pCod, pNamApe)
            If pCod.Length < 1 Then
                TxtError = "The User did Not select any code"
                HayError = True
                Exit Sub
            End If
            Exit Sub
        End If
        ' With a single match, its code and full name are returned to the caller.
        pCod = CStr(wg11.G11Cod)
        pNamApe = wg11.G11Nam.Trim + " " + wg11.G11Ape.Trim
    End Sub
    Private Sub VerDetalle()
        Dim fBrw1905a As New Ge1905a
        fBrw1905a.PrgGe1905a(SavIde)
    End Sub
    ''' <summary>
    ''' pCod is cleared first so the caller sees an empty code when nothing is picked. nCod stays 0
    ''' unless the directory returns a person.
    ''' </summary>
    Private Sub DirectorioProfesional(ByRef pCod As String, ByRef pNam As String)
        Dim nCod As Integer = 0
        Dim strNombres() As String
        pCod = ""
        pNam = pNam + "  "
        strNombres = Split(pNam, " ")
        Dim vNam As String = strNombres(0)
        Dim vApe As String = strNombres(1)
        VerDirectorio(0, nCod, vNam, vApe)
        If nCod > 0 Then
            pCod = CStr(nCod)
            pNam = vNam + " " + vApe
        End If
    End Sub
    ''' <summary>
    ''' This form is hidden while the directory form is shown. A Nothing result leaves all ByRef
    ''' values unchanged.
    ''' </summary>
    Private Sub VerDirectorio(ByVal pQue As Integer, ByRef pCod As Integer, ByRef pNam As String, ByRef pApe As String)
        Me.Visible = False
        Dim fGe1106a As New Ge1106a
        fGe1106a.PrgGe1106a(pQue, pNam, pApe)
        Me.Visible = True
        If fGe1106a.RetornoGe1106a Is Nothing Then
            Exit Sub
        End If
        pCod = fGe1106a.RetornoGe1106a.G10Cod
        pNam = fGe1106a.RetornoGe1106a.G11Nam
        pApe = fGe1106a.RetornoGe1106a.G11Ape
    End Sub
    Private Sub ValidaRate21()
        Dim fGe2101a As New Ge2101a
        fGe2101a.PrgGe2101aUno(SavIde, SavCus, " ")
    End Sub
    ''' <summary>
    ''' Compute returns DBNull when no value can be summed, so those totals stay 0. Any exception is
    ''' swallowed, leaving zeros. Example: sums of 150.00 and 100.00 display a difference of 50.00.
    ''' </summary>
    Private Sub SumarMontos()
        Dim vG21Mon As Decimal = 0
        Dim vG22Mon As Decimal = 0
        Dim vG22Dif As Decimal = 0
        Try
            If wg19.Dt19App.Rows.Count > 0 Then
                Dim oG21Mon As Object = wg19.Dt19App.Compute("sum(G21Mon)", Nothing)
                If Not IsDBNull(oG21Mon) Then : vG21Mon = CDec(oG21Mon) : End If
                Dim oG22Mon As Object = wg19.Dt19App.Compute("sum(G22Mon)", Nothing)
                If Not IsDBNull(oG22Mon) Then : vG22Mon = CDec(oG22Mon) : End If
            End If
        Catch ex As Exception
        End Try
        vG22Dif = vG21Mon - vG22Mon
        TxtG21Mon.Text = Format(vG21Mon, "N2")
        TxtG22Mon.Text = Format(vG22Mon, "N2")
        TxtG22Dif.Text = Format(vG22Dif, "N2")
    End Sub
    ''' <summary>
    ''' Only digits and Backspace reach the box. Typing here clears the name, so only one search
    ''' criterion is active at a time.
    ''' </summary>
    Private Sub TxtCodCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodCus.KeyPress
        Dim KeyAscii As Short = AscW(e.KeyChar)
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or KeyAscii = Keys.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
        If TxtNamCus.Text <> "" Then : TxtNamCus.Text = "" : End If
    End Sub
    ''' <summary>
    ''' Typing a name clears the code, so ValidaCustomer will take the name path.
    ''' </summary>
    Private Sub TxtNamCus_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNamCus.KeyPress
        If TxtCodCus.Text <> "" Then : TxtCodCus.Text = "" : End If
    End Sub
    Private Sub ComboCualApp_SelectedIndexChanged(sender As Object, e As EventArgs)
        ValidaTodo()
    End Sub
    ''' <summary>
    ''' Header clicks have RowIndex -1 and are ignored. Button columns are recognised by their
    ''' DataPropertyName.
    ''' </summary>
    Private Sub DgG19_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgG19.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If DgG19.RowCount > 0 Then
            If DgG19.CurrentRow.Index >= 0 Then
                If DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    SavIde = CInt(DgG19.CurrentRow.Cells("G19Ide").Value)
                    VerDetalle()
                ElseIf DgG19.Columns(DgG19.CurrentCell.ColumnIndex).DataPropertyName = "BtnPvp" Then
                    SavIde = CInt(DgG19.CurrentRow.Cells("G19Ide").Value)
                    SavCus = CInt(DgG19.CurrentRow.Cells("G19Cus").Value)
                    ValidaRate21()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' The TextBox Text properties are passed ByRef, so VB writes the picked code and name back
    ''' into the boxes. The grid reloads only if a code came back.
    ''' </summary>
    Private Sub BtnCusAtt_Click(sender As Object, e As EventArgs) Handles BtnCusAtt.Click
        DirectorioProfesional(TxtCodCus.Text, TxtNamCus.Text)
        If TxtCodCus.Text.Length > 0 Then : ValidaTodo() : End If
    End Sub
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Me.Cursor = Cursors.WaitCursor
        Dim strHoja As String
        strHoja = Me.Name + "-Appointments"
        Dim fExcel As New HsUtil.DgToExcel
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DgG19, strHoja)
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
    Private Sub ChkPending_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPending.CheckedChanged
        ValidaTodo()
    End Sub
    Private Sub DTPHasta_ValueChanged(sender As Object, e As EventArgs) Handles DTPHasta.ValueChanged
        ValidaTodo()
    End Sub

    ''' <summary>
    ''' SavCus is reset to 0 and takes the current customer code only after a customer lookup has
    ''' created wg11.
    ''' </summary>
    Private Sub BtnTeam_Click(sender As Object, e As EventArgs) Handles BtnTeam.Click
        SavCus = 0
        If wg11 IsNot Nothing Then : SavCus = wg19.G19Cus : End If
        Dim fGe1002a As New Ge1002a
        fGe1002a.PrgGe1002a(SavCus)
    End Sub
End Class
