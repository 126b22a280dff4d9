' A Windows Forms dialog that lists inventory transfer records, filtered by requesting agency,
' sending agency, cut-off date, division number, manufacturer text and a view option. Prg_In4646a
' fills the two agency combos and the defaults, clears the TodaviaNO guard, and sets the view
' combo, whose change handler can then run the first search before the form opens modally. Each
' filter change, and the search button, builds a fresh clInv46p in Valida_Todo. Its validators run
' in order and stop at the first one that sets HayError, and only then is the result table bound
' to the grid. Grid buttons open forms for a product or for a transfer document.
Imports SaguFact

Public Class In4646a
    Dim ww45p As clInv45p = Nothing
    Dim ww46p As clInv46p = Nothing
    Dim TxtError As String = ""
    Dim HayError As Boolean = False
    ''' <summary>
    ''' Stays True while Prg_In4646a fills the agency combos, so the SelectedIndexChanged events
    ''' raised by UbicaInv02 do not search with half-set filters.
    ''' </summary>
    Dim TodaviaNO As Boolean = True

    Dim wQueVer As Integer = 0

    Dim wDate As Date
    Dim wText As String

    Public Sub Prg_In4646a()
        Text = Name + ",  Operador: " + SegSagu.Wp03a.P03aNombre.Trim +
             ", Nivel: " + CStr(SegSagu.Wp03a.P03aNIV)

        ' The picker is capped at the system date held in I00Hoy, so no later cut-off date can be
        ' chosen.
        wDate = CDate(FacDTMem.ww00a.I00Hoy)
        DateHasta.MaxDate = wDate
        DateHasta.Value = wDate
        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()
        ' The requesting combo starts on the current agency of ww02a; passing 0 leaves the sending
        ' combo on "00-Todas".
        UbicaInv02(ComboAgeSol, FacDTMem.ww02a.I02Age)
        UbicaInv02(ComboAgeEnv, 0)
        TxtI46Tip.Text = CStr(FacDTMem.wwD01.D01Nro)
        TodaviaNO = False

        ComboQueVer.SelectedIndex = 0
        Me.ShowDialog()
    End Sub

    Private Sub Valida_Todo()
        HayError = False
        ww46p = New clInv46p
        ww46p.I46Cia = FacDTMem.ww01a.I01Cia
        ww46p.wQueVer = wQueVer

        If HayError = False Then Valida_Agen()
        If HayError = False Then Valida_Fecha()
        If HayError = False Then Valida_Tipo()
        If HayError = False Then Valida_Fabr()

        If HayError = False Then Ubicar_Productos()
    End Sub

    Private Sub Valida_Agen()
        ' The agency code is the first two characters of the item text, so every item must start
        ' with a two-digit code; for example "00-Todas" gives 0.
        ww46p.I46Ag3 = CInt(ComboAgeSol.SelectedItem.substring(0, 2))
        ww46p.I46Age = CInt(ComboAgeEnv.SelectedItem.substring(0, 2))

        ' Zero means all agencies, so two "Todas" choices pass; only the same nonzero agency on
        ' both sides is rejected.
        If (ww46p.I46Age > 0 And ww46p.I46Age = ww46p.I46Ag3) Then
            TxtError = "Agencias de Origen y Destino NO pueden ser iguales"
            MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
            HayError = True
            Exit Sub
        End If

        ' Operators above level 2 who have a branch must use it as origin or destination; with
        ' branch 3, origin 3 and destination 0 pass, while origin 5 and destination 7 are
        ' rejected.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            If SegSagu.Wp03a.Wp05f.P05fSuc > 0 Then
                If ww46p.I46Ag3 = SegSagu.Wp03a.Wp05f.P05fSuc Or ww46p.I46Age = SegSagu.Wp03a.Wp05f.P05fSuc Then
                Else
                    TxtError = "Agencia de Origen o de  Destino debe ser: " + CStr(SegSagu.Wp03a.Wp05f.P05fSuc)
                    MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    HayError = True
                    Exit Sub
                End If
            Else
                'Por Ahora no se usa
            End If
        Else
        End If

    End Sub

    Private Sub Valida_Fecha()
        ww46p.I46Feh = Format(DateHasta.Value, "yyyy-MM-dd")
    End Sub

    Private Sub Valida_Tipo()
        ' For these levels any typed division is overwritten with the default D01Nro.
        If SegSagu.Wp03a.P03aNIV > 2 Then
            TxtI46Tip.Text = CStr(FacDTMem.wwD01.D01Nro)
        End If

        ' An empty box leaves the filter at 0. TryParse can still fail despite the key filter, for
        ' example on pasted text or a number too large for Integer.
        ww46p.I46Tip = 0
        If TxtI46Tip.Text.Length > 0 Then
            Dim wTip As Integer
            If Not Integer.TryParse(TxtI46Tip.Text, wTip) Then
                TxtError = "Division NO valida"
                MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.OK, MessageBoxIcon.Error)
                HayError = True
                Exit Sub
            End If
            ww46p.I46Tip = wTip
        Else
            TxtI46Tip.Text = ""
        End If

    End Sub

    Private Sub Valida_Fabr()
        ' Trimmed and upper-cased; it is an empty string when nothing is typed.
        ww46p.I46Fab = TxtI46Fab.Text.Trim.ToUpper
    End Sub

    ''' <summary>
    ''' Index 0 is always "00-Todas", and row n of DtCB lands at index n. If pAge matches the third
    ''' row, Ub becomes 3; if nothing matches, the combo stays on index 0.
    ''' </summary>
    Private Sub UbicaInv02(ByRef pCombo As ComboBox, pAge As Integer)
        Dim Ub As Integer = 0
        Dim Ag As Integer = 0

        If FacDTMem.ww02a Is Nothing Then FacDTMem.CargarInv02()
        pCombo.Items.Clear()
        pCombo.Text = ""

        pCombo.Items.Add("00-Todas")
        For Each pRowQ In FacDTMem.ww02a.DtCB.Rows
            pCombo.Items.Add(pRowQ("I02Ini"))
            Ag += 1
            If pAge = pRowQ("I02Age") Then
                Ub = Ag
            End If
        Next

        pCombo.SelectedIndex = Ub
    End Sub

    Private Sub Ubicar_Productos()
        Cursor = Cursors.WaitCursor
        ww46p.Lee_46y45()

        DgInv46.AutoGenerateColumns = False
        ' With column generation off, only the columns defined on the grid are shown, filled
        ' through their bound property names.
        DgInv46.DataSource = ww46p.Dt46p

        LblCanReg.Text = "Registros: " + CStr(ww46p.Dt46p.Rows.Count)
        Cursor = Cursors.Default
    End Sub

    Private Sub Ver_Inv22(pTip As Integer, pCod As Integer, pPrv As Integer)
        Dim wIN2206c As New IN2206c
        wIN2206c.FactIN2206c(pTip, pCod, pPrv)
    End Sub

    Private Sub Ver_Detalle(pCia As Integer, pAge As Integer, pDoc As Integer)
        ww45p = New clInv45p
        ww45p.I45Cia = pCia
        ww45p.I45Ag3 = pAge
        ww45p.I45Doc = pDoc
        Dim wIn4605a As New In4605a
        wIn4605a.In4605a_Doc(ww45p)
    End Sub

    Private Sub Solo_Numeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtI46Tip.KeyPress
        Dim ch As Char = e.KeyChar
        ' Only digits and backspace reach the box; every other key is swallowed.
        If (ch >= "0"c AndAlso ch <= "9"c) Or ch = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub ComboAgeSol_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboAgeSol.SelectedIndexChanged
        If TodaviaNO Then Exit Sub
        Valida_Todo()
    End Sub

    Private Sub ComboAgeEnv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboAgeEnv.SelectedIndexChanged
        If TodaviaNO Then Exit Sub
        Valida_Todo()
    End Sub
    Private Sub ComboQueVer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQueVer.SelectedIndexChanged
        ' The view code is the first character of the item text. This handler ignores TodaviaNO,
        ' so it also runs when Prg_In4646a sets the index.
        wQueVer = CInt(ComboQueVer.SelectedItem.substring(0, 1))
        Valida_Todo()
    End Sub

    Private Sub DgInv46_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgInv46.CellClick
        ' Header clicks (row index -1) and clicks on an empty grid are ignored. Button columns are
        ' matched by their trimmed, upper-cased names.
        If DgInv46.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        Dim ndx As Integer = e.ColumnIndex
        If ndx < 0 Then Exit Sub
        Dim Col As String = DgInv46.Columns(ndx).Name.Trim.ToUpper
        If Col = "BTNEXI" Then
            Ver_Inv22(CInt(DgInv46.CurrentRow.Cells("I46Tip").Value),
                      CInt(DgInv46.CurrentRow.Cells("I46Cod").Value),
                      CInt(DgInv46.CurrentRow.Cells("I46Prv").Value)
                     )
        End If

        If Col = "BTNVER" Then
            Ver_Detalle(CInt(DgInv46.CurrentRow.Cells("I45Cia").Value),
                        CInt(DgInv46.CurrentRow.Cells("I45Ag3").Value),
                        CInt(DgInv46.CurrentRow.Cells("I45Doc").Value)
                        )
        Else
        End If

    End Sub

    Private Sub DgInv46_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DgInv46.CellFormatting
        Dim NombreCol As String = DgInv46.Columns(e.ColumnIndex).Name.Trim.ToUpper

        ' Values here are compared as strings, not numbers: a DBNull is first made "0", and then
        ' "0" or an empty value shows as blank while "5" is shown.
        If NombreCol = "I45AUT2" Then
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If

            Dim Entero As String
            Entero = CStr(e.Value)
            If Entero <= "0" Then
                e.Value = " "
            End If
        End If

        If NombreCol = "I45AUT1" Then
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If

            Dim Entero As String
            Entero = CStr(e.Value)
            If Not (Entero > "0") Then
                e.Value = " "
                e.CellStyle.BackColor = Color.Gray  'NoHayDatos
            End If
        End If

        If NombreCol = "I46CANF" Then
            If IsDBNull(e.Value) Then
                e.Value = "0"
            End If

            Dim Entero As String
            Entero = CStr(e.Value)
            If Entero <= "0" Then
                e.Value = " "
            End If
        End If

        If NombreCol = "I45DAT1" Then
            If IsDBNull(e.Value) Then
                e.Value = " "
            End If
            Dim Fecha As String
            Fecha = CStr(e.Value)
            ' The yyyy-MM-dd text sorts in date order, so a string comparison is enough; a DBNull,
            ' already turned into " ", sorts lower and stays blank.
            If Not (Fecha > "1990-01-01") Then
                e.Value = " "
            End If
        End If

    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub

End Class
