''' <summary>
''' A modal picker for the type table ww10t. ConsultaInv10 shows the operator's name and level in
''' the title, loads the shared table on first use, binds grid Dg10 to it and opens the dialog. A
''' click on a row's BTNSEL button copies that row's I10TIP and I10NAM into RetornoIN1006a and
''' closes the form. Callers read that field after ShowDialog returns.
''' </summary>
Public Class IN1006a
    Public RetornoIN1006a As RetornoIN1006a = Nothing
    'ww10t----------------------------------------------------------------------------
    Public Sub ConsultaInv10()
        Text = Name + ", Operador: " + LanmedexFact.SegLanmedex.Wp03a.P03aNombre.Trim + ",  Nivel: " + LanmedexFact.SegLanmedex.Wp03a.P03aNIV.ToString
        If LanmedexFact.FacDTMem.ww10t Is Nothing Then
            LanmedexFact.FacDTMem.CargarInv10Tip()
        End If
        Dg10.AutoGenerateColumns = False
        ' Columns are not generated, so the designer's columns must be named I10TIP and I10NAM for
        ' the select handler to read them.
        Dg10.DataSource = LanmedexFact.FacDTMem.ww10t.DT10
        ShowDialog()
    End Sub
    'ww10t----------------------------------------------------------------------------

    Private Sub DG10_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles Dg10.CellClick
        Dim Pos0 As Integer
        Dim NomCol As String
        Dim I10VNV As Decimal = 0
        '-------------------------------------------------------------------------------
        Pos0 = e.ColumnIndex
        ' A click on the row header gives column index -1.
        If Pos0 < 0 Then
            Exit Sub
        End If
        NomCol = Dg10.Columns(Pos0).Name.Trim.ToUpper
        If Not Dg10.RowCount > 0 Then
            Exit Sub
        End If
        ' A click on a column header gives row index -1.
        If e.RowIndex < 0 OrElse Dg10.CurrentRow.Index < 0 Then
            Exit Sub
        End If
        If NomCol = "BTNSEL" Then
            'Boton SELECCIONAR-------------------------------------------------------------------------
            RetornoIN1006a = New RetornoIN1006a
            ' The cell value is read as text and then converted to an integer.
            RetornoIN1006a.I10TIP = CInt(Dg10.CurrentRow.Cells("I10TIP").Value.ToString)
            RetornoIN1006a.I10NAM = Dg10.CurrentRow.Cells("I10NAM").Value.ToString
            Me.Close()
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
Public Class RetornoIN1006a
    Public I10TIP As Integer
    Public I10NAM As String
End Class
