''' <summary>
''' Summary of balances per payer and customer over a date range (previous balance, billed and paid
''' in the period, balance), read by ClClt11a into DtVer. PrgCc1106a sets the default range and
''' Comun shows the form. ValidaTodo is the single refresh path: it runs at start, on Refresh and
''' after a payer is picked, reads the date pickers, checks the optional payer and reloads. The
''' totals, the print and the drill-down all work from DtVer, so they reflect the last successful
''' load.
''' </summary>
Public Class Cc1106a
    Private wg10 As ClGes10 = Nothing
    Private wC11a As ClClt11a = Nothing
    Private wC12a As ClClt12a = Nothing

    Private PrgTitulo As String = "Balance de Saldos a la Fecha (Resumen)"
    Private TxtError As String = ""
    Private HayError As Boolean = False
    Private SavClt As Integer = 0
    ''' <summary>
    ''' The dates are kept as zero-padded yyyy-MM-dd text, so comparing them as strings orders them
    ''' correctly.
    ''' </summary>
    Private FechaDesde As String = ""
    Private FechaHasta As String = ""
    Private DtVer As DataTable = Nothing

    Public Sub PrgCc1106a()
        ' Por omision: desde el primero del mes hasta hoy.
        FechaHasta = ClinDTMem.wg00.G00Hoy
        ' Keeps the first eight characters of a yyyy-MM-dd value ("yyyy-MM-") and appends "01", so
        ' G00Hoy must have that shape for CDate in Comun to succeed.
        FechaDesde = FechaHasta.Substring(0, 8) + "01"
        Comun()
    End Sub

    Private Sub Comun()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV
        LblTitulo.Text = PrgTitulo & vbCrLf & ClinDTMem.wg01.G01NAM.Trim
        DTPDesde.Value = CDate(FechaDesde)
        DTPHasta.Value = CDate(FechaHasta)
        ValidaTodo()
        Me.ShowDialog()
    End Sub

    Private Sub ValidaTodo()
        HayError = False
        TxtError = ""
        FechaDesde = String.Format("{0:yyyy-MM-dd}", DTPDesde.Value)
        FechaHasta = String.Format("{0:yyyy-MM-dd}", DTPHasta.Value)
        ' If the range is reversed, the start is moved to the end date, giving a one-day range,
        ' and the picker is updated to match.
        If FechaDesde > FechaHasta Then
            FechaDesde = FechaHasta
            DTPDesde.Value = DTPHasta.Value
        End If
        ValidaClt()
        ' An unknown payer skips the reload, so the grid and DtVer keep the previous result.
        If HayError = False Then CargarDt()
        MostrarError()
    End Sub

    Private Sub ValidaClt()
        SavClt = 0
        TxtNamClt.Text = ""
        ' A blank code leaves SavClt at 0, which asks for all payers.
        If TxtCodClt.Text.Trim.Length < 1 Then Exit Sub
        wg10 = New ClGes10
        ' The KeyPress handler below limits typing in this box to digits and backspace.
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
        ' Compute returns DBNull when there is nothing to add up, so both an empty table and an
        ' all-null column yield 0.
        If DtVer Is Nothing OrElse DtVer.Rows.Count < 1 Then Return 0
        Dim wObj As Object = DtVer.Compute("Sum(" & pCol & ")", "")
        If IsDBNull(wObj) Then Return 0
        Return CDec(wObj)
    End Function

    Private Sub CargarDt()
        ' Saldos por Pagador y Cliente: anterior, facturado y pagado en el periodo, saldo.
        wC11a = New ClClt11a
        wC11a.C11Cia = ClinDTMem.wg01.G01CIA
        wC11a.wFehDes = FechaDesde
        wC11a.wFehHas = FechaHasta
        wC11a.LeeBalance_Resumen_Pagador_Customer(SavClt, 0)
        DtVer = wC11a.Dt11a
        DgC11.AutoGenerateColumns = False
        DgC11.DataSource = DtVer
        LblCanReg.Text = "Registros: " & DtVer.Rows.Count & "    Anterior: " & Format(Sumar("SalAnt"), "N2") & "    Facturado: " & Format(Sumar("FacMes"), "N2") & "    Pagado: " & Format(Sumar("PagMes"), "N2") & "    Saldo: " & Format(Sumar("Saldo"), "N2")
    End Sub

    Private Sub BtnPrint_Click(sender As Object, e As EventArgs) Handles BtnPrint.Click
        ' Prints nothing when the last load returned no rows.
        If DtVer Is Nothing OrElse DtVer.Rows.Count < 1 Then Exit Sub
        Dim wRep As New RpClt11
        wRep.RpClt11c(DtVer, FechaDesde, FechaHasta)
    End Sub

    Private Sub DgC11_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DgC11.CellDoubleClick
        ' El detalle por factura del Pagador/Cliente seleccionado.
        If e.RowIndex < 0 Then Exit Sub
        Dim wFrm As New Cc1106c
        ' Reads the grid's C11Clt and C11Cus cells, so the grid must define columns with those
        ' names. The current date range is passed on to the detail.
        wFrm.PrgCc1106c_Clt(DgC11.Rows(e.RowIndex).Cells("C11Clt").Value, DgC11.Rows(e.RowIndex).Cells("C11Cus").Value, FechaDesde, FechaHasta)
    End Sub

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        ValidaTodo()
    End Sub

    Private Sub BtnDirClt_Click(sender As Object, e As EventArgs) Handles BtnDirClt.Click
        Dim wNam As String = "" : Dim wApe As String = ""
        ' The form is hidden while the directory is open and shown again afterwards.
        Me.Visible = False
        Dim ObjDir As Ge1106a = New Ge1106a
        ObjDir.PrgGe1106a(82, wNam, wApe)
        Me.Visible = True
        ' Nothing means no payer was picked, and the code field is left as it was.
        If ObjDir.RetornoGe1106a Is Nothing Then Exit Sub
        TxtCodClt.Text = ObjDir.RetornoGe1106a.G10Cod
        ValidaTodo()
    End Sub

    Private Sub TxtCodClt_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtCodClt.KeyPress
        ' Chr(Keys.Back) is character 8, so backspace still works while every other non-digit key
        ' is discarded.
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
