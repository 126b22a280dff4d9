' Shows a modal list of in-memory transactions, filtered by the category picked in a combo box,
' and lets the user choose one or open its detail. PrgIN0506b loads the shared tables if needed,
' preselects the category, binds the grid and then blocks in ShowDialog. Changing the category,
' searching or reloading all rebind the grid through LeeInv05 and Arma_Filtro. After the dialog
' closes, callers read RetornoIN0506b.
Imports SaguFact

Public Class IN0506b
    ''' <summary>
    ''' Stays Nothing unless a row's select button is clicked, so a caller can tell a closed dialog
    ''' from a choice.
    ''' </summary>
    Public RetornoIN0506b As RetornoIN0506b = Nothing
    Private wr() As DataRow
    Private Programa As String = "IN0506b"
    Private PrgTitulo As String = " - Consulta Transacciones"
    Private TxtError As String = ""
    Private TrnRango As Integer = 0    '-- 0-todas, 1-inventario, 2-facturacion, 3-cxc
    Private DocRango As Integer = 0  'si trae 1,2,3, para mostrar el documento
    ''' <summary>
    ''' While true, the combo-box change handler returns early, so setting SelectedIndex during
    ''' setup does not load the grid twice.
    ''' </summary>
    Private TodaviaNO As Boolean = True

    Public Function PrgIN0506b(ByVal pRango As Integer, Optional ByVal pDocum As Integer = 0) As String
        Me.Text = Me.Name & " " & Me.Text.Trim & ",  Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel:" & SegSagu.Wp03a.P03aNIV

        ' Loads the transaction tables only on first use and reuses the shared copy afterwards.
        If FacDTMem.ww05a Is Nothing Then FacDTMem.CargarInv05(0)

        '-- Rango de la Transaccion o Todas
        TrnRango = pRango            '-- 0-todas, 1-inventario, 2-facturacion, 3-cobranza
        DocRango = pDocum

        '-- Inicializar Datos
        TodaviaNO = True
        BoxTRN.SelectedIndex = TrnRango    '-- 0-todas, 1-inventario, 2-facturacion, 3-cobranza
        TodaviaNO = False
        ' LeeInv05 rereads TrnRango from the first character of the selected item, so pRango
        ' matters only through the index set above.
        LeeInv05()

        '-- Llamada a pantalla
        Me.ShowDialog()

        Return "OK"
    End Function

    Private Sub LeeInv05()
        Me.Cursor = Cursors.WaitCursor
        TrnRango = CInt(BoxTRN.SelectedItem.Substring(0, 1))    '-- 0-todas, 1-inventario, 2-facturacion, 3-cobranza
        ' Only one table is bound; for example, an item starting with "2" binds Dt05f, and any
        ' digit above 3 binds Dt05n.
        If TrnRango = 0 Then Call Arma_Filtro(FacDTMem.ww05a.Dt05t)
        If TrnRango = 1 Then Call Arma_Filtro(FacDTMem.ww05a.Dt05i)
        If TrnRango = 2 Then Call Arma_Filtro(FacDTMem.ww05a.Dt05f)
        If TrnRango = 3 Then Call Arma_Filtro(FacDTMem.ww05a.Dt05c)
        '-- 0-todas, 1-inventario, 2-facturacion, 3-cobranza, 4-n/db. n/cr
        If TrnRango > 3 Then Call Arma_Filtro(FacDTMem.ww05a.Dt05n)
        Me.Cursor = Cursors.Default
    End Sub


    Private Sub Arma_Filtro(ByRef pDt As DataTable)
        ' A missing table leaves the grid and the count label unchanged.
        If pDt Is Nothing Then Exit Sub
        LblCanReg.Text = "Reg.: " & pDt.Rows.Count
        ' Grid columns come from the designer and bind by DataPropertyName, so other table columns
        ' stay hidden.
        DGInv05.AutoGenerateColumns = False
        DGInv05.DataSource = pDt
    End Sub

    Private Sub VerDetalle(ByRef pTrn As Integer)
        FacDTMem.ww05a.UbicarEnDtTodas(pTrn)
        ' UbicarEnDtTodas sets Existe, and the detail form opens only when the transaction is
        ' found.
        If FacDTMem.ww05a.Existe Then
            Dim xf As New IN0505a
            xf.FactIn0505a(FacDTMem.ww05a)
        End If
    End Sub

    '-----------------------------------------------------------------------------
    ' Opciones de Consulta de Transacciones
    '-----------------------------------------------------------------------------
    Private Sub CMDBuscar_Click(sender As Object, e As EventArgs) Handles CMDBuscar.Click
        Call LeeInv05()
    End Sub

    Private Sub DgInv05_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGInv05.CellClick

        '-- Ningun Registro.
        If DGInv05.RowCount <= 0 Then Exit Sub
        ' Header clicks report index -1.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

        If DGInv05.Columns(e.ColumnIndex).DataPropertyName = "BtnSel" Then

            RetornoIN0506b = New RetornoIN0506b

            RetornoIN0506b.I05Trn = CInt(DGInv05.Rows(e.RowIndex).Cells("I05Trn").Value.ToString)
            RetornoIN0506b.I05Nom = DGInv05.Rows(e.RowIndex).Cells("I05Nom").Value.ToString
            Me.Close()

        ElseIf DGInv05.Columns(e.ColumnIndex).DataPropertyName = "BtnVer" Then

            Call VerDetalle(DGInv05.Rows(e.RowIndex).Cells("I05Trn").Value)

        End If

    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BoxTrn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxTRN.SelectedIndexChanged
        If TodaviaNO Then Exit Sub
        TxtTrn1.Text = BoxTRN.SelectedItem.Substring(0, 1)
        TrnRango = CInt(TxtTrn1.Text)
        Call LeeInv05()
    End Sub

    Private Sub BtnRecarga_Click(sender As Object, e As EventArgs) Handles BtnRecarga.Click
        ' Rebuilds the in-memory tables from source and then rebinds the current category.
        FacDTMem.CargarInv05(0)
        Call LeeInv05()
        TxtError = "Las Transacciones se Recargaron en Memoria."
        MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
