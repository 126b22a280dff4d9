' Shows Sag02 rows from ClSag02 in the DGS02 grid and, on a click in the BtnVer column, opens
' Sa0306 for the chosen row. Prg_Sa0201 must run first, since it creates the shared wws2 object
' that the click handler fills and Ver_Tablas passes on.
Imports System.Windows.Forms

Public Class Sa0201
    Dim wws2 As ClSag02 = Nothing

    Public Sub Prg_Sa0201()

        '-------( Leo Sag02 )
        wws2 = New ClSag02
        wws2.Lee_Sag02()

        '-------( Cargo Grill )
        DGS02.AutoGenerateColumns = False
        DGS02.DataSource = wws2.Dts2

        '-------( Despliego Form )
        Me.ShowDialog()

    End Sub

    Private Sub Ver_Tablas()

        wws2.Ubicar_En_Dt(wws2.S2Libr)
        ' Sa0306 opens only if Ubicar_En_Dt leaves Existe True.
        If wws2.Existe = False Then Exit Sub

        Dim frm As New Sa0306
        frm.Prg_Sa0306(wws2)

    End Sub


    '************************** Botones de Grilla *************************
    Private Sub DGS02_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGS02.CellClick
        If DGS02.Rows.Count < 1 Then Exit Sub
        Dim iRow As Integer = e.RowIndex
        Dim iCol As Integer = e.ColumnIndex

        ' Clicks on header cells give an index of -1.
        If iRow < 0 Then Exit Sub
        If iCol < 0 Then Exit Sub

        Select Case DGS02.Columns(iCol).Name.Trim.ToUpper
            Case "BTNVER"
                wws2.S2Syst = DGS02.CurrentRow.Cells("S2Syst").Value
                wws2.S2Libr = DGS02.CurrentRow.Cells("S2Libr").Value
                Ver_Tablas()

        End Select

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
