''' <summary>
''' Shows purchase-suggestion rows from ORC21 joined with INV21FAB for the current company, a
''' product type, an optional line and sub-line, and a criterion picked in ComboFiltro.
''' ConsultaOrc21 loads the Sav* fields and labels, then ValidarTodo runs ValidarLinea,
''' ValidarSubLinea and UbicaMinMax in that order. UbicaMinMax has ArmaFiltro build the table,
''' field, filter and order strings, reads them through SaguFact.Conex.LeerDatos into DtIc21 and
''' binds the result to DG21. Cell clicks open other forms for the row's type, code and provider. A
''' double-click returns the row in RetornoOc2106a, and BtnComprar hands all of DtIc21 to clOrc22.
''' </summary>
Public Class Oc2106a
    ''' <summary>
    ''' Stays Nothing unless a grid row is double-clicked, so the caller can test it after
    ''' ShowDialog returns.
    ''' </summary>
    Public RetornoOc2106a As RetornoOc2106a = Nothing
    Private PrgTitulo As String
    Dim DtIc21 As DataTable
    Dim DtWork As DataTable
    Dim Fila As DataRow
    Dim SavCia As Integer = 0
    Dim SavTip As Integer = 0
    Dim SavCod As Integer
    Dim SavPrv As Integer
    Dim SavFab As String
    Dim SavSor As String
    Dim StrSit As String = "A"
    Dim SavLin As Integer
    Dim SavSub As Integer
    Dim In49 As Boolean = False
    Dim HayError As Boolean = False
    Dim SinData As Boolean = True
    Dim TxtError As String
    Dim StrTabla As String
    Dim StrCampos As String
    Dim StrFiltro As String
    Dim StrOrden As String
    ''' <summary>
    ''' The trailing spaces let these names be concatenated directly into the table list.
    ''' ConsultaOrc21 may add a library prefix to each of them.
    ''' </summary>
    Dim tORC11 As String = "ORC11 "
    Dim tORC21 As String = "ORC21 "
    Dim tORC22 As String = "ORC22 "
    Dim tORC42 As String = "ORC42MOV "
    Dim tInv21 As String = "INV21FAB "
    Dim tInv22 As String = "INV22EXI "
    Dim tInv28 As String = "INV28EXM "

    ''' <summary>
    ''' Entry point. It fills the header, code boxes and name labels from the arguments and runs the
    ''' first query only when both company and type are nonzero. ShowDialog then blocks the caller
    ''' until the form closes.
    ''' </summary>
    Public Sub ConsultaOrc21(CodTip As Integer, NamTip As String, CodLin As Integer, NamLin As String, CodSub As Integer, NamSub As String)
        PrgTitulo = Me.Name & ": Consulta Productos para la Venta "
        Me.Text = Me.Name & ", Operador: " & SaguFact.SegSagu.Wp03a.P03aNombre.Trim &
                  ", Nivel:" & CStr(SaguFact.SegSagu.Wp03a.P03aNIV)
        ' When parCualMotor equals 3, each table name gets P01LInvD and a dot in front, so "ORC21
        ' " becomes P01LInvD & ".ORC21 ".
        If SaguFact.Conex.parCualMotor = 3 Then
            tORC11 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tORC11
            tORC21 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tORC21
            tORC22 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tORC22
            tORC42 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tORC42
            tInv21 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv21
            tInv22 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv22
            tInv28 = SaguFact.SegSagu.Wp01a.P01LInvD & "." & tInv28
        End If
        SavCia = SaguFact.FacDTMem.ww01a.I01Cia
        SavTip = CodTip
        SavLin = CodLin
        SavSub = CodSub
        LblTit.Text += vbCrLf & SaguFact.FacDTMem.ww01a.I01Nom.Trim
        TxtO21Tip.Text = SavTip
        LblO21Tip.Text = NamTip
        TxtO21Lin.Text = SavLin
        LblO21Lin.Text = NamLin
        TxtO21Sub.Text = SavSub
        LblO21Sub.Text = NamSub
        ' ArmaFiltro reads the first character of the selected item, so the second entry's
        ' criterion applies to the first search.
        ComboFiltro.SelectedIndex = 1
        If SavCia <> 0 And SavTip <> 0 Then
            ValidarTodo()
        End If
        ShowDialog()
    End Sub
    ''' <summary>
    ''' Line comes before sub-line because the sub-line lookup uses SavLin. UbicaMinMax runs last
    ''' because ArmaFiltro builds its filter from SavLin and SavSub.
    ''' </summary>
    Private Sub ValidarTodo()
        HayError = False
        If Not HayError Then ValidarLinea()
        If Not HayError Then ValidarSubLinea()
        If Not HayError Then UbicaMinMax()
    End Sub
    ''' <summary>
    ''' Loads the ww11a cache on first use. Empty or non-numeric text yields 0, which means all
    ''' lines and adds no line condition to the filter.
    ''' </summary>
    Private Sub ValidarLinea()
        If SaguFact.FacDTMem.ww11a Is Nothing Then
            SaguFact.FacDTMem.CargarInv11()
        End If
        SavLin = 0
        If IsNumeric(TxtO21Lin.Text) Then
            SavLin = CInt(TxtO21Lin.Text)
        End If
        If SavLin = 0 Then
            LblO21Lin.Text = "Todas las Lineas"
            Exit Sub
        Else
            SaguFact.FacDTMem.ww11a.Ubica_Linea_EnDt(SavLin, LblO21Lin.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as ValidarLinea. The lookup passes both SavLin and SavSub, so the sub-line is
    ''' resolved within the current line.
    ''' </summary>
    Private Sub ValidarSubLinea()
        If SaguFact.FacDTMem.ww11a Is Nothing Then
            SaguFact.FacDTMem.CargarInv11()
        End If
        SavSub = 0
        If IsNumeric(TxtO21Sub.Text) Then
            SavSub = CInt(TxtO21Sub.Text)
        End If
        If SavSub = 0 Then
            LblO21Sub.Text = "Todas las Sub-Lineas"
            Exit Sub
        Else
            SaguFact.FacDTMem.ww11a.UbicarEnDt(SavLin, SavSub, LblO21Lin.Text, LblO21Sub.Text)
        End If
    End Sub
    ''' <summary>
    ''' Each search replaces DtIc21 entirely. The record count label is updated even when the result
    ''' is empty.
    ''' </summary>
    Private Sub UbicaMinMax()
        Cursor = Cursors.WaitCursor
        ArmaFiltro()
        DtIc21 = SaguFact.Conex.LeerDatos(StrTabla, StrCampos, StrFiltro, StrOrden)
        LblCanReg.Text = "Registros: " & DtIc21.Rows.Count
        If DtIc21.Rows.Count > 0 Then
            SinData = False
        Else
            SinData = True
            TxtError = "No hay DATOS para mostrar."
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' With column generation off, only the columns defined on DG21 appear, each bound to one
        ' of the fields listed in ArmaFiltro.
        DG21.AutoGenerateColumns = False
        DG21.DataSource = DtIc21
        Cursor = Cursors.Default
    End Sub
    Private Sub ArmaFiltro()
        Dim CanDig As Integer = 0
        Dim CodTxt As String = ""
        Dim NamTxt As String = ""
        ' The two tables are listed with a comma. The join conditions appended near the end of the
        ' filter turn this into an inner join.
        StrTabla = tORC21 & ", " & tInv21
        StrCampos = "O21Fab, I21Nam, O21CanSug, O21ExiVir, O21PrmVta, O21PrmFac, "
        StrCampos += "O21CanMin,  O21CanMax, O21ExiHoy, O21ExiPed, O21ExiSug, "
        StrCampos += "O21Meses, O21CanVta, O21CanFal, O21CanVir, O21CanFac, O21CanFMi, "
        StrCampos += "O21PvD, O21TIP, O21COD, O21Prv, O21Lin, O21Sub, O21Orden, O21CosB, O21CosD, "
        StrCampos += "O21FCal, O21User"
        StrFiltro = ""
        StrOrden = "Order By O21Fab"
        StrFiltro = ""
        StrFiltro = "O21CIA = " & SavCia
        ' CInt throws if the type box holds non-numeric or empty text. Only the line and sub-line
        ' boxes filter keystrokes.
        SavTip = CInt(TxtO21Tip.Text)
        If SavTip <> 0 Then
            StrFiltro += " and O21Tip = " & SavTip
        End If
        If CodTxt <> "" Then
            CanDig = CodTxt.Length
            If CanDig > 1 Then
                If CodTxt.Substring(0, 1) = "*" Then
                    CodTxt = CodTxt.Remove(0, 1)
                    StrFiltro += " and trim(O21Fab) Like '%" & CodTxt & "'"
                Else
                    If CodTxt.Substring(CanDig - 1, 1) = "*" Then
                        CodTxt = CodTxt.Remove(CanDig - 1, 1)
                        StrFiltro += " and trim(O21Fab) Like '" & CodTxt & "%'"
                    Else
                        StrFiltro += " and trim(O21Fab) Like '%" & CodTxt & "%'"
                    End If
                End If
            Else
                StrFiltro += " and trim(O21Fab) Like '%" & CodTxt & "%'"
            End If
        End If
        If NamTxt <> "" Then
            CanDig = NamTxt.Length
            If CanDig > 1 Then
                If NamTxt.Substring(0, 1) = "*" Then
                    NamTxt = NamTxt.Remove(0, 1)
                    StrFiltro += " and trim(I21Nam) Like '%" & NamTxt & "'"
                Else
                    If NamTxt.Substring(CanDig - 1, 1) = "*" Then
                        NamTxt = NamTxt.Remove(CanDig - 1, 1)
                        StrFiltro += " and trim(I21Nam) Like '" & NamTxt & "%'"
                    Else
                        StrFiltro += " and trim(I21Nam) Like '%" & NamTxt & "%'"
                    End If
                End If
            Else
                StrFiltro += " and trim(I21Nam) Like '%" & NamTxt & "%'"
            End If
        End If
        If SavLin <> 0 Then
            StrFiltro += " and O21Lin = " & SavLin
        End If
        If SavSub <> 0 Then
            StrFiltro += " and O21Sub = " & SavSub
        End If
        ' Matches each ORC21 row to the INV21FAB row with the same company, type, code and
        ' provider, keeping only I21sor = 0.
        StrFiltro += " and I21Cia=O21Cia and I21Tip=O21Tip and I21Cod=O21Cod and I21Prv=O21Prv and I21sor=0"

        ' Only the item's leading digit counts. 1 requires O21CanSug > 0. 2 requires O21ExiVir
        ' above a positive O21CanMax. 3 requires O21ExiVir below O21PrmVta. 4 requires O21ExiPed >
        ' 0. 5 requires O21ExiSug > 0. Any other leading character adds no condition.
        If ComboFiltro.SelectedItem.substring(0, 1) = "1" Then
            StrFiltro += " and O21CanSug > 0"
        End If
        If ComboFiltro.SelectedItem.substring(0, 1) = "2" Then
            StrFiltro += " and O21CanMax > 0 and O21ExiVir > O21CanMax"
        End If

        If ComboFiltro.SelectedItem.substring(0, 1) = "3" Then
            StrFiltro += " and O21ExiVir < O21PrmVta"
        End If

        If ComboFiltro.SelectedItem.substring(0, 1) = "4" Then
            StrFiltro += " and O21ExiPed > 0"
        End If

        If ComboFiltro.SelectedItem.substring(0, 1) = "5" Then
            StrFiltro += " and O21ExiSug > 0"
        End If
    End Sub
    ''' <summary>
    ''' Hides this form while the modal child runs and shows it again afterwards. It uses the
    ''' SavCia, SavTip, SavCod and SavPrv values that the cell click just set.
    ''' </summary>
    Private Sub Ver_Acumulados()
        Me.Visible = False
        Dim In2806a As New In2806a
        In2806a.FactIn2806a_Prd(SavCia, SavTip, SavCod, SavPrv, 0)
        Me.Visible = True
    End Sub
    Private Sub Ver_Existencia()
        Me.Visible = False
        Dim IN2206c As New IN2206c
        IN2206c.FactIN2206c(SavTip, SavCod, SavPrv)
        Me.Visible = True
    End Sub
    ''' <summary>
    ''' Accepts only digits and Backspace. Pasted text can still be non-numeric, which IsNumeric in
    ''' the validators turns into 0.
    ''' </summary>
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtO21Lin.KeyPress, TxtO21Sub.KeyPress
        Dim Tecla As Char = e.KeyChar
        If (Tecla >= "0"c AndAlso Tecla <= "9"c) Or Tecla = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TxtO21Lin_DoubleClick(sender As Object, e As EventArgs) Handles TxtO21Lin.DoubleClick
        Dim Linea As Integer
        Dim IN1106a As New IN1106a
        Linea = 0
        IN1106a.PrgIn1106a(Linea)
        If IN1106a.RetornoIN1106a IsNot Nothing Then
            TxtO21Lin.Text = IN1106a.RetornoIN1106a.I11Lin
            ValidarLinea()
        End If
    End Sub
    ''' <summary>
    ''' Passes the current line text to the picker, then takes back both line and sub-line and
    ''' revalidates them in order.
    ''' </summary>
    Private Sub TxtO21Sub_DoubleClick(sender As Object, e As EventArgs) Handles TxtO21Sub.DoubleClick
        Dim IN1106a As New IN1106a
        IN1106a.PrgIn1106a(TxtO21Lin.Text)
        If IN1106a.RetornoIN1106a IsNot Nothing Then
            TxtO21Lin.Text = IN1106a.RetornoIN1106a.I11Lin
            TxtO21Sub.Text = IN1106a.RetornoIN1106a.I12Sub
            ValidarLinea()
            ValidarSubLinea()
        End If
    End Sub
    Private Sub DG21_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG21.CellClick
        Dim StrNomCol As String
        Dim Valor1 As Decimal = 0
        Dim ColAct As Integer = e.ColumnIndex
        ' Header clicks give negative indexes and are ignored.
        If ColAct < 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        StrNomCol = DG21.Columns(ColAct).Name.Trim.ToUpper
        If DG21.RowCount > 0 Then
            If DG21.CurrentRow.Index >= 0 Then
                ' The existence column opens the existence view. Exit Sub stops the fabrication,
                ' suggestion and name branch from also running.
                If StrNomCol = "O21EXIHOY" Then
                    ' Overwrites SavTip with the row's type. BtnComprar later passes SavTip to
                    ' ComprarProducto.
                    SavTip = DG21.CurrentRow.Cells("O21TIP").Value.ToString
                    SavCod = DG21.CurrentRow.Cells("O21COD").Value.ToString
                    SavPrv = DG21.CurrentRow.Cells("O21PRV").Value.ToString
                    Ver_Existencia()
                    Exit Sub
                End If
                If StrNomCol = "O21FAB" Or StrNomCol = "O21CANSUG" Or StrNomCol = "I21NAM" Then
                    'Ver Ventas/Compras segun movimiento
                    SavTip = DG21.CurrentRow.Cells("O21TIP").Value.ToString
                    SavCod = DG21.CurrentRow.Cells("O21COD").Value.ToString
                    SavPrv = DG21.CurrentRow.Cells("O21PRV").Value.ToString
                    Ver_Acumulados()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' CurrentRow is Nothing when the grid has no rows, so nothing is returned then.
    ''' </summary>
    Private Sub Dg21_DoubleClick(sender As Object, e As EventArgs) Handles DG21.DoubleClick
        If DG21.CurrentRow Is Nothing Then
            Exit Sub
        End If
        RetornoOc2106a = New RetornoOc2106a
        ' The values are taken as stored in the cells, so they depend on the bound row data.
        RetornoOc2106a.O21Tip = DG21.CurrentRow.Cells("O21TIP").Value
        RetornoOc2106a.O21Cod = DG21.CurrentRow.Cells("O21COD").Value
        RetornoOc2106a.O21Prv = DG21.CurrentRow.Cells("O21PRV").Value
        RetornoOc2106a.O21Fab = DG21.CurrentRow.Cells("O21FAB").Value
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs only after a search has returned rows. It sends the whole DtIc21 as loaded, not just
    ''' the selected grid row, and closes the form afterwards.
    ''' </summary>
    Private Sub BtnComprar_Click(sender As Object, e As EventArgs) Handles BtnComprar.Click
        If DtIc21 Is Nothing OrElse DtIc21.Rows.Count < 1 Then
            Exit Sub
        End If
        TxtError = "Presione ENTER para proceder a Colocar los Productos en COMPRAS "
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Cursor = Cursors.WaitCursor
        Dim Comprar As clOrc22
        Comprar = New clOrc22
        Comprar.ComprarProducto(SavCia, SavTip, DtIc21)
        TxtError = "Ya se Colocaron Los Productos Sugeridos en el Modulo de Compras "
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Cursor = Cursors.WaitCursor
        Dim hoja As String = Me.Name & "-OrdenCompra"
        Dim dg2Ex As New HsUtil.DgToExcel()
        ' Exports DG21 to a worksheet named after the form plus "-OrdenCompra".
        HsUtil.DgToExcel.HojaDeExcel(SaguFact.Conex.parSistema, DG21, hoja)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Re-reads the type, line and sub-line boxes and the combo, then repeats the whole validation
    ''' and query chain.
    ''' </summary>
    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        ValidarTodo()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

End Class
