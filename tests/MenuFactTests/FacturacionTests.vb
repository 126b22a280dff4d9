Imports System.Reflection
Imports MenuFact

''' <summary>Invoicing from the main menu (In4301a, sales transaction 297 of the 200s), its approval and
''' printing, and the numbering counters it draws from.</summary>
Public Class FacturacionTests
    Implements IDisposable
    ''' <summary>
    ''' Clt is the test customer; Cod and Fab are the stocked product and its factory code, and Srv
    ''' and FabS are a second product that some tests insert themselves. Limpiar deletes rows for
    ''' both codes, so whatever a test adds for Srv is gone after it.
    ''' </summary>
    Const Clt As Integer = 9700001, Cod As Integer = 9701, Fab As String = "TST-9701", Srv As Integer = 9711, FabS As String = "TST-9711"

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test. Limpiar first
    ''' clears rows left by a run that stopped early. Then the customer is inserted, along with
    ''' product 9701 with 10 units in stock at a price of 100 (2 in dollars), and transaction 297.
    ''' </summary>
    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE PRUEBA', 'CLIENTE PRUEBA', 'A');" &
                      "INSERT INTO CLT04 (C04CIA, C04COD, C04LPR) VALUES (1, @p0, 1);" &
                      "INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p1, 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p1, 1, @p2, 'PRODUCTO PRUEBA', 0);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22EX1) VALUES (1, 1, 1, @p1, 1, 10);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p1, 1, 100, 2);" &
                      "INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05PRN, I05PQD, I05ISG, I05TRX, I05IEX, I05IXX, I05CEX, I05COR) VALUES (297, 'FACTURA PRUEBA', 'N', 9, 'F', 1, '-', 0, 1, 2, 1, 1)",
                      Clt, Cod, Fab)
        ' The menu keeps the transactions in memory (FacDTMem): read them again with this one in.
        SaguFact.FacDTMem.CargarInv05()
    End Sub

    ''' <summary>
    ''' Runs after each test and removes everything the constructor and the test wrote for this
    ''' customer and these product codes.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV44MOV WHERE I44CLT = @p0; DELETE FROM INV43HED WHERE I43CLT = @p0; DELETE FROM CLT04 WHERE C04COD = @p0;" &
                      "DELETE FROM CLT01 WHERE C01COD = @p0; DELETE FROM INV20PRD WHERE I20COD IN (@p1, @p2); DELETE FROM INV21FAB WHERE I21COD IN (@p1, @p2);" &
                      "DELETE FROM INV22EXI WHERE I22COD IN (@p1, @p2); DELETE FROM INV52LPR WHERE I52COD IN (@p1, @p2); DELETE FROM INV05TRN WHERE I05TRN = 297;" &
                      "DELETE FROM INV34MOV WHERE I34CLT = @p0; DELETE FROM INV33HED WHERE I33CLT = @p0; DELETE FROM CLT14 WHERE C14CLT = @p0; DELETE FROM CLT11 WHERE C11CLT = @p0", Clt, Cod, Srv)
    End Sub

    <Fact>
    Public Sub Factura_Graba_Documento_Lineas_Y_Separa_Las_Unidades()
        ' The record counter before the test; the new invoice header must take the next value,
        ' Ide0 + 1.
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        ' The handler is registered before the menu button is clicked and drives the In4301a
        ' screen once it opens: one line of 3 units, then Facturar.
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "3"
                                         f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        ' 3 units at 100 give a gross of 300 on one line (I43ITM 1), and the header takes record
        ' number Ide0 + 1.
        Assert.Equal((Ide0 + 1) & " 297 1 300 1", Fila("SELECT I43IDER, I43TRN, I43QUE, I43BRU, I43ITM FROM INV43HED WHERE I43CLT = @p0", Clt))
        ' The line is stored with a negative quantity and points to the header's record number.
        Assert.Equal("-3 " & (Ide0 + 1), Fila("SELECT I44CAN, I44IDER FROM INV44MOV WHERE I44CLT = @p0", Clt))
        ' Stock goes from 10 to 7 in the first column, and the 3 sold units appear in the second.
        Assert.Equal("7 3", Fila("SELECT I22EX1, I22EX2 FROM INV22EXI WHERE I22COD = @p0", Cod))
    End Sub

    ''' <summary>
    ''' Joins the columns of the first row with spaces, writing decimals with up to two places in
    ''' the current culture, so 300.00 becomes 300 and -0.40 becomes -0.4. The query must return a
    ''' row, since Rows(0) throws on an empty table.
    ''' </summary>
    Private Function Fila(pSql As String, ParamArray p() As Object) As String
        Dim r = BaseDatos.Leer(pSql, p).Rows(0)
        Return String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##"), x.ToString)))
    End Function

    <Fact>
    Public Sub Sin_Existencia_No_Agrega_La_Linea()
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        Dim Msg As String = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         ' 11 units are asked for against the 10 in stock.
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "11"
                                         f.BtnContinuar.PerformClick()
                                         ' The refusal is read before Salir closes the screen
                                         ' without invoicing, so no header is written.
                                         Msg = f.LblMsg.Text
                                         f.BtnSalir.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        Assert.Contains("Solo Tenemos: 10", Msg)
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM INV43HED WHERE I43CLT = @p0", Clt)))
    End Sub

    <Fact>
    Public Sub Borrar_Una_Linea_La_Quita_De_Los_Totales()
        ' A second product at price 50 with 10 in stock, so two lines can be entered: 3 × 100 =
        ' 300 and 2 × 50 = 100.
        BaseDatos.Sql("INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p0, 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'OTRO PRODUCTO', 0);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22EX1) VALUES (1, 1, 1, @p0, 1, 10);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p0, 1, 50, 1)", Srv, FabS)
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        Dim Total As String = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "3" : f.BtnContinuar.PerformClick()
                                         f.TxtI44Fab.Text = FabS : f.TxtI44Can.Text = "2" : f.BtnContinuar.PerformClick()
                                         ' The row for the first product is found by its trimmed
                                         ' factory code and made current, and then its delete
                                         ' button cell is clicked.
                                         Dim r = f.DG44n.Rows.Cast(Of DataGridViewRow).First(Function(x) CStr(x.Cells("I44Fab").Value).Trim = Fab)
                                         f.DG44n.CurrentCell = r.Cells("I44Fab")
                                         Facturacion.Celda(f.DG44n, f.DG44n.Columns("BtnDelete").Index, r.Index)
                                         Total = f.DG44n.RowCount & " " & f.LblVtaBruta.Text
                                         f.BtnSalir.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        ' Deleting the 300 line leaves one row and a gross of 100, written with N2 in the current
        ' culture.
        Assert.Equal("1 " & Format(100D, "N2"), Total)
    End Sub

    <Fact>
    Public Sub Factura_De_Servicios_Se_Aprueba_Toma_Su_Numero_Y_Se_Imprime()
        ' The service product has I20TDA 9 and no INV22EXI row is inserted for it, yet 2 units are
        ' invoiced.
        BaseDatos.Sql("INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p0, 9);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'SERVICIO PRUEBA', 0);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p0, 1, 100, 2)", Srv, FabS)
        ' The last authorization number of company 1, agency 1, or 0 when the query returns
        ' Nothing; approval must give the invoice Aut0 + 1.
        Dim Aut0 = CInt(If(BaseDatos.Valor("SELECT I04FV1 FROM INV04F WHERE I04CIA = 1 AND I04AGE = 1"), 0))
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = FabS : f.TxtI44Can.Text = "2"
                                         f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        ' Approval runs directly on the customer's pending document; r holds the messages and, at
        ' index 2, a number that must be positive.
        Dim r = Facturacion.Aprobar_E_Imprimir(Clt)
        Assert.Equal("Documento listo: se hace DEFINITIVO y se imprime la Factura", r(0))
        ' After approval the header carries Aut0 + 1 and print flag S, and the same number and 2 ×
        ' 100 = 200 reach INV33HED, INV34MOV (quantity -2) and CLT11.
        Assert.Equal("1 " & (Aut0 + 1) & " 1 S", Fila("SELECT I43QUE, I43AUT, I43ST1, I43PRN FROM INV43HED WHERE I43CLT = @p0", Clt))
        Assert.Equal("1 " & (Aut0 + 1) & " 200", Fila("SELECT I33QUE, I33AUT, I33NET FROM INV33HED WHERE I33CLT = @p0", Clt))
        Assert.Equal("-2 200", Fila("SELECT I34CAN, I34BRU FROM INV34MOV WHERE I34CLT = @p0", Clt))
        Assert.Equal("1 " & (Aut0 + 1) & " 200", Fila("SELECT C11QUE, C11FAC, C11SAL FROM CLT11 WHERE C11CLT = @p0", Clt))
        Assert.Contains("Toda factura vencida", r(1))
        Assert.True(CInt(r(2)) > 0)
    End Sub

    <Fact>
    Public Sub Imprimir_Factura_Abre_El_Documento_Con_La_Impresora_Del_Registro()
        ' The saved printer key is read under mono too; with no saved name the default printer stays
        ' (a name CUPS does not know makes mono's PrinterSettings throw).
        Dim k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Solvetix\\Impresoras\\Factura")
        k.SetValue("ImpresoraFAC", "") : k.Close()
        ' A header with document 970005 is inserted directly in both tables; the printing screen
        ' is then opened from the menu with that document number.
        BaseDatos.Sql("INSERT INTO INV43HED (I43IDER, I43CIA, I43AGE, I43DOC, I43CLT, I43TRN, I43FEH) VALUES (970005, 1, 1, 970005, @p0, 297, '2026-12-01');" &
                      "INSERT INTO INV33HED (I33IDER, I33CIA, I33AGE, I33DOC, I33CLT, I33TRN, I33FEH) VALUES (970005, 1, 1, 970005, @p0, 297, '2026-12-01')", Clt)
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtDocNro.Text = "970005"
        Dim Doc As String = ""
        Dialogos.AlAbrir(Of IN4321G)(Sub(f)
                                         Doc = f.TxtDoc.Text
                                         f.Close()
                                     End Sub)
        m.BtnIN4321G.PerformClick()
        ' The menu is shared across tests, so its document number is cleared again before the
        ' asserts.
        m.TxtDocNro.Text = ""
        BaseDatos.Sql("DELETE FROM INV33HED WHERE I33IDER = 970005")
        Assert.Equal("970005", Doc)
        ' The menu must still be showing after the printing screen closes.
        Assert.True(m.Visible)
    End Sub

    <Fact>
    Public Sub Contador_De_Registros_Avanza_De_Uno_En_Uno()
        Dim Antes = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        ' Each call returns the next value of I00IDE1 and stores it, so two calls give Antes + 1
        ' and Antes + 2, and the table ends at Antes + 2.
        Assert.Equal(Antes + 1, SaguFact.FacDTMem.NuevoNumeroIdeRegINV())
        Assert.Equal(Antes + 2, SaguFact.FacDTMem.NuevoNumeroIdeRegINV())
        Assert.Equal(Antes + 2, CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00")))
    End Sub

    <Fact>
    Public Sub Detalle_De_Un_Documento_Buscado_Muestra_Sus_Lineas()
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "3"
                                         f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        ' In4406a through FactIn4406a: the document is looked up by its customer.
        Dim Doc As New clInv43 With {.I43Cia = 1, .I43Clt = Clt}
        ' Reads the header that the invoice above wrote for this customer into Doc, before In4406a
        ' is run on it.
        Doc.LeeReg()
        Dim Vista As String = ""
        Dialogos.AlAbrir(Of In4406a)(Sub(f)
                                         Vista = f.LblCanReg.Text & " " & f.LblBru.Text
                                         f.Close()
                                     End Sub)
        ' FactIn4406a is called on a new instance, and the handler above reads its labels when the
        ' screen shows: one line and a gross of 3 × 100 = 300.
        Dim d As New In4406a
        d.FactIn4406a(Doc)
        d.Dispose()
        Assert.Equal("Registros: 1 " & Format(300D, "N2"), Vista)
    End Sub

    <Fact>
    Public Sub Factura_Con_Descuento_Pasa_A_Cobrar_Con_Su_Descuento_En_Dolares()
        ' I52DCP 10 is set on the price row, and 10 is also typed in TxtDc2 on the screen.
        BaseDatos.Sql("INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p0, 9);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'SERVICIO PRUEBA', 0);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF, I52DCP) VALUES (1, 1, 1, @p0, 1, 100, 2, 10)", Srv, FabS)
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "297" : m.TxtDocNro.Text = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = FabS : f.TxtI44Can.Text = "2" : f.TxtDc2.Text = "10"
                                         f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        Facturacion.Aprobar_E_Imprimir(Clt)
        ' 2 units at 100 (2 dollars each) less 10 %: in dollars the gross is 4 and the discount -0.4.
        Assert.Equal("4 -0.4 3.6", Fila("SELECT C14BRUD, C14DCTD, C14SALD FROM CLT14 WHERE C14CLT = @p0", Clt))
        ' In bolivars, 2 × 100 = 200, and less 10 % gives -20, a net of 180 and a balance of 180;
        ' the dollar columns follow with 4, -0.4, 3.6 and 3.6.
        Assert.Equal("200 -20 180 180 4 -0.4 3.6 3.6", Fila("SELECT C11BRU, C11DCT, C11NET, C11SAL, C11BRUD, C11DCTD, C11NETD, C11SALD FROM CLT11 WHERE C11CLT = @p0", Clt))
    End Sub
End Class
