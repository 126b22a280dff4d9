' Shows a modal list of tables for the module in the ClSag02 passed in, filtered by TxtTabla, and
' opens Sa0406 for a chosen row. Prg_Sa0306 must run first: it stores the ClSag02 that
' Buscar_Tablas and Ver_Datos read, loads the grid, then blocks in ShowDialog. A click in the
' BTNVER column copies that row's library and file into the shared ClSag03 before Ver_Datos looks
' it up.
Imports LanmedexClass.Sql

Public Class Sa0306

    Private wws2 As ClSag02 = Nothing
    Private wws3 As ClSag03 = Nothing

    Public Sub Prg_Sa0306(ByRef pwws2 As ClSag02)

        wws2 = pwws2

        LblSyst.Text = "MODULO" + vbCrLf + wws2.S2Syst.Trim

        TxtTabla.Text = ""

        Buscar_Tablas()

        MyBase.ShowDialog()

    End Sub

    Private Sub Buscar_Tablas()

        ' A new ClSag03 is built on every search, so the grid binds to a fresh DtS3.
        wws3 = New ClSag03
        wws3.S2Syst = wws2.S2Syst
        wws3.S3Libr = wws2.S2Libr
        wws3.S3File = TxtTabla.Text.Trim.ToUpper

        wws3.Lee_Sag03()

        DGS03.AutoGenerateColumns = False
        DGS03.DataSource = wws3.DtS3

        LblTablas.Text = "TABLAS"
        If wws3.DtS3.Rows.Count > 0 Then
            LblTablas.Text &= ": " & wws3.DtS3.Rows.Count
        End If

    End Sub
    Private Sub Ver_Datos()

        ' Relies on S3File and S3Libr having just been set from the clicked row.
        wws3.Ubicar_En_Dt(wws3.S3File, wws3.S3Libr)

        If wws3.Existe Then

            Dim Sa0406 As New Sa0406
            Sa0406.Prg_Sa0406(wws2, wws3)

        End If

    End Sub
    Private Sub DGS03_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGS03.CellClick

        If Me.DGS03.Rows.Count < 1 Then Exit Sub

        Dim wrow As Integer = e.RowIndex
        Dim wcol As Integer = e.ColumnIndex

        ' Header clicks give index -1 and are ignored.
        If wrow < 0 Then Exit Sub
        If wcol < 0 Then Exit Sub

        Select Case Me.DGS03.Columns(wcol).Name.Trim.ToUpper
            Case "BTNVER"
                wws3.S3Libr = DGS03.CurrentRow.Cells("S3Libr").Value
                wws3.S3File = DGS03.CurrentRow.Cells("S3File").Value

                Ver_Datos()

            Case Else
        End Select

    End Sub
    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click

        Buscar_Tablas()

    End Sub
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click

        Me.Close()

    End Sub
End Class
