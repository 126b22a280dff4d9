' Presents a modal list of divisions and hands back the one the user picks. The shared
' FacDTMem.wwD01 is loaded only if it is still Nothing, and its Dt02 table is bound to the grid.
' ConsultaDIV02 blocks in ShowDialog until the form closes. A click in the column bound to
' "BtnSel" fills RetornoDI0206a and closes the form, so callers read RetornoDI0206a after
' ConsultaDIV02 returns; it stays Nothing when the form closes without a pick.
Imports LanmedexFact

Public Class DI0206a
    ' ---------------------------------------------------------------
    '    SELECCION DE DIVISIONES
    ' ---------------------------------------------------------------


    Public RetornoDI0206a As RetornoDI0206a = Nothing

    Public Sub ConsultaDIV02()

        'Consulta para seleccionar Divisiones
        If FacDTMem.wwD01 Is Nothing Then FacDTMem.CargarDiv()

        ' Only the designer's columns appear, each bound to Dt02 through its DataPropertyName.
        DG_Div02.AutoGenerateColumns = False
        DG_Div02.DataSource = FacDTMem.wwD01.Dt02
        Me.ShowDialog()
    End Sub

    Private Sub Dg_Div02_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Div02.CellClick
        ' Clicks on a column header arrive with RowIndex -1 and are ignored.
        If DG_Div02.RowCount = 0 OrElse e.RowIndex < 0 Then Exit Sub
        If DG_Div02.CurrentRow.Index < 0 Then Exit Sub

        If DG_Div02.Columns(DG_Div02.CurrentCell.ColumnIndex).DataPropertyName = "BtnSel" Then

            ' A fresh result object is built on each pick.
            RetornoDI0206a = New RetornoDI0206a

            RetornoDI0206a.D02CIA = CInt(DG_Div02.CurrentRow.Cells("D02Cia").Value.ToString)
            RetornoDI0206a.D01NRO = CInt(DG_Div02.CurrentRow.Cells("D01Nro").Value.ToString)
            RetornoDI0206a.D01NAM = DG_Div02.CurrentRow.Cells("D01Nam").Value.ToString

            Me.Close()


        End If
    End Sub
End Class

''' <summary>
''' Carries the picked row's company, division number and name back to the caller.
''' </summary>
Public Class RetornoDI0206a
    Public D02CIA As Integer
    Public D01NRO As Integer
    Public D01NAM As String
End Class
