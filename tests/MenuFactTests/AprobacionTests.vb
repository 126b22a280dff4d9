Imports MenuFact

''' <summary>Approvals of a sale document of the day: the picking of its goods (IN4305b from the main
''' menu) before Aprobar e Imprimir, and the credit mark (IN4357 from the customers menu).</summary>
Public Class AprobacionTests
    Implements IDisposable
    ''' <summary>
    ''' These are the customer and two product codes the tests use. Limpiar deletes every row keyed
    ''' by them, as well as transaction 288.
    ''' </summary>
    Const Clt As Integer = 9700021, Cod1 As Integer = 9721, Cod2 As Integer = 9722

    Public Sub New()
        Facturacion.Entrar()
        ' Limpiar also runs before the seed, so rows left by an interrupted run cannot clash with
        ' the inserts.
        Limpiar()
        BaseDatos.Sql("INSERT INTO CLT01 (C01COD, C01NAM, C01NAML, C01SIT) VALUES (@p0, 'CLIENTE RECOLECTA', 'CLIENTE RECOLECTA', 'A');" &
                      "INSERT INTO CLT04 (C04CIA, C04COD, C04LPR) VALUES (1, @p0, 1)", Clt)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Limpiar()
    End Sub

    Private Sub Limpiar()
        ' Lines and movements are deleted before the headers they belong to, and the customer's
        ' data before the customer itself.
        BaseDatos.Sql("DELETE FROM INV44MOV WHERE I44CLT = @p0; DELETE FROM INV43HED WHERE I43CLT = @p0; DELETE FROM INV34MOV WHERE I34CLT = @p0;" &
                      "DELETE FROM INV33HED WHERE I33CLT = @p0; DELETE FROM CLT14 WHERE C14CLT = @p0; DELETE FROM CLT11 WHERE C11CLT = @p0;" &
                      "DELETE FROM CLT04 WHERE C04COD = @p0; DELETE FROM CLT01 WHERE C01COD = @p0; DELETE FROM INV05TRN WHERE I05TRN = 288;" &
                      "DELETE FROM INV20PRD WHERE I20COD IN (@p1, @p2); DELETE FROM INV21FAB WHERE I21COD IN (@p1, @p2);" &
                      "DELETE FROM INV22EXI WHERE I22COD IN (@p1, @p2); DELETE FROM INV52LPR WHERE I52COD IN (@p1, @p2)", Clt, Cod1, Cod2)
    End Sub

    Private Function Fila(pSql As String, ParamArray p() As Object) As String
        Dim r = BaseDatos.Leer(pSql, p).Rows(0)
        ' Joins the first row's values with spaces. Decimals are written as "0.##", so 300.00
        ' reads "300", and other values are trimmed. A query with no rows makes Rows(0) throw.
        Return String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Decimal, CDec(x).ToString("0.##"), x.ToString.Trim)))
    End Function

    <Fact>
    Public Sub Factura_Con_Mercancia_Pasa_La_Recolecta_Se_Aprueba_Y_Se_Imprime()
        For Each c In {Cod1, Cod2}
            ' Each product gets stock 10 and a price of 100 on list 1, the list the customer was
            ' given.
            BaseDatos.Sql("INSERT INTO INV20PRD (I20CIA, I20TIP, I20COD, I20TDA) VALUES (1, 1, @p0, 0);" &
                          "INSERT INTO INV21FAB (I21CIA, I21TIP, I21COD, I21PRV, I21FAB, I21NAM, I21SOR) VALUES (1, 1, @p0, 1, @p1, 'PRODUCTO RECOLECTA', 0);" &
                          "INSERT INTO INV22EXI (I22CIA, I22AGE, I22TIP, I22COD, I22PRV, I22EX1) VALUES (1, 1, 1, @p0, 1, 10);" &
                          "INSERT INTO INV52LPR (I52CIA, I52NRO, I52TIP, I52COD, I52PRV, I52PVP, I52USDF) VALUES (1, 1, 1, @p0, 1, 100, 2)", c, "TST-" & c)
        Next
        ' Sales 288 of the 200s, series 1, goods separated from cell 1 into cell 2.
        Transacciones.Crear(288, "FACTURA RECOLECTA", Sub(f)
                                                          f.BoxI05PRN.SelectedIndex = 0 : f.BoxI05PQD.SelectedIndex = 1 : f.BoxI05Isg.SelectedIndex = 1
                                                          f.BoxI05IEX.SelectedIndex = 1 : f.BoxI05IXX.SelectedIndex = 2 : f.BoxI05CEX.SelectedIndex = 1 : f.BoxI05COR.SelectedIndex = 0
                                                      End Sub)
        Dim m = Facturacion.Menu
        m.TxtCltNro.Text = Clt.ToString : m.TxtTrnNro.Text = "288" : m.TxtDocNro.Text = ""
        Dialogos.AlAbrir(Of In4301a)(Sub(f)
                                         ' Two of the first product and one of the second, at 100
                                         ' each, give the net 300 and the two lines asserted
                                         ' below.
                                         f.TxtI44Fab.Text = "TST-" & Cod1 : f.TxtI44Can.Text = "2" : f.BtnContinuar.PerformClick()
                                         f.TxtI44Fab.Text = "TST-" & Cod2 : f.TxtI44Can.Text = "1" : f.BtnContinuar.PerformClick()
                                         f.BtnFacturar.PerformClick()
                                     End Sub)
        m.BtnIn4301a.PerformClick()
        ' Recolecta de Material del Documento: ready, taken apart (pending again), ready again.
        Dim Vistas As New List(Of Form), Botones As New List(Of String), Pendiente As String = ""
        ' Botones records the button before any click and after each of the first two clicks.
        ' Pendiente is read while the document is taken apart, before the third click makes it
        ' ready again.
        Dialogos.AlAbrir(Of IN4305b)(Sub(f)
                                         Vistas.Add(f)
                                         Botones.Add(f.BtnRecolecta.Visible & ":" & f.BtnRecolecta.Text)
                                         f.BtnRecolecta.PerformClick() : Botones.Add(f.BtnRecolecta.Text)
                                         f.BtnRecolecta.PerformClick() : Botones.Add(f.BtnRecolecta.Text)
                                         Pendiente = Fila("SELECT I43DP1 FROM INV43HED WHERE I43CLT = @p0", Clt)
                                         f.BtnRecolecta.PerformClick()
                                         f.Close()
                                     End Sub)
        ' The menu opens IN4305b on the document just invoiced, whose number is read from its
        ' header.
        m.TxtDocNro.Text = CStr(BaseDatos.Valor("SELECT I43DOC FROM INV43HED WHERE I43CLT = @p0", Clt))
        m.BtnIN4305b.PerformClick()
        Dim r = Facturacion.Aprobar_E_Imprimir(Clt)
        Vistas.ForEach(Sub(v) v.Dispose())
        Assert.Equal({"True:Recolecta Lista", "Desarmar", "Recolecta Lista"}, Botones)
        Assert.Equal("0", Pendiente)
        Assert.Equal("Documento listo: se hace DEFINITIVO y se imprime la Factura", r(0))
        ' After approval the header has I43ST1 1, I43DP1 8, the ready text and I43PRN S.
        Assert.Equal("1 8 Recolecta Lista S", Fila("SELECT I43ST1, I43DP1, I43DPE, I43PRN FROM INV43HED WHERE I43CLT = @p0", Clt))
        Assert.Equal("300 2", Fila("SELECT I33NET, (SELECT Count(*) FROM INV34MOV WHERE I34CLT = @p0) FROM INV33HED WHERE I33CLT = @p0", Clt))
        ' The printed invoice takes its control number from the seeded security paper (PDS03).
        Dim Usado = CInt(BaseDatos.Valor("SELECT P03USADO FROM PDS03 WHERE P03CIA = 1 AND P03AGE = 1 AND P03TIP = 1"))
        Assert.True(Usado > 0)
        ' The receivable carries the full 300 and, as its control number, the same counter value
        ' the security paper shows as used.
        Assert.Equal("300 " & Usado, Fila("SELECT C11SAL, C11ROJO1 FROM CLT11 WHERE C11CLT = @p0", Clt))
        Assert.Contains("Toda factura vencida", r(1))
        Assert.True(CInt(r(2)) > 0)
    End Sub

    <Fact>
    Public Sub Marca_De_Credito_Aprueba_La_Factura()
        ' A credit invoice already updated in stock (St1 1) and not yet in receivables (St3 0): no
        ' screen here makes one (a new invoice is a cash sale).
        BaseDatos.Sql("INSERT INTO INV43HED (I43IDER, I43CIA, I43AGE, I43DOC, I43CLT, I43TRN, I43PAG, I43FEH, I43ST1, I43ST3, I43CX1) VALUES (970021, 1, 1, 970021, @p0, 288, 2, '2026-12-01', 1, 0, 0)", Clt)
        Dim Vistas As New List(Of Form), Msg As String = ""
        Dialogos.AlAbrir(Of IN4357)(Sub(f)
                                        Vistas.Add(f)
                                        f.CBVerTodo.Checked = True
                                        ' CBVerTodo is checked first so the grid lists the
                                        ' document. The row is then found by customer rather than
                                        ' by position.
                                        Dim r = f.DGInv43.Rows.Cast(Of DataGridViewRow).First(Function(x) CInt(x.Cells("I43Clt").Value) = Clt)
                                        ' CurrentCell is set to the button cell, as a user's click
                                        ' would set it, before Facturacion.Celda raises the cell
                                        ' event.
                                        f.DGInv43.CurrentCell = r.Cells("BtnSel")
                                        Facturacion.Celda(f.DGInv43, f.DGInv43.Columns("BtnSel").Index, r.Index)
                                        f.RadioAprobado.Checked = True
                                        f.BtnMarca.PerformClick()
                                        f.Close()
                                    End Sub)
        Dim mc As New MBtnClientes
        Facturacion.Clic(mc.BtnP_CC4357)
        mc.Close() : mc.Dispose() : Vistas.ForEach(Sub(v) v.Dispose())
        ' No dialog text at all is expected; the failure message lists any text that did appear.
        Assert.True(Dialogos.Mensajes.Count = 0, String.Join(" | ", Dialogos.Mensajes))
        ' The credit mark sets I43CX1 to 9 and leaves I43ST1 at 1.
        Assert.Equal("9 1", Fila("SELECT I43CX1, I43ST1 FROM INV43HED WHERE I43IDER = 970021"))
    End Sub
End Class
