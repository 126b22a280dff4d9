Public Class Ge2006a
    Private wg20 As ClGes20 = Nothing

    Private PrgTitulo As String = "Transactions by Appointments"
    Private TxtError As String = ""
    Private HayError As Boolean = False

    Public Sub PrgGe2006a()
        Me.Text = Me.Name & ",  Operator: " & SegLanmedex.Wp03a.P03aNombre.Trim & ", Level: " & SegLanmedex.Wp03a.P03aNIV & ",  (" & ClinDTMem.wg01.G01NAM.Trim & ")"
        LblTitulo.Text = PrgTitulo & vbCrLf & "Minutes: 1-100 paid by minute, 101-899 paid until (Minutes - 100), 900+ full amount"
        CargarDt20()
        Me.ShowDialog()
    End Sub

    Private Sub CargarDt20()
        wg20 = New ClGes20
        wg20.G20Grup = TxtFilGrup.Text
        wg20.G20Serv = TxtFilServ.Text.Trim.ToUpper
        wg20.G20Tran = TxtFilTran.Text.Trim.ToUpper
        wg20.LeeReg()
        DgG20.AutoGenerateColumns = False
        DgG20.DataSource = wg20.Dt20
        LblCanReg.Text = "Selected: " & wg20.Dt20.Rows.Count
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

    Private Sub BtnRefresh_Click(sender As Object, e As EventArgs) Handles BtnRefresh.Click
        CargarDt20()
    End Sub

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub
End Class
