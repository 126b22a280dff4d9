''' <summary>
''' Accounts of one bank (Nu62Bco, kept by the cash system), opened from Nu6106a.
''' </summary>
Public Class Nu6206a
    Dim Dt62 As DataTable

    Public Function PrgNu6206a(ByVal pBco As Integer) As String
        Me.Text = Me.Name & ",  Operador: " & SaguComun.SegSagu.Wp03a.P03aNombre.Trim & ", Nivel: " & SaguComun.SegSagu.Wp03a.P03aNIV
        Dim wTabla As String = "Nu62Bco"
        If SaguComun.Conex.parCualMotor = 3 Then wTabla = SaguComun.SegSagu.Wp01a.P01LCajD.Trim & "." & wTabla
        Dt62 = SaguComun.Conex.LeerDatos(wTabla, "*", "U62Bco = " & pBco, "Order by U62Cta")
        LblTit.Text = "CUENTAS DEL BANCO: " & pBco
        DG62Bco.AutoGenerateColumns = False
        DG62Bco.DataSource = Dt62
        LblCanReg.Text = "Registros: " & Dt62.Rows.Count
        Me.ShowDialog()
        Return "ok"
    End Function

    Private Sub BtnSalir_Click(sender As Object, e As EventArgs) Handles BtnSalir.Click
        Close()
    End Sub
End Class
