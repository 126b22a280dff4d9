Imports MenuFact

''' <summary>Customers and receivables: the balances per customer (CC1106a) from the customers menu.</summary>
Public Class ClientesTests
    Implements IDisposable
    Const Clt As Integer = 9700004

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE SALDO', 'CLIENTE SALDO', 'A');" &
                      "INSERT INTO CLT11 (C11CIA, C11AGE, C11CLT, C11COD, C11TRN, C11QUE, C11FAC, C11SAL, C11SALD) VALUES " &
                      "(1, 1, @p0, @p0, 101, 1, 501, 150, 3), (1, 1, @p0, @p0, 101, 1, 502, 50, 1), (1, 1, @p0, @p0, 101, 1, 503, 0, 0)", Clt)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM CLT11 WHERE C11CLT = @p0; DELETE FROM CLT01 WHERE C01COD = @p0", Clt)
    End Sub

    <Fact>
    Public Sub Saldo_De_Clientes_Suma_Los_Documentos_Abiertos_Por_Cliente()
        Dim Saldo As String = "", Docs As String = "", Ini As String = ""
        Dialogos.AlAbrir(Of CC1106a)(Sub(f)
                                         For Each r As DataGridViewRow In f.DGClt11.Rows
                                             If CInt(r.Cells("C11Clt").Value) = Clt Then Ini = CStr(r.Cells("I02Ini").Value)
                                         Next
                                         Saldo = f.LblSaldoBs.Text : Docs = f.LblCanDoc.Text
                                         f.Close()
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Pulsar(m, "BtnP_CC1106a")
        m.Close()
        Assert.Empty(Facturacion.Errores)
        Assert.Equal("01-CEN", Ini)
        Assert.Equal(Format(200D, "N2"), Saldo)
        Assert.Equal("2", Docs)
    End Sub
End Class
