' A modal picker that lists inventory transactions from the shared in-memory table ClinDTMem.wp05,
' can filter them by document type, and hands back the chosen row. PrgIN0506a loads the table if
' it is not yet loaded, presets the document combo and shows the form. Changing the combo, or
' pressing BtnEnter, rebuilds the view through LeeInv05. When a row's select button is clicked,
' RetornoIN0506a is filled and the form closes, so the caller reads it after ShowDialog returns.
' If the form closes any other way, RetornoIN0506a stays Nothing.
Imports LanmedexComun

Public Class In0506a
    Public RetornoIN0506a As RetornoIN0506a = Nothing
    Dim PrgTitulo As String = " - Consulta Transacciones"
    Dim wQueVer As Integer = 0

    Public Sub PrgIN0506a(pDoc As Integer)
        Me.Text = Me.Name & ",  Operador: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Nivel:" & SegLanmedex.Wp03a.P03aNIV
        If ClinDTMem.wp05 Is Nothing Then
            ClinDTMem.CargarInv05()
        End If
        ' Values above 5 are capped at 5, the highest combo index this form expects.
        If pDoc > 5 Then pDoc = 5
        BoxDOC.SelectedIndex = pDoc
        ' A preset document type (above 0) is locked, while 0 lets the user choose.
        If pDoc > 0 Then BoxDOC.Enabled = False
        Me.ShowDialog()
    End Sub

    Private Sub LeeInv05()
        Me.Cursor = Cursors.WaitCursor
        ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.Dt05t.Copy
        ' When wQueVer is 0, the full copy made above is kept, so all rows show.
        If wQueVer > 0 Then
            Dim xFiltro As String = "I05Doc = " & wQueVer
            ClinDTMem.wp05.wr = ClinDTMem.wp05.Dt05t.Select(xFiltro)
            If ClinDTMem.wp05.wr.Count > 0 Then
                ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.wr.CopyToDataTable
            Else
                ' Clone gives an empty table with the same columns, because CopyToDataTable throws
                ' when there are no rows.
                ClinDTMem.wp05.Dt05v = ClinDTMem.wp05.Dt05t.Clone
            End If
        End If
        ' Only the columns defined in the designer are shown.
        DGInv05.AutoGenerateColumns = False
        DGInv05.DataSource = ClinDTMem.wp05.Dt05v
        TxtCanReg.Text = ClinDTMem.wp05.Dt05v.Rows.Count
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnter.Click
        LeeInv05()
    End Sub


    Private Sub DgInv05_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGInv05.CellClick
        Dim x As Integer = e.ColumnIndex
        Dim y As Integer = e.RowIndex
        ' Header clicks report an index of -1.
        If x < 0 Then
            Exit Sub
        End If
        If y < 0 Then
            Exit Sub
        End If
        Dim wColumna = Me.DGInv05.Columns(x).Name.Trim.ToUpper
        Select Case wColumna
            Case "BTNSEL"
                RetornoIN0506a = New RetornoIN0506a
                RetornoIN0506a.I05Trn = CInt(DGInv05.CurrentRow.Cells("I05Trn").Value.ToString)
                RetornoIN0506a.I05Nom = DGInv05.CurrentRow.Cells("I05Nom").Value.ToString
                RetornoIN0506a.I05Abr = DGInv05.CurrentRow.Cells("I05Abr").Value.ToString
                Me.Close()
            Case Else

        End Select
    End Sub
    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    Private Sub BoxDoc_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BoxDOC.SelectedIndexChanged
        Dim wDoc As String = BoxDOC.Text
        ' The first character of the item text is the document number, so an item such as "3 ..."
        ' filters on I05Doc = 3.
        wDoc = wDoc.Substring(0, 1)
        wQueVer = CInt(wDoc)
        LeeInv05()
    End Sub
End Class

Public Class RetornoIN0506a
    Public I05Trn As Integer
    Public I05Nom As String
    Public I05Abr As String
End Class
