''' <summary>
''' Shows a modal screen for querying concept or memo records, filtered by a numeric code or an
''' uppercase name, with two radio options that change which records the search returns. MantCh0701c
''' sets the titles, runs a first search if text was passed in, and opens the dialog. Buscadatos
''' replaces the shared wC07 object on every search and binds its Dt07 table to the grid. The grid
''' buttons and the bulk-delete button all work through the wC07 left by the last search, and after
''' a delete they rebuild the grid by calling Buscadatos again.
''' </summary>
Public Class Ch0701c
    ''' <summary>
    ''' Holds the filter and result table from the last search; the grid handlers also overwrite its
    ''' C07Cod and C07Nom before each read.
    ''' </summary>
    Private wC07 As clCon07 = Nothing

    Private PrgTitulo As String
    Private HayError As Boolean
    Private TxtError As String
    Private wResp As System.Windows.Forms.DialogResult

    Public Sub MantCh0701c(pTexto As String)
        PrgTitulo = Me.Name & ": Consulta Conceptos o memos"
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblTit.Text = LblTit.Text & vbCrLf & SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        HayError = False
        ' The text passed in becomes the name filter, and a search runs at once only when it is
        ' non-blank; otherwise the grid stays empty until the user searches.
        TxtNam.Text = pTexto.Trim.ToUpper
        If TxtNam.Text <> "" Then Buscadatos()
        If Not HayError Then
            ' The delete-all button starts hidden; only the RadioBCero click, for a level 0
            ' operator, shows it.
            BtnEliminar.Visible = False
            Me.ShowDialog()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Buscadatos()
        Me.Cursor = Cursors.WaitCursor
        wC07 = New clCon07
        wC07.C07Cod = 0
        ' A code takes priority: with code 15 and name "IVA", the name box is cleared and only
        ' code 15 is searched.
        If TxtCod.Text.Length > 0 Then wC07.C07Cod = CInt(TxtCod.Text)
        If wC07.C07Cod > 0 Then
            TxtNam.Text = ""
        Else
            wC07.C07Nom = TxtNam.Text.Trim.ToUpper
        End If
        wC07.VerTodas = False
        If RadioBTodos.Checked Then wC07.VerTodas = True
        ' With neither filter, the user must confirm the full read; answering No returns before
        ' reading, so the grid keeps its previous rows.
        If wC07.C07Cod = 0 And wC07.C07Nom.Length < 1 Then
            TxtError = "Usted NO coloco ningun  FILTRO  de busqueda, esto se traera TODOS los registros del archivode Conceptos y puede ser muy lento. " & vbCrLf & "Esta SEGURO que desea ejecutar la consulta ? "
            wResp = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If wResp = System.Windows.Forms.DialogResult.No Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        End If
        wC07.LeeReg_UsoTot()
        DGCon07a.DataSource = wC07.Dt07
        ' The per-row delete column is shown only when RadioBTodos is not checked.
        If RadioBTodos.Checked Then
            DGCon07a.Columns.Item("BtnDel").Visible = False
        Else
            DGCon07a.Columns.Item("BtnDel").Visible = True
        End If
        LblCanReg.Text = "Registros: " & wC07.Dt07.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

	Private Sub Ver_Agrupar(pCod As Integer)
		Me.Cursor = Cursors.WaitCursor
		Dim wDlg As New Ch0701u
		wDlg.MantCh0701u(pCod)
		Me.Cursor = Cursors.Default
	End Sub

    Private Sub DGCon07a_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGCon07a.CellClick
        ' Header clicks give RowIndex -1 and are ignored; column names are compared in uppercase,
        ' so the designer's casing does not matter.
        If DGCon07a.RowCount > 0 AndAlso e.RowIndex >= 0 Then
            Dim wCol = e.ColumnIndex
            If wCol >= 0 Then
                Select Case DGCon07a.Columns(wCol).Name.Trim.ToUpper
                    Case "BTNVER"
                        Ver_Agrupar(DGCon07a.CurrentRow.Cells("C07COD").Value)
                    Case "BTNSEL"
                        wC07.Lee_Un_Codigo(DGCon07a.CurrentRow.Cells("C07COD").Value)
                    Case "BTNMOD"
                        ' Rereads by code alone, with the name cleared, so the edit dialog opens
                        ' only for a record that still exists.
                        wC07.C07Cod = DGCon07a.CurrentRow.Cells("C07COD").Value
                        wC07.C07Nom = ""
                        wC07.LeeReg()
                        If Not wC07.Existe Then
                            TxtError = "El Concepto o MEMO codigo: " & DGCon07a.CurrentRow.Cells("C07COD").Value & vbCrLf & "No existe en la base de datos. Refresque la informacion que ve en pantalla"
                            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End If
                        Dim wDlg As New Ch0701m
                        wDlg.MantCh0701m(wC07)
                    Case "BTNDEL"
                        wC07.Lee_Un_Codigo(DGCon07a.CurrentRow.Cells("C07COD").Value)
                        If Not wC07.Existe Then Exit Sub
                        TxtError = "Esta SEGURO que desea ELIMINAR el Registro Numero: " & wC07.C07Cod
                        Dim wRta As DialogResult = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                        If wRta = System.Windows.Forms.DialogResult.Yes Then
                            wC07.EliminaReg()
                            ' Refreshes with whatever the filter boxes hold now, which may raise
                            ' the no-filter prompt again.
                            Buscadatos()
                        End If
                    Case Else
                        'nada
                End Select
            End If
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        Buscadatos()
    End Sub

    Private Sub TxtCod_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCod.KeyPress
        Dim wKey As Char = e.KeyChar
        ' Only digits and Backspace are accepted, so typed letters never reach the CInt calls on
        ' TxtCod.
        If (wKey >= "0"c AndAlso wKey <= "9"c) Or wKey = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub RadioBTodos_Click(sender As Object, e As EventArgs) Handles RadioBTodos.Click
        Buscadatos()
        BtnEliminar.Visible = False
    End Sub

    Private Sub RadioBCero_Click(sender As Object, e As EventArgs) Handles RadioBCero.Click
        If RadioBCero.Checked Then
            Buscadatos()
            ' The bulk delete is offered only in this mode and only to a level 0 operator.
            If SaguComun.SegSagu.Wp03a.P03aNIV = 0 Then BtnEliminar.Visible = True
        End If
    End Sub

    Private Sub BtnEliminar_Click(sender As Object, e As EventArgs) Handles BtnEliminar.Click
        Dim wRta As DialogResult
        ' Does nothing when the last search returned no rows.
        If wC07.Dt07.Rows.Count < 1 Then Exit Sub
        TxtError = "Esta SEGURO que desea ELIMINAR TODOS los Registros NO Utilizados ? "
        wRta = MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If wRta = System.Windows.Forms.DialogResult.Yes Then
            ' Bulk delete uses the filter of the list shown: the code box, else the text box.
            wC07.C07Cod = 0
            If TxtCod.Text.Length > 0 Then wC07.C07Cod = CInt(TxtCod.Text)
            ' Unlike Buscadatos, the name is kept here even when a code is given.
            wC07.C07Nom = TxtNam.Text.Trim.ToUpper
            wC07.LeeReg_ParaEliminar()
            Buscadatos()
        End If
    End Sub

End Class
