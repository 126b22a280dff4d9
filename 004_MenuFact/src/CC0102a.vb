Imports SaguFact

''' <summary>
''' Customers whose Cedula/RIF number (C01Rf2) is shared by more than one code, with how many
''' AR documents, sales and inventory documents each code has, so the operator can see which
''' code is in use before changing or retiring the others.
''' </summary>
Public Class CC0102a
    Dim ww01 As clClt01 = Nothing
    Dim PrgTitulo As String = "CC0102a: CLIENTES Duplicados por RIF "
    Dim TxtError As String = ""

    ''' <summary>
    ''' Entry point from the customers menu. Blocks until the form closes.
    ''' </summary>
    Public Sub Prg_CC0102a()
        Me.Text = Me.Name & ", Operador: " & SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SegSagu.Wp03a.P03aNIV
        Buscar()
        Me.ShowDialog()
    End Sub

    Private Sub Buscar()
        Me.Cursor = Cursors.WaitCursor
        ww01 = New clClt01
        ww01.Lee_Dup_Rif()
        DgClt01.AutoGenerateColumns = False
        DgClt01.DataSource = ww01.DtDu
        LblCanReg.Text = "Clientes: " & ww01.DtDu.Rows.Count
        Me.Cursor = Cursors.Default
        If Not ww01.Existe Then
            TxtError = "No hay Clientes con el mismo Numero de Cedula o RIF"
            MessageBox.Show(TxtError, PrgTitulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' "Ver" opens the read-only view CC0105b, "Mod." the record maintenance CC0101a; the list is
    ''' read again after a change.
    ''' </summary>
    Private Sub DgClt01_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgClt01.CellClick
        If e.ColumnIndex < 0 Or e.RowIndex < 0 Then Exit Sub
        Dim wCol As String = DgClt01.Columns(e.ColumnIndex).Name.Trim.ToUpper
        Dim wClt As Integer = DgClt01.CurrentRow.Cells("C01Cod").Value
        If wCol = "BTNVER" Then
            Me.Visible = False
            Dim wwF As New CC0105b
            wwF.FactCC0105b(wClt)
            Me.Visible = True
            Exit Sub
        End If
        If wCol = "BTNMOD" Then
            Dim wwC As New clClt01
            wwC.C01Cod = wClt
            wwC.LeeReg()
            If Not wwC.Existe Then Exit Sub
            Me.Visible = False
            Dim wwM As New CC0101a
            wwM.MantClt01A(wwC)
            Me.Visible = True
            Buscar()
        End If
    End Sub

    Private Sub BtnRef_Click(sender As Object, e As EventArgs) Handles BtnRef.Click
        Buscar()
    End Sub

    Private Sub BtnExcel_Click(sender As Object, e As EventArgs) Handles BtnExcel.Click
        If DgClt01.RowCount < 1 Then Exit Sub
        Me.Cursor = Cursors.WaitCursor
        HsUtil.DgToExcel.HojaDeExcel(Conex.parSistema, DgClt01, "CC0102a")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
