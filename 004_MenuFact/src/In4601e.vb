''' <summary>
''' Builds a load guide that groups pending transfer requests between a departure agency and a
''' destination agency, or shows an existing guide read-only. Prg_In4601e edits a guide header
''' passed in, while Prg_In4601e_Consulta looks one up by company and number; both load the guide's
''' item table and then open the form modally through Comun. In edit mode, clicking a request row's
''' add or remove cell copies that document's products into the item table or takes them out, and
''' stamps the request rows with the document number or 0. The definitive button checks stock, asks
''' for confirmation, saves the guide, generates the transfer documents and reloads the form
''' read-only.
''' </summary>
Public Class In4601e
    Private ww45h As clInv45h = Nothing
    Private ww45p As clInv45p = Nothing

    Private HayError As Boolean
    Private TxtError As String = ""
    Private Age_Sal As Integer = 0
    Private Age_Dst As Integer = 0
    Private Doc_Dst As Integer = 0
    Private Doc_Sta As String = " "
    Private Prd_Tip As Integer = 0
    Private Prd_Cod As Integer = 0
    Private Prd_Prv As Integer = 0

    Private wQueVer As Integer = 2
    Private Solo_Consulta As Boolean = False
    Private No_Comun As Boolean = False
    Private TodaviaNO As Boolean = True
    Private wAnterior As String = " "
    Private wResp As DialogResult

#Region "Inicialización y Carga de Formularios"
    ''' <summary>
    ''' Edit entry point: the caller's header object is kept and changed in place, and the form
    ''' opens as a dialog at the end.
    ''' </summary>
    Public Sub Prg_In4601e(ByRef pWw45h As clInv45h)
        ww45h = pWw45h

        Armar_Guia_Carga()
        Manejar_Botones()
        Ubicar_Solicitudes()

        BtnPrinGuia.Visible = False
        Comun()
    End Sub
    ''' <summary>
    ''' Read-only entry point: builds a fresh header from storage, and leaves without showing
    ''' anything if that guide does not exist.
    ''' </summary>
    Public Sub Prg_In4601e_Consulta(ByVal pCia As Integer, ByVal pDoc As Integer)
        ww45h = New clInv45h
        ww45h.I45Cia = pCia
        ww45h.I45DocS = pDoc
        ww45h.Lee_Uno_h()
        If Not ww45h.Existe Then
            TxtError = "No pude ubicar la Guia de Carga Numero: " & pCia & "-" & pDoc
            MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Solo_Consulta = True

        BtnPrinGuia.Visible = False
        ' Printing is offered only once the guide's status sorts after "A".
        If ww45h.I45Sta > "A" Then BtnPrinGuia.Visible = True
        BtnDifinitivo.Visible = False
        CBSinGuia.Visible = False
        CBConfirmada.Visible = False

        LblTit.Text = "Guia Numero: " & ww45h.I45DocS.ToString() & "  de Fecha: " & ww45h.I45FehS
        Lbl45d.Text = "Agencia de Salida: " & ww45h.I45AgeS & ", Agencia de Destini: " & ww45h.I45AgeD
        DG45p.Visible = False

        Armar_Guia_Carga()
        Comun()
    End Sub
    Private Sub Comun()
        ' No_Comun is set while the form is already open, so a reload into read-only mode does not
        ' open a second dialog.
        If No_Comun Then Exit Sub

        Me.Text = Me.Name & ",  Operador: " & LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim() & ", Nivel: " & LanmedexFact.SegLanmedex.Wp03a.P03aNIV
        ' ShowDialog blocks until the form is closed, so the entry points return only after the
        ' user leaves.
        ShowDialog()
    End Sub
    Private Sub Manejar_Botones()
        If Solo_Consulta Then Exit Sub

        BtnDifinitivo.Visible = True

        Lbl45h.Text = "GUIA DE CARGA" & ControlChars.CrLf
        If ww45h.Existe = False Then
            Lbl45h.Text &= "(Nueva)"
        Else
            Lbl45h.Text &= "Nro.: " & ww45h.I45DocS.ToString()
        End If

        ' The definitive button stays hidden while the guide has no items.
        If ww45h.ww45i.Dt45i.Rows.Count < 1 Then BtnDifinitivo.Visible = False
    End Sub

    Private Sub Ubicar_Solicitudes()
        If Solo_Consulta Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        ' Filter code for Lee_Separar: 0 when no box is checked, 1 for CBSinGuia, 2 for
        ' CBConfirmada; if both are checked, 2 wins because it is assigned last.
        Dim wConta As Integer = 0
        If CBSinGuia.Checked Then wConta = 1
        If CBConfirmada.Checked Then wConta = 2

        HayError = False
        ww45p = New clInv45p
        ww45p.I45Ci3 = ww45h.I45Cia
        ww45p.I45Ag3 = ww45h.I45AgeD
        ww45p.I45Age = ww45h.I45AgeS

        ww45p.Lee_Separar(ww45h.I45AgeS, ww45h.I45AgeD, wConta)
        Mostrar_Solicitudes()
        ' Requests can be added only while the guide header still has status "A".
        If ww45h.I45Sta <> "A" Then BtnAdd.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Mostrar_Solicitudes()
        DG45p.AutoGenerateColumns = False
        DG45p.DataSource = ww45p.Dt45p
        Lbl45d.Text = "Solicitudes Pendientes: " & ww45p.Dt45p.Rows.Count & " Documentos"
    End Sub
    Private Sub Armar_Guia_Carga()
        ' The item list is always rebuilt from storage under the header's company, departure
        ' agency and document number.
        ww45h.ww45i = New clInv45i
        ww45h.ww45i.I45Cia = ww45h.I45Cia
        ww45h.ww45i.I45AgeS = ww45h.I45AgeS
        ww45h.ww45i.I45DocS = ww45h.I45DocS
        ww45h.ww45i.Lee_Uno_i()

        Mostrar_Solicitud(ww45h.ww45i.Dt45i)
    End Sub
    Private Sub Mostrar_Solicitud(ByRef pDt As DataTable)
        DG45i.AutoGenerateColumns = False
        DG45i.DataSource = pDt
        Lbl45hProd.Text = "Lista de Productos en la Guia de Carga: " & pDt.Rows.Count & " Items"
    End Sub
    Private Sub Mostrar_Error()
        ' Clears the error state even when there is no message, which is how the "No" answer in
        ' Generar_Guia_Definitiva just resets the flags.
        If TxtError.Length > 0 Then MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Error)
        TxtError = ""
        HayError = False
    End Sub
#End Region


#Region "Rutinas del Programa"
    Private Sub Agregar_Productos()
        ' Zeroed product keys make the delete filter match every product of Doc_Dst, so the
        ' document's old items are cleared before being loaded again and nothing is duplicated.
        Prd_Tip = 0
        Prd_Cod = 0
        Prd_Prv = 0
        Eliminar_Productos_Del_DT()

        ww45h.ww45i.Lee_Pedido(ww45h.I45Cia, Age_Sal, Age_Dst, Doc_Dst)
        If ww45h.ww45i.Dt46p.Rows.Count > 0 Then
            For Each wFila As DataRow In ww45h.ww45i.Dt46p.Rows
                ww45h.ww45i.Dt45i.ImportRow(wFila)
            Next
            ' AcceptChanges marks the imported rows as unchanged.
            ww45h.ww45i.Dt45i.AcceptChanges()
            BtnDifinitivo.Visible = True
        End If

        Separar_Productos_Mark()
        Mostrar_Solicitud(ww45h.ww45i.Dt45i)
    End Sub
    Private Sub Separar_Productos_Mark()
        Dim wFilas() As DataRow
        ' Stamps every request row of this document with its number in I45DocD, marking it as
        ' taken into the guide.
        wFilas = ww45p.Dt45p.Select("PI45Doc = " & Doc_Dst.ToString())
        If wFilas.Length > 0 Then
            For Each wFila As DataRow In wFilas
                wFila.Item("I45DocD") = Doc_Dst
            Next
            ww45p.Dt45p.AcceptChanges()
        End If
    End Sub
    Private Sub Quitar_Documento()
        Prd_Tip = 0
        Prd_Cod = 0
        Prd_Prv = 0
        Eliminar_Productos_Del_DT()
        ' Unmarks the request by setting I45DocD back to 0 on every row of the document.
        For Each wFila As DataRow In ww45p.Dt45p.Select("PI45Doc = " & Doc_Dst.ToString())
            wFila.Item("I45DocD") = 0
        Next
        ww45p.Dt45p.AcceptChanges()
        If ww45h.ww45i.Dt45i.Rows.Count < 1 Then BtnDifinitivo.Visible = False
    End Sub
    Private Sub Eliminar_Productos_Del_DT()
        ' An empty item table skips both the in-memory delete and the Elimina_Reg45i call.
        If ww45h.ww45i.Dt45i.Rows.Count < 1 Then Exit Sub
        ' Only keys above 0 narrow the filter; for example Doc_Dst 120 with Prd_Cod 7 gives
        ' "I45DocD = 120 And I45Cod = 7".
        Dim wWhere As String = "I45DocD = " & Doc_Dst.ToString()
        If Prd_Tip > 0 Then wWhere &= " And I45Tip = " & Prd_Tip.ToString()
        If Prd_Cod > 0 Then wWhere &= " And I45Cod = " & Prd_Cod.ToString()
        If Prd_Prv > 0 Then wWhere &= " And I45Prv = " & Prd_Prv.ToString()
        Dim wFilas() As DataRow
        wFilas = ww45h.ww45i.Dt45i.Select(wWhere)
        If wFilas.Length > 0 Then
            For Each wFila As DataRow In wFilas
                ww45h.ww45i.Dt45i.Rows.Remove(wFila)
            Next
        End If
        ww45h.ww45i.Dt45i.AcceptChanges()

        ' The same document and product keys, zeros included, are passed on so stored item rows
        ' are removed along with the in-memory ones.
        ww45h.ww45i.Elimina_Reg45i(ww45h.I45Cia, ww45h.I45DocS, Doc_Dst, Prd_Tip, Prd_Cod, Prd_Prv)
    End Sub

    Private Sub Crear_Solicitud()
        Me.Cursor = Cursors.WaitCursor
        HayError = False
        TxtError = ""

        ' Saves the header and its items; any failure is reported through ww45h.HayError and
        ' ww45h.TxtError.
        ww45h.Crear_Solicitud()
        Me.Cursor = Cursors.Default
        If ww45h.HayError Then
            TxtError = ww45h.TxtError
            HayError = True
            Mostrar_Error()
        End If
    End Sub
    Private Sub Generar_Guia_Definitiva()
        ' Stock problems stop the process before the user is even asked to confirm.
        ww45h.Ubica_Falla_Existencia()
        If ww45h.HayError Then
            TxtError = ww45h.TxtError
            HayError = True
            Mostrar_Error()
            Exit Sub
        End If

        TxtError = "Esta Seguro que quiere Crear la Guia de Carga y Generar los Documentos de Transferencia Inter-Agencia ?"
        wResp = MessageBox.Show(TxtError, "Transferencias", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        TxtError = ""
        If wResp = DialogResult.No Then
            Mostrar_Error()
            Exit Sub
        End If

        Crear_Solicitud()
        ' Transfer documents are generated only after the guide itself was saved.
        If ww45h.HayError Then Exit Sub

        Me.Cursor = Cursors.WaitCursor
        ww45h.Generar_41_desde_45h()
        Me.Cursor = Cursors.Default
        ' The failure flag is kept, because the read-only reload below replaces ww45h.
        Dim wFallo As Boolean = ww45h.HayError
        If wFallo Then
            TxtError = ww45h.TxtError
            HayError = True
            Mostrar_Error()
        End If

        ' Company and number are copied first, since Prg_In4601e_Consulta builds a new header
        ' object from storage.
        Dim wCia As Integer = ww45h.I45Cia
        Dim wDoc As Integer = ww45h.I45DocS
        No_Comun = True
        ' The form is reloaded read-only even when generation failed; only the success message is
        ' skipped.
        Prg_In4601e_Consulta(wCia, wDoc)

        If wFallo Then Exit Sub

        TxtError = "Ya puede imprimir la Guia de Carga "
        MessageBox.Show(TxtError, Me.Name, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub Ver_Documento(ByVal pCia As Integer, ByVal pAge As Integer, ByVal pDoc As Integer)
        Dim Obj4605a As New In4605a()
        Obj4605a.In4605a_Doc(pCia, pAge, pDoc)
    End Sub
#End Region

#Region "Eventos Grilla Documentos"
    Private Sub Dg45p_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG45p.CellClick
        If DG45p.RowCount < 1 Then Exit Sub

        Dim wCol As Integer = e.ColumnIndex
        If wCol < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        Dim wColNam As String = DG45p.Columns(wCol).Name.Trim.ToUpper

        ' Agencies, document and status of the clicked request are stored first, because the add
        ' and remove routines read them from these fields.
        Age_Sal = CInt(DG45p.CurrentRow.Cells("PI45AgeS").Value)
        Age_Dst = CInt(DG45p.CurrentRow.Cells("PI45AgeD").Value)
        Doc_Dst = CInt(DG45p.CurrentRow.Cells("PI45Doc").Value)
        Doc_Sta = CStr(DG45p.CurrentRow.Cells("PI45Sta").Value)

        If wColNam = "PI45DOC" Then
            Ver_Documento(ww45p.I45Cia, Age_Dst, Doc_Dst)
            Exit Sub
        End If

        If wColNam = "BTNELIP" Then
            Quitar_Documento()
            Exit Sub
        End If

        If wColNam = "BTNADD" Then
            Agregar_Productos()
            Exit Sub
        End If

    End Sub
    Private Sub Dg45p_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DG45p.CellFormatting
        Dim wNomCol As String = DG45p.Columns(e.ColumnIndex).Name.Trim().ToUpper()
        Dim wCampo As String
        ' Status cells show no text, only a color: a null or blank status, or any value up to "B",
        ' is yellow, "C" orange, "D" yellow-green, and anything after "D" maroon.
        If wNomCol = "PI45STA" Then
            If IsDBNull(e.Value) Then e.Value = " "
            wCampo = CStr(e.Value)

            wAnterior = wCampo
            e.Value = " "
            If wCampo <= "B" Then e.CellStyle.BackColor = Color.Yellow
            If wCampo = "C" Then e.CellStyle.BackColor = Color.Orange
            If wCampo = "D" Then e.CellStyle.BackColor = Color.YellowGreen
            If wCampo > "D" Then e.CellStyle.BackColor = Color.Maroon
        End If

        If wNomCol = "PI45DOC1" Then
            If IsDBNull(e.Value) Then e.Value = " "
            wCampo = CStr(e.Value)
            If wCampo.Length < 1 Then wCampo = " "

            e.Value = " "
            ' A value of exactly "0" is yellow; any other value, including a null or empty one, is
            ' yellow-green.
            If wCampo = "0" Then
                e.CellStyle.BackColor = Color.Yellow
            Else
                e.CellStyle.BackColor = Color.YellowGreen
            End If
        End If
    End Sub
#End Region
#Region "BOTON: Sin Guia"
    Private Sub CBSinGuia_CheckedChanged(sender As Object, e As EventArgs) Handles CBSinGuia.CheckedChanged
        ' Changing the checkbox reloads the pending requests with the new filter code.
        Ubicar_Solicitudes()
    End Sub
#End Region
#Region "Eventos Grilla Documento Detalles"
    Private Sub Dg45i_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG45i.CellClick
        If DG45i.RowCount < 1 Then Exit Sub

        Dim wCol As Integer = e.ColumnIndex
        If wCol < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        Dim wColNam As String = DG45i.Columns(wCol).Name.Trim.ToUpper

        ' The clicked item's document and product keys are stored in the shared fields before the
        ' column is checked.
        Doc_Dst = CInt(DG45i.CurrentRow.Cells("I45DocD").Value)
        Prd_Tip = CInt(DG45i.CurrentRow.Cells("I45Tip").Value)
        Prd_Cod = CInt(DG45i.CurrentRow.Cells("I45Cod").Value)
        Prd_Prv = CInt(DG45i.CurrentRow.Cells("I45Prv").Value)

        If wColNam = "I45DOCD" Then
            Ver_Documento(ww45h.I45Cia, ww45h.I45AgeD, Doc_Dst)
            Exit Sub
        End If
    End Sub
#End Region

#Region "Botones Principales"
    Private Sub BtnPrinGuia_Click(sender As Object, e As EventArgs) Handles BtnPrinGuia.Click
        Me.Cursor = Cursors.WaitCursor

        Dim wImprimir As New RptIn4601e()

        ' The form is hidden while the report prints and shown again afterwards.
        Me.Visible = False
        wImprimir.Imprimir(ww45h)
        Me.Visible = True
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub BtnDifinitivo_Click(sender As Object, e As EventArgs) Handles BtnDifinitivo.Click
        ' A guide whose status is no longer "A" cannot be made definitive again, so the button is
        ' hidden instead.
        If ww45h.I45Sta <> "A" Then
            BtnDifinitivo.Visible = False
            Exit Sub
        End If

        Generar_Guia_Definitiva()
    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Ubicar_Solicitudes()
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        ' Leaving the form saves the guide first; a failed save shows its error, but the form
        ' closes anyway.
        Crear_Solicitud()
        Me.Close()
    End Sub
#End Region

End Class
