''' <summary>
''' Lists the collection records of a date range in a grid, optionally for one payer, with their
''' count and total. PrgCc1206a sets the range and hands off to Comun, which fills the title and
''' pickers, loads once and shows the form modally. Every reload goes through ValidaTodo, from
''' Comun, Refresh or the payer directory. ValidaTodo rereads the pickers, checks the payer into
''' SavClt and loads only when no error was raised. HayError and TxtError carry the validation
''' result to MostrarError.
''' </summary>
Public Class Cc1206a
    Private wg10 As ClGes10 = Nothing
    Private wC11a As ClClt11a = Nothing
    Private wC12a As ClClt12a = Nothing

    Private PrgTitulo As String = "Registros de Cobranza"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SavClt As Integer = 0
    Private FechaDesde As String = ""
    Private FechaHasta As String = ""
    Private DtVer As DataTable = Nothing

    Public Sub PrgCc1206a()
        ' Por omision: desde el primero del mes hasta hoy.
        FechaHasta = ClinDTMem.wg00.G00Hoy
        ' Keeps the first eight characters of today's string and appends "01"; for a value in the
        ' yyyy-MM-dd form that ValidaTodo writes, this is the first day of the same month.
        FechaDesde = FechaHasta.Substring(0, 8) + "01"
        Comun()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        DTPDesde.Value = CDate(FechaDesde)
        DTPHasta.Value = CDate(FechaHasta)
        ValidaTodo()
        ' ShowDialog blocks until the form closes, and the grid is already filled before the form
        ' appears.
        Me.ShowDialog()
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        ' The fixed yyyy-MM-dd layout makes string order match date order, which the comparison
        ' below depends on.
        FechaDesde = String.Format("{0:yyyy-MM-dd}", DTPDesde.Value)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DTPHasta.Value)
        If FechaDesde > FechaHasta Then
            ' A start after the end is not an error: both the string and the picker move to the
            ' end date, giving a one-day range.
            FechaDesde = FechaHasta
            DTPDesde.Value = DTPHasta.Value
        End If
        ValidaClt()
        ' After a failed payer check CargarDt is skipped, so the grid keeps the rows of the
        ' previous load.
        If HayError = False Then CargarDt()
        MostrarError()
    End Sub

    Private Sub ValidaClt()
        SavClt = 0
        TxtNamClt.Text = ""
        ' A blank code is allowed and leaves SavClt at 0 for the query.
        If TxtCodClt.Text.Trim.Length < 1 Then Exit Sub
        wg10 = New ClGes10
        wg10.G10Cod = TxtCodClt.Text
        wg10.LeeReg()
        If wg10.Existe = False Then
            TxtError = "No existe el Codigo del Pagador"
            HayError = True
            TxtCodClt.Focus()
            Exit Sub
        End If
        SavClt = wg10.G10Cod
        TxtNamClt.Text = wg10.G11NamApe.Trim
    End Sub

    Private Sub MostrarError()
        TxtMsg.Text = TxtError
        If HayError Then
            TxtMsg.BackColor = Color.Maroon
        Else
            TxtMsg.BackColor = LblTitulo.BackColor
        End If
        TxtError = ""
    End Sub

    Private Function Sumar(pCol As String) As Decimal
        ' No table, no rows, or a sum that comes back as DBNull all give 0.
        If DtVer Is Nothing OrElse DtVer.Rows.Count < 1 Then Return 0
        Dim wObj As Object = DtVer.Compute("Sum(" & pCol & ")", "")
        If IsDBNull(wObj) Then Return 0
        Return CDec(wObj)
    End Function

    Private Sub CargarDt()
        ' Registros de cobranza (Clt12a) del periodo.
        wC12a = New ClClt12a
        wC12a.C12Clt = SavClt
        wC12a.wFehDes = FechaDesde
        wC12a.wFehHas = FechaHasta
        wC12a.LeeReg()
        DtVer = wC12a.Dt12a
        DgC11.AutoGenerateColumns = False
        DgC11.DataSource = DtVer
        ' For example, rows with C12Mon 10, 20.5 and null show "Registros: 3" and a total of
        ' 30.50, because Sum skips null values.
        LblCanReg.Text = "Registros: " & DtVer.Rows.Count & "    Total: " & Format(Sumar("C12Mon"), "N2")
    End Sub

    Private Sub DgC11_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11.CellDoubleClick
        ' El documento al que se aplico el pago.
        If e.RowIndex < 0 Then Exit Sub
        Dim wFrm As New Cc1105a
        wFrm.PrgCc1105a(DgC11.Rows(e.RowIndex).Cells("C12Id11").Value)
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnDirClt_Click(sender As Object, e As EventArgs) Handles BtnDirClt.Click
        Dim wNam As String = "" : Dim wApe As String = ""
        Me.Visible = False
        Dim ObjDir As Ge1106a = New Ge1106a
        ObjDir.PrgGe1106a(82, wNam, wApe)
        Me.Visible = True
        ' Nothing returned means no entry was chosen, so the code box and the grid stay as they
        ' were.
        If ObjDir.RetornoGe1106a Is Nothing Then Exit Sub
        TxtCodClt.Text = ObjDir.RetornoGe1106a.G10Cod
        ValidaTodo()
    End Sub

    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        If (e.KeyChar >= "0"c AndAlso e.KeyChar <= "9"c) Or e.KeyChar = Chr(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
