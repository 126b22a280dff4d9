''' <summary>
''' Automatic vouchers of the company (Con16 with their Con17 lines): Ch1601a changes one, and a
''' voucher can be deleted with its lines.
''' </summary>
Public Class Ch1601
    ''' <summary>
    ''' Replaced on each reload; its Dt16 feeds the grid.
    ''' </summary>
    Private ww16 As clCon16 = Nothing
    ''' <summary>
    ''' Caption of the delete confirmation box.
    ''' </summary>
    Private PrgTitulo As String
    Private TxtError As String = ""

    ''' <summary>
    ''' Loads the list, opens modally, and returns "Ok" after closing.
    ''' </summary>
    Public Function ContCh1601() As String
        PrgTitulo = Me.Name & ": Comprobantes Automaticos "
        Me.Text = Me.Name + ",  Operador: " + SaguComun.SegSagu.Wp03a.P03aNombre.Trim + ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        LblCia.Text = SaguComun.ConDTMem.wCon01c.C01Nom.Trim
        Buscar_Con16Cpb()
        Me.ShowDialog()
        Return "Ok"
    End Function

    ''' <summary>
    ''' Read with no key set on a new object, so each reload shows current data after a change or
    ''' delete.
    ''' </summary>
    Private Sub Buscar_Con16Cpb()
        ww16 = New clCon16
        ww16.LeeReg()
        DgCon16.AutoGenerateColumns = False
        DgCon16.DataSource = ww16.Dt16
        LblCanReg.Text = "Reg.: " & ww16.Dt16.Rows.Count
    End Sub

    ''' <summary>
    ''' Ignores the header row and the first column; only the BTNMOD and BTNDEL button columns act.
    ''' </summary>
    Private Sub DgCon16_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgCon16.CellClick
        If DgCon16.RowCount < 1 Then Exit Sub
        If e.RowIndex < 0 OrElse e.ColumnIndex < 1 Then Exit Sub
        Dim ColName As String = DgCon16.Columns(e.ColumnIndex).Name.Trim.ToUpper
        If ColName <> "BTNMOD" And ColName <> "BTNDEL" Then Exit Sub
        Dim wUno As New clCon16
        ' The voucher is read again by id; a voucher no longer there is skipped.
        wUno.C16IdeCpb = CInt(DgCon16.CurrentRow.Cells("C16IdeCpb").Value)
        wUno.LeeReg()
        If Not wUno.Existe Then Exit Sub
        If ColName = "BTNMOD" Then
            Me.Visible = False
            Dim wFrm As New Ch1601a
            wFrm.ConCh1601a(wUno)
            Me.Visible = True
        Else
            ' The prompt states the id and the line count (C16Can) of the voucher read.
            TxtError = "Esta SEGURO que desea ELIMINAR el Comprobante Automatico I.D.: " & wUno.C16IdeCpb & " y sus " & wUno.C16Can & " lineas ?"
            If MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' The lines (clCon17 with this voucher's id and C17IdeMov 0) are deleted first,
                ' then the header.
                Dim w17 As New clCon17
                w17.C17IdeCpb = wUno.C16IdeCpb
                w17.C17IdeMov = 0
                w17.EliminaReg()
                wUno.EliminaReg()
            End If
            TxtError = ""
        End If
        ' The list is reloaded after either action, including when deletion was declined.
        Buscar_Con16Cpb()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
