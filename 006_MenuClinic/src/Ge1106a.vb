' A Windows Forms dialog that searches customer records through ClGes11 and lets the operator pick
' one, view it, edit it or open its memo. PrgGe1106a sets the title, filter boxes and combo boxes,
' runs a first search, then shows itself modally and returns "Ok"; a picked row is left in the
' public RetornoGe1106a field for the caller. Every search goes through BuscarDatos, which creates
' a fresh ClGes11, has Arma_Filtro copy the text boxes plus wQueVer and wQueSit into it, reads the
' customers and binds them to DgGes11. The PuedeMostrar flag keeps the combo box handlers from
' searching until setup is done.
Imports HsUtil
Imports LanmedexComun

Public Class Ge1106a
    ''' <summary>
    ''' Stays Nothing unless a row is picked by double-click or by the BtnSel column, so the caller
    ''' must check it after the dialog closes.
    ''' </summary>
    Public RetornoGe1106a As RetornoGe1106a = Nothing
    Dim wg11 As ClGes11 = Nothing
    Dim PrgTitulo As String = " - Customers "
    Dim wDT As DataTable
    ''' <summary>
    ''' First letter of the selected CBG10Sit item, sent uppercased to ClGes11 as wCltSit.
    ''' </summary>
    Dim wQueSit As String = ""
    ''' <summary>
    ''' View code sent to ClGes11 as wCltQue; a zero argument is replaced by 81.
    ''' </summary>
    Dim wQueVer As Integer = 0
    Dim TxtError As String
    Dim HayError As Boolean = False
    ''' <summary>
    ''' False during setup, so combo box changes made there only update wQueVer or wQueSit without
    ''' searching.
    ''' </summary>
    Dim PuedeMostrar As Boolean = False
    Dim wCode() As String
    Dim wCltNro1, wCltNro2 As Integer
    Dim W13Area As String
    Dim W13Numb As String
    Dim wArr() As String
    Dim StrVer As String = "81"
        '
        ' Preparar formulario/parametros y Comenzar.
        '
    Public Function PrgGe1106a(Optional ByVal pQue As Integer = 81,
                               Optional ByVal pNam As String = " ",
                               Optional ByVal pApe As String = " ") As String
        ' The caption shows the form name with the operator's name and level from
        ' SegLanmedex.Wp03a.
        Text = Name + ",  Operator: " + SegLanmedex.Wp03a.P03aNombre + ", Level:" + CStr(SegLanmedex.Wp03a.P03aNIV)
        PrgTitulo = Name + PrgTitulo
        BtnExcel.Visible = False
        txtNAM.Text = pNam.Trim
        txtAPE.Text = pApe.Trim
        CargarAutoComplete()
            ' Los clientes son tildados sólo por Actives|Retired|All:
        CBG10Sit.SelectedIndex = 0
            '
        CBG03Que.DataSource = ClinDTMem.wDt03QViw
        wQueVer = pQue
        If wQueVer = 0 Then wQueVer = 81
        StrVer = wQueVer.ToString
        ' Pads to two characters, e.g. 5 becomes "05" while 81 stays "81".
        If StrVer.length < 2 Then strver = "0" + StrVer
        ' Any SelectedIndexChanged this causes runs while PuedeMostrar is still False, so it only
        ' sets wQueVer and does not search.
        ClinDTMem.Buscar_EnComboBox_Num(CBG03Que, wQueVer)
        '
        PuedeMostrar = true
        ' PuedeMostrar was just set, so later combo changes re-run the search; the first search is
        ' run here explicitly.
        BuscarDatos()
        txtAPE.Focus()
        ' Blocks until Close is called; "Ok" is returned whether or not a customer was picked.
        Me.ShowDialog()
        '
        Return "Ok"
    End Function
        ' Auto Complete:
    Private Sub CargarAutoComplete()
        BoxNamApe.AutoCompleteMode = AutoCompleteMode.Suggest
        BoxNamApe.AutoCompleteCustomSource = ClinDTMem.ACG11NamApe
    End Sub
        ' 
    Private Sub BuscaTipo()
        ' Uses the part before the first colon as the view code, e.g. "81:..." gives 81.
        wArr = Split(CStr(CBG03Que.SelectedValue), ":")
        wQueVer = wArr(0)
    End Sub
        '
    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        ' Searches with the current boxes first, then clears them so the next search starts blank;
        ' the combo box filters are kept.
        BuscarDatos()
        txtCOD.Text = ""
        txtAPE.Text = ""
        txtNAM.Text = ""
        txtTelArea.Text = ""
        txtTelNumb.Text = ""
            '
    End Sub
        '
    Private Sub BuscarDatos()
            '
        Cursor = Cursors.WaitCursor
        BtnExcel.Visible = False
        HayError = False
        ' A new instance per search, so code range values from an earlier search are not carried
        ' over.
        wg11 = New ClGes11
            '
            ' 1020602202/01 - AFFIDAVITS: 
            ' 
            ' Aquí si es necesario pasarle a la clase ClGes11:
            ' SOLO en el caso de estar buscando a TODOS los 
            ' clientes (Convenios), pues los mismos viven o se
            ' alojan en un área en particular dentro de los diez
            ' archivos G11 que puedan existir.
            '
        Arma_Filtro()
            '
        wg11.Lee_Clientes()
        ' The Excel button is offered only when the search returned rows.
        TxtTotClt.Text = "Qtty: " & wg11.Dt11.Rows.Count
        If wg11.Dt11.Rows.Count > 0 Then BtnExcel.Visible = True
        '
        DgGes11.AutoGenerateColumns = False
        DgGes11.DataSource = wg11.Dt11
        '
        Cursor = Cursors.Default
    End Sub
        '
    Private Sub Arma_Filtro()
            '
        wg11.Prepara_Lectura()  ' Wg11 es clase Datos.
        ' The code box takes "n" or "n1,n2", e.g. "120,150" sets wCltNr1 to 120 and wCltNr2 to
        ' 150. A part that does not convert, as in "120,", raises and both are reset to 0.
        If txtCOD.Text.Length > 0 Then
            Try
                wCode = txtCOD.Text.Split(",")
                wg11.wCltNr1 = wCode(0)
                If wCode.Length > 1 Then
                    wg11.wCltNr2 = wCode(1)
                End If
            Catch ex As Exception
                wg11.wCltNr1 = 0
                wg11.wCltNr2 = 0
            End Try
        End If
        ' When a code is given, surname, name and area are blanked here, so they reach ClGes11
        ' empty.
        If wg11.wCltNr1 > 0 Or wg11.wCltNr2 > 0 Then
            txtAPE.Text = ""
            txtNAM.Text = ""
            txtTelArea.Text = ""
        End If
        wg11.wCltQue = wQueVer ' Code | All Classes.
        ' Names are trimmed and uppercased; phone parts are only trimmed.
        wg11.wCltApe = txtAPE.Text.Trim.ToUpper
        wg11.wCltNam = txtNAM.Text.Trim.ToUpper
        wg11.wCltAre = txtTelArea.Text.Trim
        wg11.wCltTel = txtTelNumb.Text.Trim
        wg11.wCltSit = wQueSit.Trim.ToUpper
            '
    End Sub
        '
    Private Sub VerDetalle(pCodClt As Object)
        ' The list is hidden while Ge1105a runs and shown again when its call returns.
        Visible = False
        Dim cla = New Ge1105a
        cla.PrgGe1105a(pCodClt)
        Visible = True
    End Sub
        '
    Private Sub Modificar(pCodClt As Object)
        ' Only operators of level 2 or lower may edit; for others the click does nothing.
        If SegLanmedex.Wp03a.P03aNIV <= 2 Then
            Dim RegGe11 As New ClGes11 With {.G11Cod = pCodClt}
            ' The editor is opened only if LeeReg found a record for that code.
            RegGe11.LeeReg()
            If RegGe11.Existe = True Then
                    '
                Visible = False
                Dim Ge1101Obj = New Ge1101a
                Ge1101Obj.PrgGe1101a(RegGe11)
                ' After the editor returns, the autocomplete source is reassigned so edited names
                ' can be offered.
                Visible = True
                ' Reinicializa el control de Datos de AutoFill:
                CargarAutoComplete()
                    '
            End If
        End If
    End Sub
        '
    Private Sub VerMemo(ByRef pCodClt As Object, ByRef pNamClt As Object, ByRef pApeClt As Object)
        Dim Mem01Obj As New MM0101a
            ' Nombre:
        If DgGes11.RowCount > 0 Then
            If DgGes11.CurrentRow.Index >= 0 Then ' Si la línea está seleccionada.
                Dim STitulo As String = pNamClt.trim & " " & pApeClt.Trim
                ' The memo is keyed by customer number and titled "name surname".
                Mem01Obj.PrgMEM0101a(HsUtil.enumMM1IDE.CltNro, CInt(pCodClt), STitulo, Conex)
            End If
        End If
    End Sub
        '
    Private Sub DgGes11_DoubleClick1(sender As Object, e As EventArgs) Handles DgGes11.DoubleClick
        ' The form closes even when no row is current, leaving RetornoGe1106a unchanged; a DBNull
        ' mail domain becomes a single space.
        If DgGes11.RowCount > 0 Then
            If DgGes11.CurrentRow.Index >= 0 Then ' Si la línea está seleccionada.
                RetornoGe1106a = New RetornoGe1106a
                RetornoGe1106a.G10Cod = DgGes11.CurrentRow.Cells("G10Cod").Value
                RetornoGe1106a.G11Ape = DgGes11.CurrentRow.Cells("G11APE").Value
                RetornoGe1106a.G11Nam = DgGes11.CurrentRow.Cells("G11NAM").Value
                '
                If IsDBNull(DgGes11.CurrentRow.Cells("G14MailDoma").Value) = True Then
                    RetornoGe1106a.G14MailDoma = " "
                Else
                    RetornoGe1106a.G14MailDoma = DgGes11.CurrentRow.Cells("G14MailDoma").Value
                End If
                    '
            End If
        End If
        Close()
    End Sub
        '  
    Private Sub txtCOD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCOD.KeyPress
        Dim wChar As Char = e.KeyChar
        ' Only digits, backspace and comma are accepted, but any key pressed here, even a rejected
        ' one, clears the name and phone boxes.
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = ChrW(Keys.Back) Or wChar = "," Then
            e.Handled = False
        Else
            e.Handled = True
        End If
            '
        If txtAPE.Text.Length > 0 Then txtAPE.Text = ""
        If txtNAM.Text.Length > 0 Then txtNAM.Text = ""
        If txtTelArea.Text.Length > 0 Then txtTelArea.Text = ""
        If txtTelNumb.Text.Length > 0 Then txtTelNumb.Text = ""
    End Sub
        '
    Private Sub txtTel_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTelArea.KeyPress, txtTelNumb.KeyPress
        Dim wChar As Char = e.KeyChar
        ' Phone boxes accept only digits and backspace.
        If (wChar >= "0"c AndAlso wChar <= "9"c) Or wChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
        '
    Private Sub txtAPE_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAPE.KeyPress
        ' Typing a surname drops any code and phone filter so they do not combine with it.
        If txtCOD.Text <> "" Then txtCOD.Text = ""
        If txtTelArea.Text.Length > 0 Then txtTelArea.Text = ""
        If txtTelNumb.Text.Length > 0 Then txtTelNumb.Text = ""
    End Sub
        '
    Private Sub txtNAM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNAM.KeyPress
        ' Same clearing as for the surname box.
        If txtCOD.Text <> "" Then txtCOD.Text = ""
        If txtTelArea.Text.Length > 0 Then txtTelArea.Text = ""
        If txtTelNumb.Text.Length > 0 Then txtTelNumb.Text = ""
    End Sub
        '
    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        Dim Desktop As String
        Cursor = Cursors.WaitCursor
            '
        Desktop = Name + "-Clientes"
        Dim DgToEx As New DgToExcel
        DgToExcel.HojaDeExcel(Conex.parSistema, DgGes11, Desktop)
            '
        Cursor = Cursors.Default
            '
    End Sub
        '
    Private Sub CBG10Sit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBG10Sit.SelectedIndexChanged
        ' Takes the first letter of the item, e.g. "Actives" gives "A".
        wQueSit = CBG10Sit.SelectedItem.substring(0, 1)
        If PuedeMostrar = True Then BuscarDatos()
    End Sub
        ' 
    Private Sub CBG03Que_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBG03Que.SelectedIndexChanged
        ' The selected value becomes the view code for the next search.
        wQueVer = CBG03Que.SelectedValue
        If PuedeMostrar = True Then BuscarDatos()
    End Sub
        '
    Private Sub BoxNamApe_TextChanged(sender As Object, e As EventArgs) Handles BoxNamApe.TextChanged
            '
        If BoxNamApe.Text.Length >= 10 Then
            ' The combined box triggers a search only once it holds 10 or more characters.
            Dim wCod As Integer = 0
            ClinDTMem.SeparaNamApeCod((BoxNamApe.Text), txtNAM.Text, txtAPE.Text, wCod)
            ' The code found is used for one search, then cleared; clearing BoxNamApe fires this
            ' handler again, but with length 0 it does nothing.
            txtCOD.Text = wCod
            BuscarDatos()
            txtCOD.Text = ""
            BoxNamApe.Text = ""
        End If
    End Sub
        '
    Private Sub DgGes11_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgGes11.CellClick
        ' Clicks on the header row have index -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If DgGes11.RowCount > 0 Then
            If DgGes11.CurrentRow.Index >= 0 Then ' Si la línea está seleccionada.
                txtCOD.Text = ""
                txtAPE.Text = ""
                txtNAM.Text = ""
                txtTelArea.Text = ""
                txtTelNumb.Text = ""
                ' The action is chosen by the clicked column's DataPropertyName; clicks on other
                ' columns only clear the filter boxes.
                If DgGes11.Columns(DgGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then
                    RetornoGe1106a = New RetornoGe1106a
                    RetornoGe1106a.G10Cod = DgGes11.CurrentRow.Cells("G10Cod").Value.ToString
                    RetornoGe1106a.G11Ape = DgGes11.CurrentRow.Cells("G11Ape").Value.ToString
                    RetornoGe1106a.G11Nam = DgGes11.CurrentRow.Cells("G11Nam").Value.ToString
                    Try
                        ' A DBNull domain or a failed read both give a single space.
                        RetornoGe1106a.G14MailDoma = If(IsDBNull(DgGes11.CurrentRow.Cells("G14MailDoma").Value), " ", DgGes11.CurrentRow.Cells("G14MailDoma").Value.ToString)
                    Catch ex As Exception
                        RetornoGe1106a.G14MailDoma = " "
                    End Try
                    Close()
                    Exit Sub
                End If
                '
                If DgGes11.Columns(DgGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnVer" Then
                    VerDetalle(DgGes11.CurrentRow.Cells("G10Cod").Value.ToString)
                    Exit Sub
                End If
                '
                If DgGes11.Columns(DgGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnMod" Then
                    Modificar(DgGes11.CurrentRow.Cells("G10Cod").Value.ToString)
                    Exit Sub
                End If
                '
                If DgGes11.Columns(DgGes11.CurrentCell.ColumnIndex).DataPropertyName = "BtnMem" Then
                    ' The code is passed as text, but name and surname as raw cell values.
                    VerMemo(DgGes11.CurrentRow.Cells("G10Cod").Value.ToString,
                            DgGes11.CurrentRow.Cells("G11Nam").Value,
                            DgGes11.CurrentRow.Cells("G11Ape").Value)
                    Exit Sub
                End If
                    ' No hay botones.
            Else  ' No hay renglón seleccionado.
            End If
        Else  ' No hay renglones.
        End If
        '
    End Sub
        '
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Closing here leaves RetornoGe1106a as it was, Nothing if no row was picked.
        Close()
    End Sub
        '
End Class
