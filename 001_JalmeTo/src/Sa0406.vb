''' <summary>
''' Lets the user compose a SELECT statement over a library and file and pick its columns from a
''' grid. Prg_Sa0406 must be called first: it stores the passed objects, seeds the statement, loads
''' the grid and shows the form modally. Arma_Sel rebuilds RichSQL from three shared fields: select
''' keyword, column list and From clause. Clicking an S4Dato cell goes through Agregar to append
''' that value as a column. Enter rebinds the grid and resets the columns when the table changes.
''' </summary>
Public Class Sa0406
    Private wws2 As ClSag02 = Nothing
    Private wws3 As ClSag03 = Nothing
    Private wws4 As ClSag04 = Nothing
    Private TxtSele As String = "Select "
    Private TxtFile As String = "From "
    ''' <summary>
    ''' Prefix for the next appended column. It is "a." for the first one and ", a." afterwards, so
    ''' commas fall only between columns.
    ''' </summary>
    Private TxtSepa As String = "a."
    Private TxtColu As String = ""
    Private TxtNCol As String = ""

    Public Sub Prg_Sa0406(ByRef pwws2 As ClSag02, ByRef pwws3 As ClSag03)
        wws2 = pwws2
        wws3 = pwws3
        '------------------------------
        LblSyst.Text = "MODULO" + vbCrLf + wws2.S2Syst.Trim()
        TxtS3Libr.Text = wws3.S3Libr.Trim()
        TxtS4File.Text = wws3.S3File.Trim()
        '---------------------------------------------------
        TxtFile = " From " + wws3.S3Libr + "." + wws3.S3File + " a Where Order By"
        Arma_Sel()
        '-----------------------------------------------------------
        Valida_Todo()
        Me.ShowDialog()
    End Sub
    '--------------------------------------------------------------
    '          VALIDAR
    '--------------------------------------------------------------
    Private Sub Valida_Todo()
        ' A new ClSag04 is made on each call, and the grid is rebound to its DtS4 after Lee_Sag04
        ' runs.
        wws4 = New ClSag04
        wws4.S3Libr = TxtS3Libr.Text.ToUpper()
        wws4.S4File = TxtS4File.Text.ToUpper()
        '-----------------------------------
        Ubicar_Datos()
    End Sub
    '--------------------------------
    '--------------------------------------------------------------
    '          UBICAR DATOS
    '--------------------------------------------------------------
    Private Sub Ubicar_Datos()
        wws4.Lee_Sag04()
        DGS04.AutoGenerateColumns = False
        DGS04.DataSource = wws4.DtS4
    End Sub

    Private Sub Arma_Sel()
        ' An empty column list falls back to every column.
        If TxtColu.Length < 1 Then TxtColu = "a.*"

        RichSQL.Text = TxtSele + TxtColu + TxtFile

    End Sub

    Private Sub Agregar()
        ' Clicking CUST and then NAME yields "a.CUST" and then "a.CUST, a.NAME". The "a.*"
        ' placeholder is dropped on the first pick.
        If TxtColu = "a.*" Then TxtColu = ""
        TxtColu += TxtSepa + TxtNCol
        Arma_Sel()
        If TxtSepa.Substring(0, 1) <> "," Then TxtSepa = ", a."
    End Sub

    Private Sub DGS04_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGS04.CellClick
        Dim wfi As Integer
        Dim wci As Integer
        If DGS04.Rows.Count < 1 Then Exit Sub
        wfi = e.RowIndex
        wci = e.ColumnIndex
        ' Header clicks report index -1, so they are ignored.
        If wfi < 0 Then Exit Sub
        If wci < 0 Then Exit Sub
        If DGS04.Columns(wci).Name.Trim().ToUpper() = "S4DATO" Then
            TxtNCol = CStr(DGS04.CurrentRow.Cells("S4Dato").Value)
            Agregar()
        End If
    End Sub


    Private Sub BtnEnter_Click(sender As Object, e As EventArgs) Handles BtnEnter.Click
        Dim wFile As String = " From " + TxtS3Libr.Text.ToUpper() + "." + TxtS4File.Text.ToUpper() + " a Where Order By"
        ' A typed table starts a new statement; Enter on the same table keeps the chosen columns.
        If wFile <> TxtFile Then
            TxtFile = wFile
            TxtColu = ""
            TxtSepa = "a."
            Arma_Sel()
        End If
        Valida_Todo()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
