' A Windows form that lists records read through a shared clInv43 object, filtered by agency,
' client and document, and lets the operator approve or reject the selected invoice for CxC.
' FactIn4357 seeds the filters and opens the form modally. Valida_Todo rebuilds ww43 from the text
' boxes and reloads the grid. A grid click copies the row keys into ww43 and then shows the
' statement, opens the document, or opens the marking panel. BtnMarca checks the status fields,
' writes through Modifica_Aprobacion and reloads.
Imports SaguFact

Public Class IN4357
    ''' <summary>
    ''' Shared by every handler and replaced by a new instance on each Valida_Todo, so keys and
    ''' values set on the old instance are gone after a reload.
    ''' </summary>
    Dim ww43 As clInv43 = Nothing
    Dim PrgTitulo As String
    Dim TxtError As String
    Dim HayError As Boolean
    Dim wDate As Date = Date.Now

    Public Sub FactIn4357(pCltNro As Integer, pDocNro As Integer)
        PrgTitulo = Me.Name & ": Aprobacion de Facturas en CxC"
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim() & ", Nivel:" & SegSagu.Wp03a.P03aNIV
        wDate = FacDTMem.ww00a.I00Hoy
        LblCia.Text = FacDTMem.ww01a.I01Nom.Trim()

        ' Only positive values prefill the boxes; zero leaves the box empty, which Valida_Clt and
        ' Valida_Doc turn into 0.
        If pCltNro > 0 Then TxtClt.Text = pCltNro
        If pDocNro > 0 Then TxtDoc.Text = pDocNro

        RadioAprobado.Checked = False
        ' The grid is loaded before ShowDialog, so it is already filled when the form appears;
        ' ShowDialog then blocks until the form closes.
        Valida_Todo()

        Me.ShowDialog()
    End Sub
    Private Sub Valida_Todo()
        Panel_Upd.Visible = False
        Cursor = Cursors.WaitCursor
        HayError = False
        TxtError = ""

        ww43 = New clInv43
        ww43.I43Cia = FacDTMem.ww01a.I01Cia

        ' HayError was reset just above, and none of these Valida_ methods set it, so in this code
        ' every step runs.
        If Not HayError Then Valida_Age()
        If Not HayError Then Valida_Clt()
        If Not HayError Then Valida_Doc()

        If Not HayError Then BuscarInv43()

        Cursor = Cursors.Default
    End Sub

    Private Sub Mostrar_Error()
        If HayError Or TxtError.Length > 0 Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        TxtError = ""
    End Sub
    Private Sub Valida_Age()
        ww43.I43Age = 0
        ' Relies on implicit string-to-number conversion, with the KeyPress filter keeping typed
        ' input to digits; a blank box gives 0.
        If TxtAge.Text.Length > 0 Then ww43.I43Age = TxtAge.Text
    End Sub

    Private Sub Valida_Clt()
        ww43.I43Clt = 0
        If TxtClt.Text.Length > 0 Then ww43.I43Clt = TxtClt.Text

    End Sub

    Private Sub Valida_Doc()
        ww43.I43Doc = 0
        If TxtDoc.Text.Length > 0 Then ww43.I43Doc = TxtDoc.Text
    End Sub

    Private Sub BuscarInv43()
        ' Checked sends 0 as the St1 filter and unchecked sends 91; LeeReg reads with this and the
        ' company, agency, client and document set in Valida_Todo.
        If CBVerTodo.Checked Then
            ww43.I43St1 = 0
        Else
            ww43.I43St1 = 91
        End If

        ww43.LeeReg()
        ' Only the designer columns are shown, and CellClick reads them back by name (I43IdeR,
        ' I43Clt, I43Age, I43Doc).
        DGInv43.AutoGenerateColumns = False
        DGInv43.DataSource = ww43.Dt43
        LblCanReg.Text = "Registros: " & ww43.Dt43.Rows.Count

    End Sub

    Private Sub Ver_Edo_cta()
        Cursor = Cursors.WaitCursor
        ' Uses the keys CellClick just copied into ww43; if no row matches, its TxtError is shown
        ' and nothing opens.
        ww43.Ubicar_En_Dt43()
        If Not ww43.Existe Then
            TxtError = ww43.TxtError
            Cursor = Cursors.Default
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim wCC1106b As New CC1106b
        wCC1106b.PrgCC1106b(ww43.I43Cia, 0, ww43.I43Clt, " ", " ")
        Cursor = Cursors.Default
    End Sub
    Private Sub Ver_Documento()
        Cursor = Cursors.WaitCursor
        ww43.Ubicar_En_Dt43()
        If Not ww43.Existe Then
            TxtError = ww43.TxtError
            Cursor = Cursors.Default
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim wIN4305a As New IN4305a
        ' The whole ww43 object, positioned on the row, is handed to the document screen.
        wIN4305a.PrgIN4305_Cla(ww43)
        Cursor = Cursors.Default
    End Sub
    '***************************
    '    CLIC A CELDA
    '***************************
    Private Sub Marca_Documento()
        ' Hidden first so that a failed lookup never leaves the previous row's panel on screen.
        Panel_Upd.Visible = False
        ww43.Ubicar_En_Dt43()
        If Not ww43.Existe Then
            TxtError = ww43.TxtError
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' For example, client 123 shows as "0000123".
        LblpClt.Text = "   Cliente:   " & ww43.I43Clt.ToString.PadLeft(7, "0") & " - " & ww43.C01Nam.Trim
        LblpFac.Text = "   Documento: " & ww43.I43Doc.ToString.PadLeft(7, "0") & ", Factura: " & ww43.I43Fact
        Panel_Upd.Visible() = True
    End Sub

    Private Sub BtnMarca_Click(sender As Object, e As EventArgs) Handles BtnMarca.Click
        HayError = False
        Marca43ok()
    End Sub

    ''' <summary>
    ''' Checks are nested: St1 must be 1, then St3 must be 0, then the chosen radio decides. If
    ''' neither radio is checked, no check fails and Modifica_Aprobacion is called with Cx1 and Cxe
    ''' unchanged.
    ''' </summary>
    Private Sub Marca43ok()
        Cursor = Cursors.WaitCursor
        'MAS VALIDACIONES 
        If ww43.I43St1 <> 1 Then
            TxtError = "El Documento o Factura debe estar Actualizada en el Inventario (St1=1)"
            HayError = True
        Else
            ' St3 = 1 and St3 > 1 give different messages; both stop the update.
            If ww43.I43St3 <> 0 Then
                If ww43.I43St3 = 1 Then TxtError = "La Factura YA fue GENERADA en CxC. (Esta en el Edo. de Cta. del Cliente. St3=1)"
                If ww43.I43St3 > 1 Then TxtError = "La Factura GENERO un ERROR al momento de actualizacion. Avise.(St3>1)"
                HayError = True
            Else
                If RadioAprobado.Checked Then
                    ' For example, Cx1 = 8 is refused as already approved, while Cx1 = 5 becomes 9
                    ' and the reason is cleared.
                    If ww43.I43Cx1 >= 8 Then
                        TxtError = "La Factura YA esta APROBADA. (Cx1>=8)"
                        HayError = True
                    Else
                        ww43.I43Cx1 = 9
                        ww43.I43Cxe = " "
                    End If

                End If
                If RadioRechazado.Checked Then
                    ' For example, Cx1 = 3 is refused as already rejected, while Cx1 = 5 becomes
                    ' 0; values 4 to 7 can be either approved or rejected.
                    If ww43.I43Cx1 <= 3 Then
                        TxtError = "La Factura YA esta RECHAZADA. (Cx1<=3)"
                        HayError = True
                    Else
                        ww43.I43Cx1 = 0
                        ww43.I43Cxe = TxtTexto.Text.Trim.ToUpper
                        If ww43.I43Cxe = "" Then
                            TxtError = "Debe Colocar La Razon del Rechazo"
                            HayError = True
                            TxtTexto.Focus()
                        Else
                            ' A 55-character reason keeps only its first 40 characters.
                            If ww43.I43Cxe.Length > 40 Then ww43.I43Cxe = ww43.I43Cxe.Substring(0, 40)
                        End If
                    End If
                End If

            End If
        End If

        If HayError Then
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' After the write, the client, document and reason boxes are cleared and the grid is
            ' reloaded; the agency filter and the radio choice stay.
            ww43.Modifica_Aprobacion()
            TxtClt.Text = ""
            TxtDoc.Text = ""
            TxtTexto.Text = ""
            Valida_Todo()

        End If

        Cursor = Cursors.Default

    End Sub
#Region "VALIDACIONES DE TEXTOS"
    Private Sub SoloNumeros_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtClt.KeyPress, TxtDoc.KeyPress, TxtAge.KeyPress
        Dim keycode As Char = e.KeyChar
        ' Digits and Backspace pass; every other typed key is swallowed.
        If (keycode >= "0"c AndAlso keycode <= "9"c) Or keycode = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

    Private Sub CBVerTodo_CheckedChanged(sender As Object, e As EventArgs) Handles CBVerTodo.CheckedChanged

        ' Reloads so that the new St1 filter takes effect at once.
        Valida_Todo()

    End Sub

    Private Sub DGInv43_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv43.CellClick
        If DGInv43.RowCount < 1 Then Exit Sub
        Dim RowNum As Integer = e.RowIndex
        Dim ColNum As Integer = e.ColumnIndex
        ' Header clicks report index -1 and are ignored.
        If RowNum < 0 Then Exit Sub
        If ColNum < 0 Then Exit Sub

        Dim Campo As String = DGInv43.Columns(ColNum).Name.Trim.ToUpper
        ' After CellClick, CurrentRow is the clicked row, so these keys identify it for
        ' Ubicar_En_Dt43.
        ww43.I43IDER = DGInv43.CurrentRow.Cells("I43IdeR").Value
        ww43.I43Clt = DGInv43.CurrentRow.Cells("I43Clt").Value
        ww43.I43Age = DGInv43.CurrentRow.Cells("I43Age").Value
        ww43.I43Doc = DGInv43.CurrentRow.Cells("I43Doc").Value
        ' The action depends on the column clicked: client, document or invoice, or the select
        ' button; other columns only load the keys.
        If Campo = "I43CLT" Then
            Ver_Edo_cta()
        Else
            If Campo = "I43DOC" Or Campo = "I43FACT" Then
                Ver_Documento()
            Else
                If Campo = "BTNSEL" Then Marca_Documento()
            End If
        End If
    End Sub
    Private Sub DGInv43_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGInv43.CellFormatting
        Dim Colname As String = DGInv43.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim Sit As String = ""
        If Colname = "I43ERR" Then
            ' A null becomes "0", which matches no color. The code sets the background color and
            ' then blanks the text, so the cell shows only the color.
            If IsDBNull(e.Value) Then e.Value = "0"
            Sit = e.Value
            If Sit = "1" Then e.CellStyle.BackColor = Color.Yellow
            If Sit = "2" Then e.CellStyle.BackColor = Color.Orange
            If Sit = "6" Then e.CellStyle.BackColor = Color.Pink
            If Sit = "7" Then e.CellStyle.BackColor = Color.YellowGreen
            If Sit = "11" Then e.CellStyle.BackColor = Color.Black
            If Sit = "12" Then e.CellStyle.BackColor = Color.Blue
            If Sit = "21" Then e.CellStyle.BackColor = Color.Red
            e.Value = "  "
        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Valida_Todo()
    End Sub
End Class
