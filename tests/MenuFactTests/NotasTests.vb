Imports MenuFact

''' <summary>Debit and credit notes (Clientes -> INSERTAR: Documentos, CC1401) reach the customer's
''' receivables (CLT11) as an invoice does.</summary>
Public Class NotasTests
    Implements IDisposable
    ''' <summary>
    ''' The only customer these tests write for; Limpiar removes its receivables and transaction
    ''' 488, which the test itself creates.
    ''' </summary>
    Const Clt As Integer = 9700022

    ''' <summary>
    ''' Clears leftovers first, then inserts the active customer that the note is written against.
    ''' </summary>
    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE NOTA', 'CLIENTE NOTA', 'A')", Clt)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM CLT14 WHERE C14CLT = @p0; DELETE FROM CLT11 WHERE C11CLT = @p0; DELETE FROM CLT01 WHERE C01COD = @p0; DELETE FROM INV05TRN WHERE I05TRN = 488", Clt)
    End Sub

    <Fact>
    Public Sub Nota_De_Credito_Llega_A_Las_Cuentas_Por_Cobrar_Con_Sus_Centimos()
        ' Credit note 488 of the 400s: applied to another document (Cex 2), sign -.
        Transacciones.Crear(488, "NOTA CREDITO PRUEBA", Sub(f)
                                                            f.BoxI05PQD.SelectedIndex = 4 : f.BoxI05Csg.SelectedIndex = 1
                                                            f.BoxI05CEX.SelectedIndex = 2 : f.BoxI05COR.SelectedIndex = 13
                                                        End Sub)
        ' The CC1401 form is kept and disposed only after the menu that opened it is closed.
        Dim Vistas As New List(Of Form)
        Dialogos.AlAbrir(Of CC1401)(Sub(f)
                                        Vistas.Add(f)
                                        f.RdCredito.Checked = True
                                        f.ComboTrn.SelectedIndex = f.ComboTrn.Items.IndexOf("488-NOTA CREDITO PRUEBA")
                                        f.TxtClt.Text = Clt.ToString : f.TxtMonto.Text = "1.25" : f.TxtTx1.Text = "nota prueba"
                                        f.BtnGrabar.PerformClick()
                                        f.Close()
                                    End Sub)
        Dim m As New MBtnClientes
        ' Clicking Documentos on the Clientes menu opens CC1401, where the handler writes a credit
        ' note of 1.25 for the customer.
        Facturacion.Clic(m.BtnP_CC1401)
        m.Close() : m.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
        Assert.True(Dialogos.Dijo("Documento Grabado"), String.Join(" | ", Dialogos.Mensajes))
        ' The document number given to the note, read back so the CLT11 row can be checked against
        ' it.
        Dim Fac = CInt(BaseDatos.Valor("SELECT C14FAC FROM CLT14 WHERE C14CLT = @p0", Clt))
        ' A credit note of 1.25 leaves a balance of -1.25; the invariant culture keeps the point
        ' as the separator.
        Assert.Equal("-1.25", CDec(BaseDatos.Valor("SELECT C14SAL FROM CLT14 WHERE C14CLT = @p0", Clt)).ToString("0.##", Globalization.CultureInfo.InvariantCulture))
        Dim r = BaseDatos.Leer("SELECT C11TRN, C11QUE, C11FAC, C11NET, C11SAL FROM CLT11 WHERE C11CLT = @p0", Clt).Rows(0)
        ' The receivable row carries transaction 488, the same document number, and -1.25 as both
        ' net and balance.
        Assert.Equal("488 5 " & Fac & " -1.25 -1.25", String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##", Globalization.CultureInfo.InvariantCulture), x.ToString))))
    End Sub
End Class
