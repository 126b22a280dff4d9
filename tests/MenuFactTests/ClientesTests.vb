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
        BaseDatos.Sql("DELETE FROM CLT11 WHERE C11CLT = @p0; DELETE FROM CLT12 WHERE C12CLT = @p0; DELETE FROM CLT14 WHERE C14CLT = @p0; DELETE FROM CLT01 WHERE C01COD = @p0 OR C01RF2 = 97000099;" &
                      "DELETE FROM INV05TRN WHERE I05TRN = 351", Clt)
    End Sub

    <Fact>
    Public Sub Documentos_Por_Fecha_Y_Cobranza_Actualizada_Muestran_Los_Del_Cliente()
        Dim Hoy = CStr(BaseDatos.Valor("SELECT I00HOY FROM INV00"))
        BaseDatos.Sql("UPDATE CLT11 SET C11FEMI = @p1, C11NET = C11SAL WHERE C11CLT = @p0;" &
                      "INSERT INTO CLT12 (C12CIA, C12AGE, C12CLT, C12IDER, C12SEQ, C12FEMI, C12TRN, C12MON) VALUES (1, 1, @p0, 1, 1, @p1, 301, 80)", Clt, Hoy)
        Dim Docs As String = "", Cobros As String = ""
        Dialogos.AlAbrir(Of CC1106c)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         Docs = f.LblCanReg.Text & " " & f.LblSaldoBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC1206a)(Sub(f)
                                         f.TxtClt.Text = Clt.ToString : f.BtnRef.PerformClick()
                                         Cobros = f.LblCanReg.Text & " " & f.LblMonBs.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1106c)
        Facturacion.Clic(m.BtnP_CC1206)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Equal("Documentos: 3 " & Format(200D, "N2"), Docs)
        Assert.Equal("Registros: 1 " & Format(80D, "N2"), Cobros)
    End Sub

    <Fact>
    Public Sub Nota_De_Debito_Toma_Sus_Numeros_Y_Suma_El_Iva_Al_Saldo()
        BaseDatos.Sql("INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05CEX, I05CSG, I05COR) VALUES (351, 'NOTA DE DEBITO', 'N', 9, 1, '+', 7)")
        SaguFact.FacDTMem.ww05a = Nothing
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        Dialogos.AlAbrir(Of CC1401)(Sub(f)
                                        f.TxtClt.Text = Clt.ToString : f.TxtMonto.Text = "100" : f.TxtIvaP.Text = "16"
                                        f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf("351-NOTA DE DEBITO")
                                        f.BtnGrabar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC1401)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Dim r = BaseDatos.Leer("SELECT C14IDER, C14QUE, C14FAC, C14TRN, C14TRN1, C14BRU, C14ISR, C14SAL FROM CLT14 WHERE C14CLT = @p0", Clt).Rows(0)
        Assert.True(Dialogos.Dijo("Documento Grabado, Numero: " & r("C14FAC") & ", Ide: " & (Ide0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("4 351 7 100 16 116", String.Join(" ", r.ItemArray.Skip(1).Where(Function(x, i) i <> 1)))
    End Sub

    <Fact>
    Public Sub Cliente_Nuevo_Toma_Su_Codigo_Del_Contador()
        Dim Cod0 = CInt(BaseDatos.Valor("SELECT I00CLT FROM INV00"))
        Dialogos.AlAbrir(Of CC0106b)(Sub(f)
                                         f.BtnNuevo.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dialogos.AlAbrir(Of CC0101)(Sub(f)
                                        f.ComboRf1.SelectedIndex = 0 : f.TxtC01Rf2.Text = "97000099"
                                        f.BtnValidar.PerformClick()
                                        Facturacion.Cerrar(f)
                                    End Sub)
        Dialogos.AlAbrir(Of CC0101a)(Sub(f)
                                         f.TxtC01NamL.Text = "Cliente Nuevo" : f.TxtC01Di1.Text = "Calle 1" : f.TxtC01Edo.Text = "1" : f.TxtC01Pob.Text = "1"
                                         f.BtnGrabar.PerformClick()
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Clic(m.BtnP_CC0106)
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.True(Dialogos.Dijo("Cliente Incorporado Correctamente, Codigo: " & (Cod0 + 1)), String.Join(" | ", Dialogos.Mensajes))
        Assert.Equal("CLIENTE NUEVO V 97000099 A", String.Join(" ", BaseDatos.Leer("SELECT C01NAM, C01RF1, C01RF2, C01SIT FROM CLT01 WHERE C01COD = @p0", Cod0 + 1).Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub Saldo_De_Clientes_Suma_Los_Documentos_Abiertos_Por_Cliente()
        Dim Saldo As String = "", Docs As String = "", Ini As String = ""
        Dialogos.AlAbrir(Of CC1106a)(Sub(f)
                                         For Each r As DataGridViewRow In f.DGClt11.Rows
                                             If CInt(r.Cells("C11Clt").Value) = Clt Then Ini = CStr(r.Cells("I02Ini").Value)
                                         Next
                                         Saldo = f.LblSaldoBs.Text : Docs = f.LblCanDoc.Text
                                         Facturacion.Cerrar(f)
                                     End Sub)
        Dim m As New MBtnClientes
        Facturacion.Pulsar(m, "BtnP_CC1106a")
        m.Close() : m.Dispose() : Facturacion.Liberar()
        Assert.Empty(Facturacion.Errores)
        Assert.Equal("01-CEN", Ini)
        Assert.Equal(Format(200D, "N2"), Saldo)
        Assert.Equal("2", Docs)
    End Sub
End Class
