Imports MenuFact

''' <summary>Invoicing from the main menu (In4301a) and the numbering counters it draws from.</summary>
Public Class FacturacionTests
    Implements IDisposable
    Const Clt As Integer = 9700001, Cod As Integer = 9701, Fab As String = "TST-9701"

    Public Sub New()
        Facturacion.Entrar()
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE PRUEBA', 'CLIENTE PRUEBA', 'A');" &
                      "INSERT INTO CLT04 (C04CIA, C04COD, C04LPR) VALUES (1, @p0, 1);" &
                      "INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p1, 0);" &
                      "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p1, 1, @p2, 'PRODUCTO PRUEBA', 0);" &
                      "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22EX1) VALUES (1, 1, 1, @p1, 1, 10);" &
                      "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p1, 1, 100, 2);" &
                      "DELETE FROM INV05TRN WHERE I05TRN = 101; INSERT INTO INV05TRN (I05TRN, I05NOM, I05LOK, I05NIV, I05ISG, I05TRX, I05IEX, I05IXX) VALUES (101, 'FACTURA', 'N', 9, '-', 1, 1, 2)",
                      Clt, Cod, Fab)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        BaseDatos.Sql("DELETE FROM INV44MOV WHERE I44CLT = @p0; DELETE FROM INV43HED WHERE I43CLT = @p0; DELETE FROM CLT04 WHERE C04COD = @p0;" &
                      "DELETE FROM CLT01 WHERE C01COD = @p0; DELETE FROM INV20PRD WHERE I20COD = @p1; DELETE FROM INV21FAB WHERE I21COD = @p1;" &
                      "DELETE FROM INV22EXI WHERE I22COD = @p1; DELETE FROM INV52LPR WHERE I52COD = @p1", Clt, Cod)
    End Sub

    <Fact>
    Public Sub Factura_Graba_Documento_Lineas_Y_Separa_Las_Unidades()
        Dim Ide0 = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "101" : m.TxtDocNro.Text = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "3"
                                         f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        Assert.Equal((Ide0 + 1) & " 101 300 1", Fila("SELECT I43IDER, I43TRN, I43BRU, I43ITM FROM INV43HED WHERE I43CLT = @p0", Clt))
        Assert.Equal("-3 " & (Ide0 + 1), Fila("SELECT I44CAN, I44IDER FROM INV44MOV WHERE I44CLT = @p0", Clt))
        Assert.Equal("7 3", Fila("SELECT I22EX1, I22EX2 FROM INV22EXI WHERE I22COD = @p0", Cod))
    End Sub

    Private Function Fila(pSql As String, ParamArray p() As Object) As String
        Dim r = BaseDatos.Leer(pSql, p).Rows(0)
        Return String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##"), x.ToString)))
    End Function

    <Fact>
    Public Sub Sin_Existencia_No_Agrega_La_Linea()
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "101" : m.TxtDocNro.Text = ""
        Dim Msg As String = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         f.TxtI44Fab.Text = Fab : f.TxtI44Can.Text = "11"
                                         f.BtnContinuar.PerformClick()
                                         Msg = f.LblMsg.Text
                                         f.BtnSalir.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        Assert.Contains("Solo Tenemos: 10", Msg)
        Assert.Equal(0L, CLng(BaseDatos.Valor("SELECT Count(*) FROM INV43HED WHERE I43CLT = @p0", Clt)))
    End Sub

    <Fact>
    Public Sub Imprimir_Factura_Abre_El_Documento_Con_La_Impresora_Del_Registro()
        ' The saved printer key is read under mono too; with no saved name the default printer stays
        ' (a name CUPS does not know makes mono's PrinterSettings throw).
        Dim k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("SOFTWARE\\Solvetix\\Impresoras\\Factura")
        k.SetValue("ImpresoraFAC", "") : k.Close()
        BaseDatos.Sql("INSERT INTO INV43HED (I43IDER, I43CIA, I43AGE, I43DOC, I43CLT, I43TRN, I43FEH) VALUES (970005, 1, 1, 970005, @p0, 101, '2026-12-01');" &
                      "INSERT INTO INV33HED (I33IDER, I33CIA, I33AGE, I33DOC, I33CLT, I33TRN, I33FEH) VALUES (970005, 1, 1, 970005, @p0, 101, '2026-12-01')", Clt)
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtDocNro.Text = "970005"
        Dim Doc As String = ""
        Dialogos.AlAbrir(Of IN4321G)(Sub(f)
                                         Doc = f.TxtDoc.Text
                                         f.Close()
                                     End Sub)
        m.BtnIN4321G.PerformClick()
        m.TxtDocNro.Text = ""
        BaseDatos.Sql("DELETE FROM INV33HED WHERE I33IDER = 970005")
        Assert.Equal("970005", Doc)
        Assert.True(m.Visible)
    End Sub

    <Fact>
    Public Sub Contador_De_Registros_Avanza_De_Uno_En_Uno()
        Dim Antes = CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00"))
        Assert.Equal(Antes + 1, SaguFact.FacDTMem.NuevoNumeroIdeRegINV())
        Assert.Equal(Antes + 2, SaguFact.FacDTMem.NuevoNumeroIdeRegINV())
        Assert.Equal(Antes + 2, CInt(BaseDatos.Valor("SELECT I00IDE1 FROM INV00")))
    End Sub
End Class
