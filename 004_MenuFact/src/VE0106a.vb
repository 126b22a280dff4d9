' Modal lookup form that lists the records held in FacDTMem.wwV01, filters them, and returns the
' chosen row through RetornoVE0106a. FactVE0106a sets the starting filters, loads the data only
' when nothing is cached, fills the grid and then opens the dialog. After that, combo changes and
' the search button rebuild the filter. Valida_Todo copies the input boxes into wwV01 fields, and
' Mostrar_Datos turns those fields into a filter string and rebinds the grid. The caller reads
' RetornoVE0106a after the dialog closes, and it stays Nothing unless a select button was clicked.
Imports LanmedexFact

Public Class VE0106a
    Inherits System.Windows.Forms.Form
    Public RetornoVE0106a As RetornoVE0106a = Nothing
    ''' <summary>
    ''' Keeps the combo handlers from querying while FactVE0106a sets their starting indexes; it
    ''' becomes True just before ShowDialog.
    ''' </summary>
    Private BuscarAhora As Boolean = False
    Private SavSit As String = "A" ' Almacena si es activo, retirado o todos
    Private SavTip As Integer = 0
    Public Sub FactVE0106a(ByVal pTipo As Integer)
        Me.Text = Me.Name & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel: " & SegLanmedex.Wp03a.P03aNIV
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim
        TxtAGE.Text = FacDTMem.ww02a.I02Age
        CBSit.SelectedIndex = 0
        SavTip = pTipo
        ' Maps pTipo 1, 2, 5 and 6 to combo positions 1 to 4; any other value stays at 0. Each
        ' change raises CBTipo_SelectedIndexChanged, which replaces SavTip with the leading
        ' character of the item.
        CBTipo.SelectedIndex = 0
        If pTipo = 1 Then CBTipo.SelectedIndex = 1
        If pTipo = 2 Then CBTipo.SelectedIndex = 2
        If pTipo = 5 Then CBTipo.SelectedIndex = 3
        If pTipo = 6 Then CBTipo.SelectedIndex = 4
        ' The check is split in two because the second test dereferences wwV01.
        If FacDTMem.wwV01 Is Nothing Then Cargar_Todo()
        If FacDTMem.wwV01.DtMem Is Nothing Then Cargar_Todo()
        Mostrar_Datos()
        BuscarAhora = True
        Me.ShowDialog()
    End Sub
    Private Sub Cargar_Todo()
        BtnRecargar.Visible = False
        FacDTMem.Cargar_Ven01_Todo()
    End Sub
    Private Sub Mostrar_Datos()
        Valida_Todo()
        ' The company is always filtered, and each nonzero or nonempty field adds one "and"
        ' clause. For example, agency 3, name ANA and status A give "V01CIA = c and V01AGE = 3 and
        ' V01Nom Like '%ANA%' and V01Sit Like '%A%'".
        FacDTMem.wwV01.strFiltro = "V01CIA = " & FacDTMem.ww01a.I01Cia
        If FacDTMem.wwV01.V01COD > 0 Then FacDTMem.wwV01.strFiltro += " and V01COD = " & FacDTMem.wwV01.V01COD
        If FacDTMem.wwV01.V01AGE > 0 Then FacDTMem.wwV01.strFiltro += " and V01AGE = " & FacDTMem.wwV01.V01AGE
        If FacDTMem.wwV01.V01Tip > 0 Then FacDTMem.wwV01.strFiltro += " and V01TIP = " & FacDTMem.wwV01.V01Tip
        If FacDTMem.wwV01.V01SUP > 0 Then FacDTMem.wwV01.strFiltro += " and V01SUP = " & FacDTMem.wwV01.V01SUP
        ' Doubling single quotes stops an apostrophe in a name from ending the string literal in
        ' the filter expression.
        If FacDTMem.wwV01.V01NOM.Length > 0 Then FacDTMem.wwV01.strFiltro += " and V01Nom Like '%" & FacDTMem.wwV01.V01NOM.Replace("'", "''") & "%'"
        If FacDTMem.wwV01.V01Sit.Length > 0 Then FacDTMem.wwV01.strFiltro += " and V01Sit Like '%" & FacDTMem.wwV01.V01Sit & "%'"
        FacDTMem.wwV01.Seleccionar_Datos(FacDTMem.wwV01.strFiltro)
        DGVen01.AutoGenerateColumns = False
        DGVen01.DataSource = FacDTMem.wwV01.Dtv01
        TxtTotReg.Text = "Reg.: " & FacDTMem.wwV01.Dtv01.Rows.Count
    End Sub
    Private Sub Valida_Todo()
        FacDTMem.wwV01.V01CIA = FacDTMem.ww01a.I01Cia
        ' Every field is reset on each call so values from an earlier search don't carry over;
        ' status and type come from the combos.
        FacDTMem.wwV01.V01COD = 0 : FacDTMem.wwV01.V01NOM = "" : FacDTMem.wwV01.V01Sit = SavSit : FacDTMem.wwV01.V01AGE = 0
        FacDTMem.wwV01.V01Tip = SavTip : FacDTMem.wwV01.V01SUP = 0
        If IsNumeric(TxtCodVen.Text) Then FacDTMem.wwV01.V01COD = CInt(TxtCodVen.Text)
        ' A vendor code stands alone, so agency, name and supervisor stay cleared, while status,
        ' type and company still apply.
        If FacDTMem.wwV01.V01COD > 0 Then Exit Sub
        If IsNumeric(TxtAGE.Text) Then FacDTMem.wwV01.V01AGE = CInt(TxtAGE.Text)
        If TxtNAM.Text.Length > 0 Then FacDTMem.wwV01.V01NOM = TxtNAM.Text.Trim.ToUpper
        If IsNumeric(TxtSup.Text) Then FacDTMem.wwV01.V01SUP = CInt(TxtSup.Text)
    End Sub
    Private Sub DgVen01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGVen01.CellClick
        ' A click on the header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        If DGVen01.RowCount > 0 Then
            If Not DGVen01.CurrentRow.Index < 0 Then
                ' Only the column bound to "BtnSel" builds a result and closes the form.
                If DGVen01.Columns(DGVen01.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then 'btn : seleccionar
                    RetornoVE0106a = New RetornoVE0106a
                    RetornoVE0106a.V01Cia = CInt(DGVen01.CurrentRow.Cells("V01Cia").Value.ToString)
                    RetornoVE0106a.V01Cod = CInt(DGVen01.CurrentRow.Cells("V01Cod").Value.ToString)
                    RetornoVE0106a.V01Age = CInt(DGVen01.CurrentRow.Cells("V01Age").Value.ToString)
                    RetornoVE0106a.V01Nom = DGVen01.CurrentRow.Cells("V01Nom").Value.ToString
                    Me.Close()
                Else
                    If DGVen01.Columns(DGVen01.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then 'btn : detalle
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub CBSit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBSit.SelectedIndexChanged
        ' The first letter of the item becomes the status filter; "T" is cleared, so no status
        ' clause is added.
        SavSit = CBSit.SelectedItem.substring(0, 1)
        If SavSit = "T" Then SavSit = ""
        If BuscarAhora Then Mostrar_Datos()
    End Sub
    Private Sub CBTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBTipo.SelectedIndexChanged
        ' The first character of the item is implicitly converted to the Integer type number.
        SavTip = CBTipo.SelectedItem.substring(0, 1)
        If BuscarAhora Then Mostrar_Datos()
    End Sub

    Private Sub TxtNam_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtNAM.KeyPress
        ' Typing a name clears the code, because Valida_Todo ignores every other box while a code
        ' is present.
        If TxtCodVen.Text.Length > 0 Then TxtCodVen.Text = ""
    End Sub
    Private Sub TxtCodVen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodVen.KeyPress
        ' Only digits and Backspace get through. The name and supervisor boxes are also emptied so
        ' the code search stands alone.
        Select Case (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or (e.KeyChar = ChrW(Keys.Back))
            Case True : e.Handled = False
            Case False : e.Handled = True
        End Select
        If TxtNAM.Text.Length > 0 Then TxtNAM.Text = ""
        If TxtSup.Text.Length > 0 Then TxtSup.Text = ""
    End Sub
    Private Sub TxtNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSup.KeyPress, TxtAGE.KeyPress
        Select Case (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or (e.KeyChar = ChrW(Keys.Back))
            Case True : e.Handled = False
            Case False : e.Handled = True
        End Select
    End Sub
    Private Sub BtnRecargar_Click(sender As Object, e As EventArgs) Handles BtnRecargar.Click
        ' Reloads the full cache, then applies the current filters again.
        Cargar_Todo()
        Mostrar_Datos()
    End Sub
    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        Mostrar_Datos()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
