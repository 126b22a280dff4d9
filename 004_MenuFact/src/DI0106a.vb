''' <summary>
''' Modal picker over the cached table FacDTMem.wwD01.Dt01: callers run ConsultaDIV01, and once it
''' returns they read RetornoDI0106a, which stays Nothing unless a click on the "BtnSel" column
''' copied that row's D01Nro and D01Nam.
''' </summary>
Public Class DI0106a
    Public RetornoDI0106a As RetornoDI0106a = Nothing

    Public Sub ConsultaDIV01()
        ' Loads the table only on first use, and later calls reuse it.
        If LanmedexFact.FacDTMem.wwD01 Is Nothing Then
            LanmedexFact.FacDTMem.CargarDiv()
        End If
        DG_Div01.AutoGenerateColumns = False
        DG_Div01.DataSource = LanmedexFact.FacDTMem.wwD01.Dt01
        ' Blocks until Me.Close.
        Me.ShowDialog()
    End Sub

    Private Sub Dg_Div01_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Div01.CellClick
        ' Header clicks arrive with RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        If DG_Div01.RowCount > 0 Then
            If DG_Div01.CurrentRow.Index >= 0 Then
                If DG_Div01.Columns(DG_Div01.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then
                    RetornoDI0106a = New RetornoDI0106a
                    RetornoDI0106a.D01NRO = CInt(DG_Div01.CurrentRow.Cells("D01Nro").Value.ToString)
                    RetornoDI0106a.D01NAM = DG_Div01.CurrentRow.Cells("D01Nam").Value.ToString
                    Me.Close()
                Else
                End If
            Else
            End If
        Else
        End If

    End Sub

End Class

Public Class RetornoDI0106a

    Public D01NRO As Int32
    Public D01NAM As String

End Class
