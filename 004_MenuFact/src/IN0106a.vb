''' <summary>
''' Shows the shared in-memory company table Dt01 in a modal grid and waits in ShowDialog until the
''' form closes. A click on the BtnSel column fills RetornoIN0106a from the current row and closes
''' the form. BtnVer opens the IN0105a detail for that row's I01CIA. RetornoIN0106a stays Nothing
''' unless a row was selected, so callers check it once ConsultaINV01CIA returns.
''' </summary>
Public Class IN0106a
    Public RetornoIN0106a As RetornoIN0106a = Nothing
    Public Sub ConsultaINV01CIA()
        Me.Text = Me.Text + ", Sistema: " + Me.Name
        ' Turning column generation off keeps only the designer's columns, whose DataPropertyName
        ' values (BtnSel, BtnVer) pick the click action.
        DGInv01.AutoGenerateColumns = False
        DGInv01.DataSource = LanmedexFact.FacDTMem.ww01a.Dt01
        Me.ShowDialog()
    End Sub

    Private Sub VerDetalle(pCia As Integer)
        Dim frmIn01 As IN0105a = New IN0105a
        Dim xCadena As String
        ' The Integer company code is converted implicitly to text before it is passed on.
        xCadena = pCia
        frmIn01.PrgIn0105a(xCadena)

    End Sub
    Private Sub DgInv01_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGInv01.CellClick

        If DGInv01.RowCount > 0 Then
            ' Negative indices come from header clicks, which are ignored.
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                Select Case DGInv01.Columns(e.ColumnIndex).DataPropertyName
                    Case "BtnSel"
                        RetornoIN0106a = New RetornoIN0106a()                 ' Envía Valores (Seleccionados)- Constructor de la clase RetornoIN0106a
                        RetornoIN0106a.I01CIA = DGInv01.CurrentRow.Cells("I01CIA").Value
                        RetornoIN0106a.I01NOM = DGInv01.CurrentRow.Cells("I01NOM").Value.ToString
                        RetornoIN0106a.I01USO = DGInv01.CurrentRow.Cells("I01USO").Value
                        Me.Close()

                    Case "BtnVer"
                        VerDetalle(DGInv01.CurrentRow.Cells("I01CIA").Value)

                    Case Else
                End Select
            Else

            End If
        Else

        End If
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


End Class


' <summary>
'  CLASE DE RETORNO DE VALORES AL CLOSE DE IN0106A
' </summary>

Public Class RetornoIN0106a
    Public I01CIA As Integer
    Public I01NOM As String
    Public I01USO As Integer

    Public Sub New()
        MyBase.New()
    End Sub


End Class
