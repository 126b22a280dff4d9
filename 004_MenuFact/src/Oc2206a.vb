''' <summary>
''' A modal form lists products with stock shortfalls by joining Orc22, Orc21 and Inv21Fab, filtered
''' by company, type, line, sub-line and a fab-code pattern, and lets the operator change the
''' quantity to order for a chosen row. ConsultaOrc22 loads the filter fields from its arguments and
''' the current company, runs ValidarTodo once when company and type are nonzero, then blocks in
''' ShowDialog and returns "Ok". ValidarTodo chains line validation, sub-line validation and
''' UbicaFalla, stopping at the first failure recorded in the shared HayError field. UbicaFalla
''' depends on ArmaFiltro filling the shared StrTabla, StrCampos, StrFiltro and StrOrden fields just
''' before the query. Clicking a grid row copies its keys and quantities into edit boxes, which
''' BtnModCan writes back through Modificar22.
''' </summary>
Public Class Oc2206a
    Private PrgTitulo As String
    Dim DtIc22 As DataTable, DtWork As DataTable, Fila As DataRow, SavCia As Integer, SavTip As Integer,
        SavPrd As Integer, SavSor As String, StrSit As String = "A", SavLin As Integer, SavSub As Integer,
        CanReg As Integer, In49 As Boolean = False, HayError As Boolean = False, SinData As Boolean = True,
        TxtError As String
    Dim AreaRetorno As String, MatrizRetorno() As String
    Dim StrTabla As String, StrCampos As String, StrFiltro As String, StrOrden As String

    Public Function ConsultaOrc22(CodTip As Integer, NamTip As String,
                        CodLin As Integer, NamLin As String,
                        CodSub As Integer, NamSub As String) As String
        PrgTitulo = Me.Name & ": Consulta Productos con FALLAS de Existencia"

        Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SaguFact.SegSagu.Wp03a.P03aNIV
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        SavTip = CodTip
        SavLin = CodLin
        SavSub = CodSub
        TxtO22Cia.Text = SavCia
        LblCiaNam.Text = SaguFact.FacDTMem.ww01a.I01Nom.Trim
        TxtO22Tip.Text = SavTip
        ' The type is clamped to the five combo entries: zero or negative selects index 0, and any
        ' value above 4 selects index 4, so a type of 7 shows the last entry.
        Select Case SavTip
            Case Is <= 1 : ComboTipoPrd.SelectedIndex = 0
            Case 2 : ComboTipoPrd.SelectedIndex = 1
            Case 3 : ComboTipoPrd.SelectedIndex = 2
            Case 4 : ComboTipoPrd.SelectedIndex = 3
            Case Is > 4 : ComboTipoPrd.SelectedIndex = 4
        End Select
        ' The type actually used is the two-character prefix of the chosen combo item, not the
        ' argument, and the next line converts it to Integer, so every item must start with a
        ' number.
        TxtO22Tip.Text = ComboTipoPrd.SelectedItem.substring(0, 2)
        SavTip = TxtO22Tip.Text
        TxtO22Lin.Text = SavLin
        LblO21Lin.Text = NamLin
        TxtO22Sub.Text = SavSub
        LblO21Sub.Text = NamSub
        ' Without both values the form opens with an empty grid until the user presses Buscar.
        If SavCia <> 0 And SavTip <> 0 Then
            ValidarTodo()
        End If
        ' Control stays here until BtnSalir or a grid double click closes the form; the caller
        ' always gets "Ok", whatever was changed.
        ShowDialog()
        AreaRetorno = "Ok"
        Return AreaRetorno
    End Function
    Private Sub ValidarTodo()
        HayError = False
        TxtO22Tip.Text = ComboTipoPrd.SelectedItem.substring(0, 2)
        If HayError = False Then ValidarLinea()
        If HayError = False Then ValidarSubLinea()
        If HayError = False Then UbicaFalla()
    End Sub

    Private Sub ValidarLinea()
        ' Empty or non-numeric text becomes "0", which means no line filter.
        If TxtO22Lin.Text = "" Then TxtO22Lin.Text = "0"
        In49 = IsNumeric(TxtO22Lin.Text)
        If In49 = False Then TxtO22Lin.Text = "0"
        SavLin = TxtO22Lin.Text
        If SavLin = 0 Then
            LblO21Lin.Text = "Todas las Lineas"
        Else
            StrTabla = "INV11LIN"
            StrCampos = "I11NAM"
            StrFiltro = "I11LIN = " & SavLin
            StrOrden = ""
            DtWork = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
            ' A missing line leaves HayError True, so ValidarTodo skips the sub-line check and the
            ' query for this search.
            If DtWork.Rows.Count <= 0 Then
                TxtError = "No existe la Linea Seleccionada. Use Doble Click para Verificar" : HayError = True
            Else
                Fila = DtWork.Rows(0)
                LblO21Lin.Text = Fila.Item("I11NAM")
            End If
        End If
        ' Resetting to 0 means the next Buscar searches all lines unless the user types or picks
        ' another one.
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtO22Lin.Text = "0"
            LblO21Lin.Text = "Todas las Lineas"
            TxtO22Lin.Focus()
        End If
    End Sub
    Private Sub ValidarSubLinea()
        If TxtO22Sub.Text = "" Then TxtO22Sub.Text = "0"
        In49 = IsNumeric(TxtO22Sub.Text)
        If In49 = False Then TxtO22Sub.Text = "0"
        SavSub = TxtO22Sub.Text
        If SavSub = 0 Then
            LblO21Sub.Text = "Todas las Sub-Lineas"
        Else
            StrTabla = "INV12Sli"
            StrCampos = "I12NAM"
            StrFiltro = "I12LIN = " & SavLin & " and I12Sub =" & SavSub
            StrOrden = ""
            DtWork = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
            If DtWork.Rows.Count <= 0 Then
                TxtError = "No existe la Sub-Linea Seleccionada. Use Doble Click para Verificar" : HayError = True
            Else
                Fila = DtWork.Rows(0)
                LblO21Sub.Text = Fila.Item("I12NAM")
            End If
        End If
        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtO22Sub.Text = "0"
            LblO21Sub.Text = "Todas las Sub-Lineas"
            TxtO22Sub.Focus()
        End If
    End Sub
    Private Sub UbicaFalla()
        Me.Cursor = Cursors.WaitCursor
        ArmaFiltro()
        DtIc22 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        CanReg = DtIc22.Rows.Count
        TxtCanReg.Text = CanReg
        ' The grid is rebound even when empty, so a search with no results clears rows left from
        ' the previous one.
        If CanReg > 0 Then
            SinData = False
        Else
            SinData = True : TxtError = "No hay DATOS para mostrar."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        DG22.DataSource = DtIc22
        Me.Cursor = Cursors.Default
        ' Clearing the selected key boxes keeps BtnModCan from updating a row picked before this
        ' search.
        TxtO22Cod.Text = ""
        TxtO22Prv.Text = ""
        TxtO22CanPed.Text = ""
    End Sub

    Private Sub ArmaFiltro()
        Dim CanCar As Integer = 0, Q10Pal As String = "", Q10Fab As String = ""
        StrTabla = "Orc21, Orc22, Inv21Fab"
        ' The column order is relied on by DG22_Click: index 3 is O22CanPed, 4 is O22PrvPed, 7 is
        ' O22COD and 8 is O22Prv.
        StrCampos = "O22Fab, I21Nam, O22CanSug, O22CanPed, O22PrvPed, " &
            "(O21ExiHoy+O21ExiPed) as O21Exist, O21PrmVta, "
        StrCampos += "O22COD, O22Prv, O22Mod, O22User"
        StrFiltro = ""
        StrOrden = "Order By O22Fab"
        StrFiltro = ""
        StrFiltro = "O22CIA = " & SavCia
        ' The type is read again from the text box, while the line and sub-line come from the
        ' values ValidarLinea and ValidarSubLinea stored.
        SavTip = TxtO22Tip.Text
        If SavTip <> 0 Then StrFiltro += " and O22Tip = " & SavTip

        ' Single quotes are doubled so they stay inside the SQL literal; the text is upper-cased
        ' before it is matched.
        Q10Fab = TxtO22Fab.Text.Trim.ToUpper.Replace("'", "''")
        If Q10Fab <> "" Then
            CanCar = Q10Fab.Length
            ' A single character is always matched as a "contains" pattern; longer input chooses
            ' its pattern from a star at the start or end.
            If CanCar <= 1 Then
                StrFiltro += " and trim(O22Fab) Like '%" & Q10Fab & "%'"
            Else
                ' A leading star takes priority: "*ABC" gives Like '%ABC' (ends with), "ABC*"
                ' gives Like 'ABC%' (starts with), and "ABC" gives Like '%ABC%'.
                If Q10Fab.Substring(0, 1) = "*" Then
                    Q10Fab = Q10Fab.Remove(0, 1)
                    StrFiltro += " and trim(O22Fab) Like '%" & Q10Fab & "'"
                ElseIf Q10Fab.Substring(CanCar - 1, 1) = "*" Then
                    Q10Fab = Q10Fab.Remove(CanCar - 1, 1)
                    StrFiltro += " and trim(O22Fab) Like '" & Q10Fab & "%'"
                Else
                    StrFiltro += " and trim(O22Fab) Like '%" & Q10Fab & "%'"
                End If
            End If
        End If
        If SavLin <> 0 Then StrFiltro += " and O22Lin = " & SavLin
        If SavSub <> 0 Then StrFiltro += " and O22Sub = " & SavSub
        ' The three tables are listed with commas, so these equalities are what pair each Orc22
        ' row with its Orc21 stock row and its Inv21Fab product row.
        StrFiltro += " and O21Cia=O22Cia and O21Tip=O22Tip and O21Cod=O22Cod and O21Prv=O22Prv"
        StrFiltro += " and I21Cia=O22Cia and I21Tip=O22Tip and I21Cod=O22Cod and I21Prv=O22Prv" &
            " and I21sor=0"
    End Sub

    Private Sub TxtO22Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtO22Lin.DoubleClick
        Dim FrmPrd As New IN1106a, Linea As Integer = 0
        FrmPrd.PrgIn1106a(Linea)
        If Not FrmPrd.RetornoIN1106a Is Nothing Then
            TxtO22Lin.Text = FrmPrd.RetornoIN1106a.I11Lin
            LblO21Lin.Text = FrmPrd.RetornoIN1106a.I11Nam
        End If
    End Sub

    Private Sub TxtO22Sub_DoubleClick(sender As Object, e As EventArgs) Handles TxtO22Sub.DoubleClick
        Dim FrmPrd As New IN1106a
        ' The current line text is passed to the picker; the sub-line label is not set here and
        ' gets its name on the next ValidarSubLinea.
        FrmPrd.PrgIn1106a(TxtO22Lin.Text)
        If Not FrmPrd.RetornoIN1106a Is Nothing Then
            TxtO22Lin.Text = FrmPrd.RetornoIN1106a.I11Lin
            TxtO22Sub.Text = FrmPrd.RetornoIN1106a.I12Sub
            LblO21Lin.Text = FrmPrd.RetornoIN1106a.I11Nam
        End If
    End Sub

    Private Sub DG22_Click(sender As Object, e As EventArgs) Handles DG22.Click
        ' The cell indexes below follow the field order built in ArmaFiltro.
        If CanReg > 0 Then
            If Not DG22.CurrentRow.Index < 0 Then
                TxtO22Cod.Text = DG22.CurrentRow.Cells(7).Value.ToString
                TxtO22Prv.Text = DG22.CurrentRow.Cells(8).Value.ToString
                TxtO22CanPed.Text = DG22.CurrentRow.Cells(3).Value.ToString
                TxtO22PrvPed.Text = DG22.CurrentRow.Cells(4).Value.ToString
            End If
        End If
    End Sub

    Private Sub Dg22_DoubleClick(sender As Object, e As EventArgs) Handles DG22.DoubleClick
        ' Closing the form ends the ShowDialog call in ConsultaOrc22.
        Me.Close()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub MenuOc2211j_Click(sender As Object, e As EventArgs) Handles MenuOc2211j.Click
        Dim OpcPant As String, LinCli As String, LinTip As String, LinLin As String,
            ArcRes As String, ArcDes As String, FecArc As String
        Dim PrgRpg As New HsUtil.ExeIBM

        OpcPant = "OC2211J"
        LinCli = SavCia
        LinTip = TxtO22Tip.Text
        LinLin = TxtO22Lin.Text
        ArcRes = "HINVLBO   "
        ArcDes = "HINVLBD   "
        FecArc = "HUTILBO   "

        Do While LinCli.Length < 2
            LinCli = "0" & LinCli
        Loop
        Do While LinTip.Length < 2
            LinTip = "0" & LinTip
        Loop
        Do While LinLin.Length < 3
            LinLin = "0" & LinLin
        Loop

        AreaRetorno = PrgRpg.EjecutarIseries(OpcPant, LinCli, LinTip, LinLin,
            "", "", "", "", "", "", "", ArcRes, ArcDes, FecArc, "", "")
    End Sub

    Private Sub BtnModCan_Click(sender As Object, e As EventArgs) Handles BtnModCan.Click
        ' A row must have been clicked first, since code and supplier come only from DG22_Click.
        If TxtO22Cod.Text = "" Or TxtO22Prv.Text = "" Then
            TxtError = "Haga Click sobre el Producto que quiere MODICAR, luego coloque la CANTIDAD a COMPRAR y despues haga click de nuevo sobre el Boton de Modificar"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            If TxtO22CanPed.Text = "" Then
                TxtError = "Debe colocar la Cantidad a Comprar"
                MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' An empty O22PrvPed is stored as 0.
                If TxtO22PrvPed.Text = "" Then TxtO22PrvPed.Text = "0"
                Modificar22()
            End If
        End If
    End Sub

    Private Sub Modificar22()
        StrTabla = "Orc22"
        ' Val then CLng turns the digit-only text into a whole number; "12" becomes 12.
        StrCampos = "O22CanPed = " & CLng(Val(TxtO22CanPed.Text)) & ", O22PrvPed = " & CLng(Val(TxtO22PrvPed.Text))
        ' The cost totals are computed in the same statement from O22CanPed and the unit cost
        ' columns.
        StrCampos += ", O22CosBt = (O22CanPed * O22CosB)"
        StrCampos += ", O22CosDt = (O22CanPed * O22CosD)"
        ' The row key is company, the type from the last search, product code and supplier; the
        ' grid is not requeried, so it shows the old quantity until the next Buscar.
        StrFiltro = "O22CIA = " & SavCia & " and O22TIP = " & SavTip &
            " and O22Cod = " & TxtO22Cod.Text & " and O22Prv = " & TxtO22Prv.Text
        ' UpdaDatos returning True is treated as failure.
        HayError = SaguFact.Conex.UpdaDatos(StrTabla, StrCampos, StrFiltro)
        If HayError = False Then
            TxtO22Cod.Text = ""
            TxtO22Prv.Text = ""
            TxtO22CanPed.Text = ""
        Else
            TxtError = " No se pudo Modificar su Registro"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub TxtO22CanPed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO22CanPed.KeyPress
        Dim CodAsc As Char = e.KeyChar
        ' Only digits and backspace get through, so a typed quantity has no sign or decimal point.
        If (CodAsc >= "0"c AndAlso CodAsc <= "9"c) Or CodAsc = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TxtO22PrvPed_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO22PrvPed.KeyPress
        Dim CodAsc As Char = e.KeyChar
        ' Same digit-only rule as the quantity box.
        If (CodAsc >= "0"c AndAlso CodAsc <= "9"c) Or CodAsc = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
End Class
